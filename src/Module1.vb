''' <summary>
''' Holds public state shared by the program's forms and sets the license display: ConfirmLisence
''' reads LKey and sets Form2's license controls and Form1's title to match.
''' </summary>
Module Module1

    Public FtName, Ftn, FtStyle, Ftst, FlNameA, FlNameB, TB1, TB2, TB3, TB4, TB5, TB6, TB7, TB8, Tai, Bun, RegKy As String
    Public TabA1, TabA2, TabA3, TabA4, TabA5, TabA6, TabA7, TabA8, TabA9, TabA10 As String
    Public TabB1, TabB2, TabB3, TabB4, TabB5, TabB6, TabB7, TabB8, TabB9, TabB10 As String
    Public CT, CTH, FtSize, Ftsi As Integer
    Public Nara, Kaki, Ken, BTC, FF, LKey, Q1, Q2, Lite As Integer
    Public APMD, Sokin, SepFlg As Integer
    Public Cl1, Cl2 As Color

    Public Sub ConfirmLisence()
        ' LKey starts at 0 as an Integer field, so the trial branch runs until something assigns a
        ' nonzero key.
        If LKey = 0 Then
            Form2.Label43.Text = "Pro版試用中 (ライセンスキー未登録)"
            Form2.LicenseTxt.Enabled = True
            Form2.SokinBtn.Text = "登録"
            Form2.SokinBtn.Enabled = True
            Form1.Text = "Click Address Pro (試用中・機能制限あり)"
        Else
            ' Any nonzero LKey counts as registered, which disables key entry and clears the
            ' button.
            Form2.Label43.Text = "Pro版 (ライセンスキー登録済)"
            Form2.LicenseTxt.Enabled = False
            Form2.SokinBtn.Text = ""
            Form2.SokinBtn.Enabled = False
            Form1.Text = "Click Address Pro"
        End If
    End Sub

End Module
