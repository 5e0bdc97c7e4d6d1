''' <summary>
''' A dialog that edits twenty shared text values, ten in column A and ten in column B, plus a
''' shared split value CTH that is chosen with a slider. Load copies the shared values into the text
''' boxes and then calls TabBackColor, which sets the slider, both labels and every box colour from
''' CTH. Moving the slider writes CTH at once and recolours the boxes. OK copies the box text back
''' to the shared values and asks Form1 to redraw, while Cancel closes without writing any text. The
''' display follows CTH only when CTH is a multiple of 100 from 0 to 500.
''' </summary>
Public Class TabIndexForm

    ''' <summary>
    ''' Writes all twenty boxes back to their shared values, including any that the current split
    ''' shows in Cl2.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        TabA1 = TextA1.Text
        TabA2 = TextA2.Text
        TabA3 = TextA3.Text
        TabA4 = TextA4.Text
        TabA5 = TextA5.Text
        TabA6 = TextA6.Text
        TabA7 = TextA7.Text
        TabA8 = TextA8.Text
        TabA9 = TextA9.Text
        TabA10 = TextA10.Text

        TabB1 = TextB1.Text
        TabB2 = TextB2.Text
        TabB3 = TextB3.Text
        TabB4 = TextB4.Text
        TabB5 = TextB5.Text
        TabB6 = TextB6.Text
        TabB7 = TextB7.Text
        TabB8 = TextB8.Text
        TabB9 = TextB9.Text
        TabB10 = TextB10.Text

        ' Form1.TabDraw is called only after all twenty shared values have been stored, and before
        ' the dialog closes.
        Form1.TabDraw()


        ' Setting DialogResult tells a ShowDialog caller which button ended the dialog; Close then
        ' dismisses it.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Box edits are thrown away here because the shared values are never written, but CTH and FF
    ''' keep whatever the slider already set, since the Scroll handler writes them immediately.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The text is filled first, and TabBackColor then positions the slider from the stored CTH.
    ''' Opening the dialog therefore shows the current split without changing CTH.
    ''' </summary>
    Private Sub TabIndexForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextA1.Text = TabA1
        TextA2.Text = TabA2
        TextA3.Text = TabA3
        TextA4.Text = TabA4
        TextA5.Text = TabA5
        TextA6.Text = TabA6
        TextA7.Text = TabA7
        TextA8.Text = TabA8
        TextA9.Text = TabA9
        TextA10.Text = TabA10

        TextB1.Text = TabB1
        TextB2.Text = TabB2
        TextB3.Text = TabB3
        TextB4.Text = TabB4
        TextB5.Text = TabB5
        TextB6.Text = TabB6
        TextB7.Text = TabB7
        TextB8.Text = TabB8
        TextB9.Text = TabB9
        TextB10.Text = TabB10

        TabBackColor()

    End Sub

    ''' <summary>
    ''' Maps slider position v to CTH = 500 − 100·v, so position 2 gives 300 and position 5 gives 0.
    ''' Any position outside 0 to 5 leaves CTH unchanged.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        Select Case TrackBar1.Value
            Case 0
                CTH = 500
            Case 1
                CTH = 400
            Case 2
                CTH = 300
            Case 3
                CTH = 200
            Case 4
                CTH = 100
            Case 5
                CTH = 0
        End Select
        TabBackColor()
        ' FF is set to 1 on every slider move. This form never sets it back.
        FF = 1

    End Sub

    ''' <summary>
    ''' Each case colours CTH/50 A boxes and (500 − CTH)/50 B boxes with Cl1, counting from box 1,
    ''' and colours the rest with Cl2. For example, CTH 300 gives A1 to A6 and B1 to B4, so ten
    ''' boxes are always Cl1. The labels show CTH for A and 500 − CTH for B, with a zero count shown
    ''' as a word instead of a number. A CTH outside the six listed values matches no case, so the
    ''' slider, labels and colours are left as they were.
    ''' </summary>
    Private Sub TabBackColor()

        Select Case CTH
            Case 0
                ' When reached from the Scroll handler, this assigns the value the slider already
                ' holds. On Load it moves the slider to match CTH. A Value set from code does not
                ' raise Scroll, so this does not loop back into the handler.
                TrackBar1.Value = 5
                LabelA.Text = "アドレス帳A: " + "無し"
                LabelB.Text = "アドレス帳B: " + "500件"
                TextA1.BackColor = Cl2
                TextA2.BackColor = Cl2
                TextA3.BackColor = Cl2
                TextA4.BackColor = Cl2
                TextA5.BackColor = Cl2
                TextA6.BackColor = Cl2
                TextA7.BackColor = Cl2
                TextA8.BackColor = Cl2
                TextA9.BackColor = Cl2
                TextA10.BackColor = Cl2
                TextB1.BackColor = Cl1
                TextB2.BackColor = Cl1
                TextB3.BackColor = Cl1
                TextB4.BackColor = Cl1
                TextB5.BackColor = Cl1
                TextB6.BackColor = Cl1
                TextB7.BackColor = Cl1
                TextB8.BackColor = Cl1
                TextB9.BackColor = Cl1
                TextB10.BackColor = Cl1

            ' For CTH 100, 100/50 = 2 A boxes and 400/50 = 8 B boxes are Cl1.
            Case 100
                TrackBar1.Value = 4
                LabelA.Text = "アドレス帳A: " + "100件"
                LabelB.Text = "アドレス帳B: " + "400件"
                TextA1.BackColor = Cl1
                TextA2.BackColor = Cl1
                TextA3.BackColor = Cl2
                TextA4.BackColor = Cl2
                TextA5.BackColor = Cl2
                TextA6.BackColor = Cl2
                TextA7.BackColor = Cl2
                TextA8.BackColor = Cl2
                TextA9.BackColor = Cl2
                TextA10.BackColor = Cl2
                TextB1.BackColor = Cl1
                TextB2.BackColor = Cl1
                TextB3.BackColor = Cl1
                TextB4.BackColor = Cl1
                TextB5.BackColor = Cl1
                TextB6.BackColor = Cl1
                TextB7.BackColor = Cl1
                TextB8.BackColor = Cl1
                TextB9.BackColor = Cl2
                TextB10.BackColor = Cl2

            Case 200
                TrackBar1.Value = 3
                LabelA.Text = "アドレス帳A: " + "200件"
                LabelB.Text = "アドレス帳B: " + "300件"
                TextA1.BackColor = Cl1
                TextA2.BackColor = Cl1
                TextA3.BackColor = Cl1
                TextA4.BackColor = Cl1
                TextA5.BackColor = Cl2
                TextA6.BackColor = Cl2
                TextA7.BackColor = Cl2
                TextA8.BackColor = Cl2
                TextA9.BackColor = Cl2
                TextA10.BackColor = Cl2
                TextB1.BackColor = Cl1
                TextB2.BackColor = Cl1
                TextB3.BackColor = Cl1
                TextB4.BackColor = Cl1
                TextB5.BackColor = Cl1
                TextB6.BackColor = Cl1
                TextB7.BackColor = Cl2
                TextB8.BackColor = Cl2
                TextB9.BackColor = Cl2
                TextB10.BackColor = Cl2

            Case 300
                TrackBar1.Value = 2
                LabelA.Text = "アドレス帳A: " + "300件"
                LabelB.Text = "アドレス帳B: " + "200件"
                TextA1.BackColor = Cl1
                TextA2.BackColor = Cl1
                TextA3.BackColor = Cl1
                TextA4.BackColor = Cl1
                TextA5.BackColor = Cl1
                TextA6.BackColor = Cl1
                TextA7.BackColor = Cl2
                TextA8.BackColor = Cl2
                TextA9.BackColor = Cl2
                TextA10.BackColor = Cl2
                TextB1.BackColor = Cl1
                TextB2.BackColor = Cl1
                TextB3.BackColor = Cl1
                TextB4.BackColor = Cl1
                TextB5.BackColor = Cl2
                TextB6.BackColor = Cl2
                TextB7.BackColor = Cl2
                TextB8.BackColor = Cl2
                TextB9.BackColor = Cl2
                TextB10.BackColor = Cl2

            Case 400
                TrackBar1.Value = 1
                LabelA.Text = "アドレス帳A: " + "400件"
                LabelB.Text = "アドレス帳B: " + "100件"
                TextA1.BackColor = Cl1
                TextA2.BackColor = Cl1
                TextA3.BackColor = Cl1
                TextA4.BackColor = Cl1
                TextA5.BackColor = Cl1
                TextA6.BackColor = Cl1
                TextA7.BackColor = Cl1
                TextA8.BackColor = Cl1
                TextA9.BackColor = Cl2
                TextA10.BackColor = Cl2
                TextB1.BackColor = Cl1
                TextB2.BackColor = Cl1
                TextB3.BackColor = Cl2
                TextB4.BackColor = Cl2
                TextB5.BackColor = Cl2
                TextB6.BackColor = Cl2
                TextB7.BackColor = Cl2
                TextB8.BackColor = Cl2
                TextB9.BackColor = Cl2
                TextB10.BackColor = Cl2

            ' This is the opposite end from case 0: all ten A boxes are Cl1 and every B box is
            ' Cl2.
            Case 500
                TrackBar1.Value = 0
                LabelA.Text = "アドレス帳A: " + "500件"
                LabelB.Text = "アドレス帳B: " + "無し"
                TextA1.BackColor = Cl1
                TextA2.BackColor = Cl1
                TextA3.BackColor = Cl1
                TextA4.BackColor = Cl1
                TextA5.BackColor = Cl1
                TextA6.BackColor = Cl1
                TextA7.BackColor = Cl1
                TextA8.BackColor = Cl1
                TextA9.BackColor = Cl1
                TextA10.BackColor = Cl1
                TextB1.BackColor = Cl2
                TextB2.BackColor = Cl2
                TextB3.BackColor = Cl2
                TextB4.BackColor = Cl2
                TextB5.BackColor = Cl2
                TextB6.BackColor = Cl2
                TextB7.BackColor = Cl2
                TextB8.BackColor = Cl2
                TextB9.BackColor = Cl2
                TextB10.BackColor = Cl2
        End Select
    End Sub

End Class
