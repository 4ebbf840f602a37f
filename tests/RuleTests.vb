''' <summary>The rules that the jobs rest on: start checks, padding, the minute borrow, refusals.</summary>
<Collection("UI")>
Public Class RuleTests
    <Fact>
    Public Sub DecliningTheRestartLeavesTheRunningCount()
        ' One tick of Timer1 gets the count running before Horse1 is clicked, so the click meets a
        ' count already under way.
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Item1_txt.Text = "물약"
                 main.Apply1_btn.PerformClick()
                 Tick(main.Timer1)
                 ' Dialogs answers the one modal dialog, titled 재등록 여부, with No; the label, Timer1
                 ' and M1 must then show the count still running at 13:59.
                 Assert.Equal({"재등록 여부"}, Dialogs(Sub() main.Horse1_btn.PerformClick(), Answer(DialogResult.No)))
                 Assert.Equal("13:59", main.Item1_lbl.Text)
                 Assert.True(main.Timer1.Enabled)
                 Assert.Equal(13, M1)
             End Sub)
    End Sub

    <Fact>
    Public Sub CountsArePaddedAndBorrowAMinute()
        OnUI(Sub()
                 Dim main = StartMain()
                 Settings.DefaultTime = 5
                 ' Restart reopens the main window without resetting settings, unlike StartMain,
                 ' so the new default of 5 applies.
                 main = Restart()
                 main.Item6_txt.Text = "아이템"
                 main.Apply6_btn.PerformClick()
                 Assert.Equal("05:00", main.Item6_lbl.Text)
                 Tick(main.Timer6)
                 ' The first tick borrows a minute: 05:00 becomes 04:59, not 05:-1.
                 Assert.Equal("04:59", main.Item6_lbl.Text)
                 For i = 1 To 50
                     Tick(main.Timer6)
                 Next
                 ' 51 ticks in all: 5:00 minus 0:51 gives 04:09, with the minutes zero-padded.
                 Assert.Equal("04:09", main.Item6_lbl.Text)
                 ' Form2 shows the same count as the main window.
                 Assert.Equal("04:09", Forms.Form2.Time6_lbl.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub MinusAMinuteNeedsARunningCountWithMinutesLeft()
        OnUI(Sub()
                 Dim main = StartMain()
                 Settings.DefaultTime = 1
                 main = Restart()
                 main.Item3_txt.Text = "아이템"
                 main.Apply3_btn.PerformClick()
                 Tick(main.Timer3)
                 DoubleClick(main.Item3_lbl)
                 ' With M3 at 0 the double-click is refused and the label keeps 00:59.
                 Assert.Equal("00:59", main.Item3_lbl.Text)
                 Assert.Equal(0, M3)
                 main.Stop3_btn.PerformClick()
                 ' Once stopped, the count is no longer running, so this double-click is refused
                 ' too.
                 DoubleClick(main.Item3_lbl)
                 Assert.Equal("", main.Item3_lbl.Text)
                 Assert.Equal(1, M3)
             End Sub)
    End Sub

    <Fact>
    Public Sub SettingsWindowKeepsTheDefaultOnANonNumber()
        OnUI(Sub()
                 Dim main = StartMain()
                 main.Button1.PerformClick()
                 Forms.Form3.Time_txt.Text = "열"
                 Forms.Form3.Button1.PerformClick()
                 ' A non-number keeps Form3 open and leaves both the setting and Setmin at 14.
                 Assert.True(Forms.Form3.Visible)
                 Assert.Equal(14.0F, Settings.DefaultTime)
                 Assert.Equal(14, Setmin)
             End Sub)
    End Sub

    <Fact>
    Public Sub EachAlertHasItsOwnNotice()
        OnUI(Sub()
                 StartMain()
                 ItemName = "물약"
                 Dim messages As New List(Of String)
                 For kind = 1 To 8
                     MT = kind
                     ' Close before Show, so each kind gets a freshly shown notice built from the
                     ' current MT.
                     Forms.frmMSGctrl.Close()
                     Forms.frmMSGctrl.Show()
                     messages.Add(Forms.frmMSGctrl.Msg_lbl.Text)
                 Next
                 Assert.Equal(8, messages.Distinct().Count())
                 Assert.DoesNotContain("", messages)
                 Assert.Contains("물약", messages(0))
             End Sub)
    End Sub
End Class
