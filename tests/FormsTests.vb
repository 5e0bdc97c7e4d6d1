''' <summary>
''' The jobs of the main window, the tab settings dialog and the licence window, driven through the
''' program's default form instances, on the one thread that xunit.runner.json leaves.
''' </summary>
Public Class FormsTests

    ''' <summary>
    ''' The default instance is the same object the program's own code updates, so menu clicks and
    ''' shared-state calls reach the window under test.
    ''' </summary>
    Private ReadOnly Main As Form1 = Global.BelsaRex.My.Forms.Form1

    Public Sub New()
        ' The default instance outlives each test object, so it is shown only once, and tab names
        ' and shared values carry over between tests.
        If Not Main.Visible Then Main.Show()
    End Sub

    ' Clicks a menu item of the main window, as a user does, and runs act once its modal window is up.
    Private Function Open(Of T As Form)(menu As ToolStripMenuItem, act As Action(Of T)) As T
        Dim shown As T = Nothing
        Dim failure As Exception = Nothing
        Dim h As EventHandler = Nothing
        h = Sub()
                ' The dialog's modal loop raises Idle; until the wanted form is visible, the
                ' handler waits for the next Idle.
                shown = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                ' Detached before act runs, so act runs once even if it pumps messages.
                RemoveHandler Application.Idle, h
                Try
                    act(shown)
                Catch ex As Exception
                    failure = ex
                    ' Closing lets ShowDialog return; without it, PerformClick would never come
                    ' back and the test would hang.
                    shown.Close()
                End Try
            End Sub
        AddHandler Application.Idle, h
        ' Blocks until the dialog closes, so act must close it.
        menu.PerformClick()
        If failure IsNot Nothing Then Throw failure
        ' A form closed after ShowDialog is hidden, not disposed, so its controls can still be
        ' read.
        Return shown
    End Function

    <Fact>
    Public Sub StartShowsTrialLicenceState()
        Dim licence = Open(Of Form2)(Main.LicenseMenu, Sub(f) f.Close())
        Assert.Same(Global.BelsaRex.My.Forms.Form2, licence)
        Assert.Contains("試用中", licence.Label43.Text)
        Assert.True(licence.LicenseTxt.Enabled)
        Assert.True(licence.SokinBtn.Enabled)
        Assert.Equal("登録", licence.SokinBtn.Text)
        Assert.Contains("試用中", Main.Text)

        Try
            ' With LKey at 1, ConfirmLisence updates the closed licence window and the main
            ' caption in place.
            LKey = 1
            ConfirmLisence()
            Assert.False(licence.LicenseTxt.Enabled)
            Assert.False(licence.SokinBtn.Enabled)
            Assert.DoesNotContain("試用中", Main.Text)
        Finally
            ' Restored so later tests start in the trial state again.
            LKey = 0
            ConfirmLisence()
        End Try
    End Sub

    <Fact>
    Public Sub NamesTypedAndOkReachTheTabs()
        Open(Of TabIndexForm)(Main.TabSetMenu, Sub(d)
                                                   d.TextA1.Text = "家族"
                                                   d.TextA10.Text = "仕事"
                                                   d.TextB3.Text = "友人"
                                                   ' Open returns only after OK closes the dialog, so
                                                   ' the captions are already set when checked.
                                                   d.OK_Button.PerformClick()
                                               End Sub)
        Assert.Equal("家族", Main.TabPageA1.Text)
        Assert.Equal("仕事", Main.TabPageA10.Text)
        Assert.Equal("友人", Main.TabPageB3.Text)
    End Sub

    <Fact>
    Public Sub CancelDropsTheEdits()
        Open(Of TabIndexForm)(Main.TabSetMenu, Sub(d)
                                                   d.TextB1.Text = "保存"
                                                   d.OK_Button.PerformClick()
                                               End Sub)
        Open(Of TabIndexForm)(Main.TabSetMenu, Sub(d)
                                                   d.TextB1.Text = "破棄"
                                                   d.Cancel_Button.PerformClick()
                                               End Sub)
        Assert.Equal("保存", Main.TabPageB1.Text)

        Dim reopened = ""
        ' This shows the value from the earlier OK, not the cancelled one, so the dialog reloads
        ' its boxes on each open.
        Open(Of TabIndexForm)(Main.TabSetMenu, Sub(d)
                                                   reopened = d.TextB1.Text
                                                   d.Cancel_Button.PerformClick()
                                               End Sub)
        Assert.Equal("保存", reopened)
    End Sub

    <Fact>
    Public Sub SliderMoveSplitsTheAddresses()
        ' Reset so the assert below proves that the slider move set FF.
        FF = 0
        Dim d = Open(Of TabIndexForm)(Main.TabSetMenu, Sub(f)
                                                           f.TrackBar1.Value = 3
                                                           ' Setting Value raises no Scroll event, so OnScroll
                                                           ' is invoked through reflection, as a drag would do.
                                                           GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TrackBar1, {EventArgs.Empty})
                                                           f.Cancel_Button.PerformClick()
                                                       End Sub)
        ' Position 3 gives A 200 of the 500 addresses, so A1–A4 and B1–B6 are coloured Cl1 and the
        ' next tab Cl2.
        Assert.Equal(200, CTH)
        Assert.Equal(1, FF)
        Assert.Equal("アドレス帳A: 200件", d.LabelA.Text)
        Assert.Equal("アドレス帳B: 300件", d.LabelB.Text)
        Assert.NotEqual(Cl1, Cl2)
        Assert.Equal(Cl1, d.TextA4.BackColor)
        Assert.Equal(Cl2, d.TextA5.BackColor)
        Assert.Equal(Cl1, d.TextB6.BackColor)
        Assert.Equal(Cl2, d.TextB7.BackColor)

        ' The dialog reads CTH on open: 100 puts the slider at 4, one step past the 200 at
        ' position 3.
        CTH = 100
        Dim position = -1
        Open(Of TabIndexForm)(Main.TabSetMenu, Sub(f)
                                                   position = f.TrackBar1.Value
                                                   f.Cancel_Button.PerformClick()
                                               End Sub)
        Assert.Equal(4, position)
    End Sub

End Class
