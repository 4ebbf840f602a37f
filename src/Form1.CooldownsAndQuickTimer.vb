' Runs the countdowns, one-shot cooldown alarms and a scheduled alert on the main form, and
' mirrors each visible countdown onto Form2's labels. Rows 4 to 7 each keep a minute/second pair
' (M, S), zero-padded display strings (MM, SS) and their own Timer. The click handlers seed these
' values and enable the timer, and a fresh start (not a re-registration) needs the row to sit at
' Setmin:00. The adv, sr and Maid toggles each pair a Boolean flag with a label and a timer that
' disarms itself on its first tick. Each alarm path sets MT, calls PlayAlert and shows frmMSGctrl,
' and closing the form copies the item text boxes into My.Settings.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Starts row 4 as an 8:30 countdown. A filled Item4_lbl means the row is in use, so the user
    ''' is asked first. Yes stops Timer4, clears both forms' labels and restarts from 08:30 at once.
    ''' No falls through to the fresh-start check below, which leaves a running count alone.
    ''' </summary>
    Private Sub Horse4_btn_Click(sender As Object, e As EventArgs) Handles Horse4_btn.Click '퀵타임 길들이기
        If Item4_lbl.Text <> "" Then
            Dim Overwrite As MsgBoxResult = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "재등록 여부")
            If Overwrite = MsgBoxResult.Yes Then
                Item4_lbl.Text = ""
                Item4_lbl.ForeColor = Color.Black
                Timer4.Enabled = False
                Form2.Item4_lbl.Text = ""
                Form2.Time4_lbl.Text = ""
                SS4 = "30"
                MM4 = 8
                M4 = 8
                S4 = 30
                ' With M4 fixed at 8, this always yields "08", so the label reads 08:30.
                If M4 < 10 Then
                    MM4 = "0" & M4
                Else
                    MM4 = M4
                End If
                Item4_lbl.Text = MM4 & ":" & SS4
                Form2.Item4_lbl.Text = Item4_txt.Text
                Form2.Time4_lbl.Text = MM4 & ":" & SS4
                Timer4.Enabled = True
                Exit Sub
            End If
        End If
        ' With an empty item name the row stays idle, so Form2 never shows a time with no name
        ' beside it.
        If Item4_txt.Text = "" Then Exit Sub
        ' The row counts as free only when its counters equal Setmin minutes and zero seconds. Any
        ' other value means a countdown is running or unfinished, and the click is ignored.
        If M4 = Setmin And S4 = 0 Then
            SS4 = "30"
            MM4 = 8
            M4 = 8
            S4 = 30
            If M4 < 10 Then
                MM4 = "0" & M4
            Else
                MM4 = M4
            End If
            Item4_lbl.Text = MM4 & ":" & SS4
            Form2.Item4_lbl.Text = Item4_txt.Text
            Form2.Time4_lbl.Text = MM4 & ":" & SS4
            Timer4.Enabled = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same flow as row 4's horse button, applied to row 5 and Timer5 with the 8:30 duration.
    ''' </summary>
    Private Sub Horse5_btn_Click(sender As Object, e As EventArgs) Handles Horse5_btn.Click
        If Item5_lbl.Text <> "" Then
            Dim Overwrite As MsgBoxResult = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "재등록 여부")
            If Overwrite = MsgBoxResult.Yes Then
                Item5_lbl.Text = ""
                Item5_lbl.ForeColor = Color.Black
                Timer5.Enabled = False
                Form2.Item5_lbl.Text = ""
                Form2.Time5_lbl.Text = ""
                SS5 = "30"
                MM5 = 8
                M5 = 8
                S5 = 30
                If M5 < 10 Then
                    MM5 = "0" & M5
                Else
                    MM5 = M5
                End If
                Item5_lbl.Text = MM5 & ":" & SS5
                Form2.Item5_lbl.Text = Item5_txt.Text
                Form2.Time5_lbl.Text = MM5 & ":" & SS5
                Timer5.Enabled = True
                Exit Sub
            End If
        End If
        If Item5_txt.Text = "" Then Exit Sub
        If M5 = Setmin And S5 = 0 Then
            SS5 = "30"
            MM5 = 8
            M5 = 8
            S5 = 30
            If M5 < 10 Then
                MM5 = "0" & M5
            Else
                MM5 = M5
            End If
            Item5_lbl.Text = MM5 & ":" & SS5
            Form2.Item5_lbl.Text = Item5_txt.Text
            Form2.Time5_lbl.Text = MM5 & ":" & SS5
            Timer5.Enabled = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The flag, Adv_lbl and adv_timer are switched together, so a second click cancels the pending
    ''' alarm before it fires.
    ''' </summary>
    Private Sub BAdv_btn_Click(sender As Object, e As EventArgs) Handles BAdv_btn.Click
        If Not adv Then
            adv = True
            adv_timer.Enabled = True
            Adv_lbl.Visible = True
        Else
            adv = False
            adv_timer.Enabled = False
            Adv_lbl.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fires once: the timer disables itself and clears the flag, so the next BAdv click arms a new
    ''' cooldown. MT = 2 is set before the alert and the message form.
    ''' </summary>
    Private Sub adv_timer_Tick(sender As Object, e As EventArgs) Handles adv_timer.Tick
        adv_timer.Enabled = False
        Adv_lbl.Visible = False
        adv = False
        MT = 2
        PlayAlert()
        ' OpenForms counts every open form, Form1 included. When two or more are open, frmMSGctrl
        ' is closed and shown again rather than only shown.
        If Application.OpenForms.Count >= 2 Then
            frmMSGctrl.Close()
            frmMSGctrl.Show()
        Else
            frmMSGctrl.Show()
        End If
    End Sub

    ''' <summary>
    ''' One-shot alarm for the sr toggle, following the same pattern as adv_timer_Tick but with MT =
    ''' 3.
    ''' </summary>
    Private Sub sr_timer_Tick(sender As Object, e As EventArgs) Handles sr_timer.Tick
        sr_timer.Enabled = False
        Sr_lbl.Visible = False
        sr = False
        MT = 3
        PlayAlert()
        If Application.OpenForms.Count >= 2 Then
            frmMSGctrl.Close()
            frmMSGctrl.Show()
        Else
            frmMSGctrl.Show()
        End If
    End Sub

    ''' <summary>
    ''' The two picture boxes swap on double-click, so after either handler exactly one of the pair
    ''' is visible.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        PictureBox1.Visible = False
        PictureBox2.Visible = True
    End Sub

    Private Sub PictureBox2_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox2.DoubleClick
        PictureBox2.Visible = False
        PictureBox1.Visible = True
    End Sub

    ''' <summary>
    ''' Only the seven item names are copied into My.Settings; counters and timer states are not
    ''' stored.
    ''' </summary>
    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        My.Settings.Item1 = Item1_txt.Text
        My.Settings.Item2 = Item2_txt.Text
        My.Settings.Item3 = Item3_txt.Text
        My.Settings.Item4 = Item4_txt.Text
        My.Settings.Item5 = Item5_txt.Text
        My.Settings.Item6 = Item6_txt.Text
        My.Settings.Item7 = Item7_txt.Text
    End Sub

    ' The minute of LoyalTrade's last tick.
    Private LoyalTradeMinute As Integer = Minute(Now)

    Private Sub LoyalTrade_Tick(sender As Object, e As EventArgs) Handles LoyalTrade.Tick
        ' Fires once, on the first tick of minute 0 when the local hour is 0, 3, 6 … 21, e.g.
        ' 15:00:00, so a late tick that skips second 0 still fires.
        Dim tickTime As Date = Now
        ' Example: ticks arrive at 14:59:59 and then 15:00:01. The stored minute is 59, 15 Mod 3 =
        ' 0 and the current minute is 0, so the alert fires. The tick at 15:00:02 finds the stored
        ' minute already 0 and skips. Because the field starts at the minute the form was built, a
        ' form created during such a minute 0 waits for the next slot.
        If Hour(tickTime) Mod 3 = 0 And Minute(tickTime) = 0 And LoyalTradeMinute <> 0 Then
            MT = 4
            PlayAlert()
            If Application.OpenForms.Count >= 2 Then
                frmMSGctrl.Close()
                frmMSGctrl.Show()
            Else
                frmMSGctrl.Show()
            End If
        End If
        ' The minute is stored after the check, so the comparison always sees the previous tick's
        ' minute.
        LoyalTradeMinute = Minute(tickTime)
    End Sub

    ''' <summary>
    ''' Persists the choice as 1 or 0 in OnLoyalTrade and starts or stops the scheduled alert along
    ''' with it.
    ''' </summary>
    Private Sub LoyalTrade_chk_CheckedChanged(sender As Object, e As EventArgs) Handles LoyalTrade_chk.CheckedChanged
        If Not LoyalTrade_chk.Checked Then
            My.Settings.OnLoyalTrade = 0
            LoyalTrade.Enabled = False
        Else
            LoyalTrade.Enabled = True
            My.Settings.OnLoyalTrade = 1
        End If
    End Sub

    ''' <summary>
    ''' Toggles the Maid cooldown the same way BAdv_btn_Click does, switching the flag, label and
    ''' Maid_timer together.
    ''' </summary>
    Private Sub Maid_btn_Click(sender As Object, e As EventArgs) Handles Maid_btn.Click
        If Not Maid Then
            Maid = True
            Maid_lbl.Visible = True
            Maid_timer.Enabled = True
        Else
            Maid = False
            Maid_lbl.Visible = False
            Maid_timer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Turning on seeds the quick countdown at Setmin:00 and mirrors it to Form2. Turning off stops
    ''' TimerQ, blanks the labels and resets the counters to the same start values, so every start
    ''' begins from Setmin:00.
    ''' </summary>
    Private Sub Quick_btn_Click(sender As Object, e As EventArgs) Handles Quick_btn.Click
        If Not Quick Then
            Quick = True
            Quick_lbl.Visible = True
            SSQ = "00"
            MMQ = Setminm
            MQ = Setmin
            SQ = 0

            ' MMQ is first taken from Setminm and then replaced here by the padded form of MQ; for
            ' example, MQ = 5 shows "05".
            If MQ < 10 Then
                MMQ = "0" & MQ
            Else
                MMQ = MQ
            End If
            Quicktime_lbl.Text = MMQ & ":" & SSQ
            Form2.ItemQ_lbl.Text = "퀵 타이머"
            Form2.TimeQ_lbl.Text = MMQ & ":" & SSQ
            TimerQ.Enabled = True
        Else
            Quick = False
            Quick_lbl.Visible = False
            TimerQ.Enabled = False
            Quicktime_lbl.Text = ""
            Form2.ItemQ_lbl.Text = ""
            Form2.TimeQ_lbl.Text = ""
            SSQ = "00"
            MMQ = Setminm
            MQ = Setmin
            SQ = 0
        End If
    End Sub

    ''' <summary>
    ''' One-shot alarm for the Maid toggle with MT = 5. It disables its own timer and clears the
    ''' flag.
    ''' </summary>
    Private Sub Maid_timer_Tick(sender As Object, e As EventArgs) Handles Maid_timer.Tick
        Maid_timer.Enabled = False
        Maid_lbl.Visible = False
        Maid = False
        MT = 5
        PlayAlert()
        If Application.OpenForms.Count >= 2 Then
            frmMSGctrl.Close()
            frmMSGctrl.Show()
        Else
            frmMSGctrl.Show()
        End If
    End Sub

    ''' <summary>
    ''' Counts down one step per tick and borrows a minute when the seconds reach zero: 05:00
    ''' becomes 04:59, and 04:10 becomes 04:09.
    ''' </summary>
    Private Sub TimerQ_Tick(sender As Object, e As EventArgs) Handles TimerQ.Tick
        If SQ = 0 Then
            SQ = 59
            MQ = MQ - 1
        Else
            SQ -= 1
        End If

        ' Seconds and minutes are padded separately, so each part always shows two digits; for
        ' example, 3 minutes 7 seconds reads 03:07.
        If SQ < 10 Then
            SSQ = "0" & SQ
        Else
            SSQ = SQ
        End If

        If MQ < 10 Then
            MMQ = "0" & MQ
        Else
            MMQ = MQ
        End If

        ' At 00:00 the time is replaced by "Done!", Form2's row is cleared and TimerQ stops. Quick
        ' and Quick_lbl stay on until the button is clicked again, and that click resets the
        ' counters.
        If MQ = 0 And SQ = 0 Then
            Quicktime_lbl.Text = "Done!"
            Form2.ItemQ_lbl.Text = ""
            Form2.TimeQ_lbl.Text = ""
            TimerQ.Enabled = False
            PlayAlert()
            If Application.OpenForms.Count >= 2 Then
                frmMSGctrl.Close()
                ' In both branches MT is set to 6 after PlayAlert but before frmMSGctrl is shown.
                MT = 6
                frmMSGctrl.Show()
            Else
                MT = 6
                frmMSGctrl.Show()
            End If
        Else
            Quicktime_lbl.Text = MMQ & ":" & SSQ
            Form2.ItemQ_lbl.Text = "퀵 타이머"
            Form2.TimeQ_lbl.Text = MMQ & ":" & SSQ
        End If
    End Sub

    Private Sub Quicktime_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Quicktime_lbl.DoubleClick
        ' Each double-click takes one whole minute off and leaves the seconds, e.g. 04:37 becomes
        ' 03:37. The click does nothing once a minute or less is left, so the count still ends at
        ' 00:00.
        If TimerQ.Enabled And MQ * 60 + SQ > 60 Then
            ' Only the minute changes; SSQ keeps the current seconds text, so the label is rebuilt
            ' with the same seconds.
            MQ = MQ - 1

            If MQ < 10 Then
                MMQ = "0" & MQ
            Else
                MMQ = MQ
            End If
            Quicktime_lbl.Text = MMQ & ":" & SSQ
            Form2.TimeQ_lbl.Text = MMQ & ":" & SSQ
        End If
    End Sub

    ''' <summary>
    ''' Toggles the sr cooldown. As with the other toggles, clicking while armed disables sr_timer,
    ''' so no alarm follows.
    ''' </summary>
    Private Sub Sr_btn_Click(sender As Object, e As EventArgs) Handles Sr_btn.Click
        If Not sr Then
            sr = True
            Sr_lbl.Visible = True
            sr_timer.Enabled = True
        Else
            sr = False
            Sr_lbl.Visible = False
            sr_timer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Stores the checkbox state as 1 or 0 in Is24H.
    ''' </summary>
    Private Sub Is24h_chk_CheckedChanged(sender As Object, e As EventArgs) Handles Is24h_chk.CheckedChanged
        If Is24h_chk.Checked = True Then
            My.Settings.Is24H = 1
        Else
            My.Settings.Is24H = 0
        End If
    End Sub

    ''' <summary>
    ''' Starts row 6 as a Setmin:00 countdown. It shares Item6_lbl, Timer6 and the M6/S6 counters
    ''' with Horse6_btn_Click, so whichever button starts the row sets its duration. The re-register
    ''' prompt works as it does in the horse buttons.
    ''' </summary>
    Private Sub Apply6_btn_Click(sender As Object, e As EventArgs) Handles Apply6_btn.Click
        If Item6_lbl.Text <> "" Then
            Dim Overwrite As MsgBoxResult = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "재등록 여부")
            If Overwrite = MsgBoxResult.Yes Then
                Item6_lbl.Text = ""
                Item6_lbl.ForeColor = Color.Black
                Timer6.Enabled = False
                Form2.Item6_lbl.Text = ""
                Form2.Time6_lbl.Text = ""
                SS6 = "00"
                MM6 = Setminm
                M6 = Setmin
                S6 = 0

                If M6 < 10 Then
                    MM6 = "0" & M6
                Else
                    MM6 = M6
                End If
                Item6_lbl.Text = MM6 & ":" & SS6
                Form2.Item6_lbl.Text = Item6_txt.Text
                Form2.Time6_lbl.Text = MM6 & ":" & SS6
                Timer6.Enabled = True
                Exit Sub
            End If
        End If

        ' On a fresh start only the minute text is rebuilt, and SS6 is reused as it stands. The
        ' row must already be at Setmin:00 for the count to start.
        If Item6_txt.Text = "" Then Exit Sub
        If M6 = Setmin And S6 = 0 Then
            If M6 < 10 Then
                MM6 = "0" & M6
            Else
                MM6 = M6
            End If
            Item6_lbl.Text = MM6 & ":" & SS6
            Form2.Item6_lbl.Text = Item6_txt.Text
            Form2.Time6_lbl.Text = MM6 & ":" & SS6
            Timer6.Enabled = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 7 version of Apply6_btn_Click, using Timer7 and the M7/S7 counters.
    ''' </summary>
    Private Sub Apply7_btn_Click(sender As Object, e As EventArgs) Handles Apply7_btn.Click
        If Item7_lbl.Text <> "" Then
            Dim Overwrite As MsgBoxResult = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "재등록 여부")
            If Overwrite = MsgBoxResult.Yes Then
                Item7_lbl.Text = ""
                Item7_lbl.ForeColor = Color.Black
                Timer7.Enabled = False
                Form2.Item7_lbl.Text = ""
                Form2.Time7_lbl.Text = ""
                SS7 = "00"
                MM7 = Setminm
                M7 = Setmin
                S7 = 0

                If M7 < 10 Then
                    MM7 = "0" & M7
                Else
                    MM7 = M7
                End If
                Item7_lbl.Text = MM7 & ":" & SS7
                Form2.Item7_lbl.Text = Item7_txt.Text
                Form2.Time7_lbl.Text = MM7 & ":" & SS7
                Timer7.Enabled = True
                Exit Sub
            End If
        End If

        If Item7_txt.Text = "" Then Exit Sub
        If M7 = Setmin And S7 = 0 Then
            If M7 < 10 Then
                MM7 = "0" & M7
            Else
                MM7 = M7
            End If
            Item7_lbl.Text = MM7 & ":" & SS7
            Form2.Item7_lbl.Text = Item7_txt.Text
            Form2.Time7_lbl.Text = MM7 & ":" & SS7
            Timer7.Enabled = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Gives row 6 the 8:30 duration in place of Setmin. The fresh-start check is the same one
    ''' Apply6_btn_Click uses.
    ''' </summary>
    Private Sub Horse6_btn_Click(sender As Object, e As EventArgs) Handles Horse6_btn.Click
        If Item6_lbl.Text <> "" Then
            Dim Overwrite As MsgBoxResult = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "재등록 여부")
            If Overwrite = MsgBoxResult.Yes Then
                Item6_lbl.Text = ""
                Item6_lbl.ForeColor = Color.Black
                Timer6.Enabled = False
                Form2.Item6_lbl.Text = ""
                Form2.Time6_lbl.Text = ""
                SS6 = "30"
                MM6 = 8
                M6 = 8
                S6 = 30
                If M6 < 10 Then
                    MM6 = "0" & M6
                Else
                    MM6 = M6
                End If
                Item6_lbl.Text = MM6 & ":" & SS6
                Form2.Item6_lbl.Text = Item6_txt.Text
                Form2.Time6_lbl.Text = MM6 & ":" & SS6
                Timer6.Enabled = True
                Exit Sub
            End If
        End If
        If Item6_txt.Text = "" Then Exit Sub
        If M6 = Setmin And S6 = 0 Then
            SS6 = "30"
            MM6 = 8
            M6 = 8
            S6 = 30
            If M6 < 10 Then
                MM6 = "0" & M6
            Else
                MM6 = M6
            End If
            Item6_lbl.Text = MM6 & ":" & SS6
            Form2.Item6_lbl.Text = Item6_txt.Text
            Form2.Time6_lbl.Text = MM6 & ":" & SS6
            Timer6.Enabled = True
        Else
            Exit Sub
        End If
    End Sub
End Class
