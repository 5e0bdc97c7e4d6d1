Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Cl1 marks a caption box whose tab holds addresses, Cl2 one that holds none.
        Cl1 = Color.LightSkyBlue
        Cl2 = SystemColors.Window

        ConfirmLisence()

    End Sub

    ''' <summary>
    ''' Sets each tab's caption from the shared TabA and TabB values.
    ''' </summary>
    Public Sub TabDraw()
        TabPageA1.Text = TabA1
        TabPageA2.Text = TabA2
        TabPageA3.Text = TabA3
        TabPageA4.Text = TabA4
        TabPageA5.Text = TabA5
        TabPageA6.Text = TabA6
        TabPageA7.Text = TabA7
        TabPageA8.Text = TabA8
        TabPageA9.Text = TabA9
        TabPageA10.Text = TabA10

        TabPageB1.Text = TabB1
        TabPageB2.Text = TabB2
        TabPageB3.Text = TabB3
        TabPageB4.Text = TabB4
        TabPageB5.Text = TabB5
        TabPageB6.Text = TabB6
        TabPageB7.Text = TabB7
        TabPageB8.Text = TabB8
        TabPageB9.Text = TabB9
        TabPageB10.Text = TabB10
    End Sub

    Private Sub TabSetMenu_Click(sender As Object, e As EventArgs) Handles TabSetMenu.Click
        TabIndexForm.ShowDialog()
    End Sub

    Private Sub LicenseMenu_Click(sender As Object, e As EventArgs) Handles LicenseMenu.Click
        Form2.ShowDialog()
    End Sub

End Class
