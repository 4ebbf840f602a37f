' Runs five independent countdown rows, each with its own timer, name text box, status label,
' minute and second counters (M and S) and zero-padded display strings (MM and SS). An Apply
' button loads a row's counters from Setmin, shows the starting time and enables that row's timer.
' Each Tick then lowers the count, writes MM:SS to the row label and mirrors the row name and time
' onto Form2. At 0:00 the row shows "Done!" in red, clears its Form2 mirror, calls PlayAlert,
' stores the row name in ItemName and shows frmMSGctrl with MT set to 1. A Refresh button stops
' the timer, clears the row and its Form2 mirror, reloads the counters and calls StopAlert, which
' leaves the row in the state Apply needs for a fresh start.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seconds borrow from minutes: at S1 = 0 the count wraps to 59 and M1 drops by one, so 2:00
    ''' becomes 1:59; otherwise only S1 drops, so 1:59 becomes 1:58. The finish test below runs
    ''' after this step, so 0:01 becomes 0:00 and finishes on the same tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If S1 = 0 Then
            S1 = 59
            M1 -= 1
        Else
            S1 -= 1
        End If
        ' Pads single digits so the label always shows two places, e.g. S1 = 7 gives "07" while 42
        ' stays "42".
        If S1 < 10 Then
            SS1 = "0" & S1
        Else
            SS1 = CStr(S1)
        End If
        ' Minutes get the same padding, so M1 = 5 gives "05"; from 10 upward MM1 takes M1 as it
        ' is.
        If M1 < 10 Then
            MM1 = "0" & M1
        Else
            MM1 = M1
        End If
        ' Stopping Timer1 here leaves M1 and S1 at 0. They are reloaded only by Refresh or by a
        ' Yes on the re-register prompt in Apply.
        If M1 = 0 And S1 = 0 Then
            Item1_lbl.Text = "Done!"
            Timer1.Enabled = False
            Item1_lbl.ForeColor = Color.Red
            Form2.Item1_lbl.Text = ""
            Form2.Time1_lbl.Text = ""
            PlayAlert()
            ' ItemName is written before frmMSGctrl is shown, so the finished row's name is
            ' already in place when that form opens.
            ItemName = Item1_txt.Text
            ' With fewer than two open forms, frmMSGctrl is shown directly. Otherwise it is closed
            ' first and then shown again. MT is set to 1 before Show in both branches.
            If Application.OpenForms.Count < 2 Then
                MT = 1
                frmMSGctrl.Show()
            Else
                frmMSGctrl.Close()
                MT = 1
                frmMSGctrl.Show()
            End If
        Else
            ' Form2 reads the name from Item1_txt on every tick, so an edit to the text box
            ' appears on Form2 at the next tick.
            Item1_lbl.Text = MM1 & ":" & SS1
            Form2.Item1_lbl.Text = Item1_txt.Text
            Form2.Time1_lbl.Text = MM1 & ":" & (SS1)
        End If
    End Sub
    ''' <summary>
    ''' Returns row 1 to idle: the timer stops, the labels and name are cleared, and the counters
    ''' are reloaded so that M1 = Setmin and S1 = 0, which is exactly what Apply's fresh-start test
    ''' matches. MM1 comes straight from Setminm here rather than being padded from M1.
    ''' </summary>
    Private Sub Refresh1_btn_Click(sender As Object, e As EventArgs) Handles Refresh1_btn.Click
        Item1_lbl.Text = ""
        Item1_lbl.ForeColor = Color.Black
        Timer1.Enabled = False
        Item1_txt.Text = ""
        Form2.Item1_lbl.Text = ""
        Form2.Time1_lbl.Text = ""
        SS1 = "00"
        MM1 = Setminm
        M1 = Setmin
        S1 = 0
        ' StopAlert is called whether or not this row raised the alert.
        StopAlert()
    End Sub

    ''' <summary>
    ''' Starts or restarts row 1. A non-empty label means the row is counting or shows "Done!", so a
    ''' Yes/No box first asks whether to register again.
    ''' </summary>
    Private Sub Apply1_btn_Click(sender As Object, e As EventArgs) Handles Apply1_btn.Click
        If Not Item1_lbl.Text = "" Then
            Dim Result As MsgBoxResult = MsgBox("재등록 하시겠습니까?",
                           MsgBoxStyle.YesNo Or MsgBoxStyle.Question,
                           "재등록 여부")
            ' Yes repeats Refresh's reset but keeps the name, then shows the starting time and
            ' re-enables Timer1. The value taken from Setminm is overwritten by the padded M1,
            ' e.g. Setmin = 5 shows "05:00".
            If Result = MsgBoxResult.Yes Then
                Item1_lbl.Text = ""
                Item1_lbl.ForeColor = Color.Black
                Timer1.Enabled = False
                Form2.Item1_lbl.Text = ""
                Form2.Time1_lbl.Text = ""
                SS1 = "00"
                MM1 = Setminm
                M1 = Setmin
                S1 = 0
                If M1 < 10 Then
                    MM1 = "0" & M1
                Else
                    MM1 = M1
                End If
                Item1_lbl.Text = MM1 & ":" & SS1
                Form2.Item1_lbl.Text = Item1_txt.Text
                Form2.Time1_lbl.Text = MM1 & ":" & SS1
                Timer1.Enabled = True
                Exit Sub
            End If
        End If
        ' Reached after a No or when the label is empty; without a name nothing starts.
        If Item1_txt.Text = "" Then Exit Sub
        ' Starts only from an untouched count as Refresh leaves it. A running or finished row
        ' answered with No falls to the Else branch and is left as it is. SS1 is reused as it
        ' stands, and Refresh sets it to "00".
        If M1 = Setmin And S1 = 0 Then
            If M1 < 10 Then
                MM1 = "0" & M1
            Else
                MM1 = M1
            End If
            Item1_lbl.Text = MM1 & ":" & SS1
            Form2.Item1_lbl.Text = Item1_txt.Text
            Form2.Time1_lbl.Text = MM1 & ":" & SS1
            Timer1.Enabled = True
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same countdown as Timer1_Tick, applied to row 2 through M2, S2, MM2, SS2 and the row 2
    ''' controls and Form2 labels.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If S2 = 0 Then
            S2 = 59
            M2 -= 1
        Else
            S2 -= 1
        End If
        If S2 < 10 Then
            SS2 = "0" & S2
        Else
            SS2 = CStr(S2)
        End If
        If M2 < 10 Then
            MM2 = "0" & M2
        Else
            MM2 = M2
        End If
        ' At 0:00 row 2 finishes exactly as row 1 does, with ItemName taken from Item2_txt before
        ' frmMSGctrl is reopened.
        If M2 = 0 And S2 = 0 Then
            Item2_lbl.Text = "Done!"
            Timer2.Enabled = False
            Item2_lbl.ForeColor = Color.Red
            Form2.Item2_lbl.Text = ""
            Form2.Time2_lbl.Text = ""
            PlayAlert()
            ItemName = Item2_txt.Text
            If Application.OpenForms.Count < 2 Then
                MT = 1
                frmMSGctrl.Show()
            Else
                frmMSGctrl.Close()
                MT = 1
                frmMSGctrl.Show()
            End If
        Else
            Item2_lbl.Text = MM2 & ":" & SS2
            Form2.Item2_lbl.Text = Item2_txt.Text
            Form2.Time2_lbl.Text = MM2 & ":" & SS2
        End If
    End Sub
    ''' <summary>
    ''' Same reset as row 1. MM2 and SS2 are set before the counters here, which changes nothing
    ''' because none of these assignments reads another.
    ''' </summary>
    Private Sub Refresh2_btn_Click(sender As Object, e As EventArgs) Handles Refresh2_btn.Click
        Item2_lbl.Text = ""
        Item2_lbl.ForeColor = Color.Black
        Timer2.Enabled = False
        Item2_txt.Text = ""
        Form2.Item2_lbl.Text = ""
        Form2.Time2_lbl.Text = ""
        MM2 = Setminm
        SS2 = "00"
        M2 = Setmin
        S2 = 0
        StopAlert()
    End Sub

    ''' <summary>
    ''' Same start and re-register flow as Apply1_btn_Click, applied to row 2.
    ''' </summary>
    Private Sub Apply2_btn_Click(sender As Object, e As EventArgs) Handles Apply2_btn.Click
        If Not Item2_lbl.Text = "" Then
            Dim Result As MsgBoxResult = MsgBox("재등록 하시겠습니까?",
                           MsgBoxStyle.YesNo Or MsgBoxStyle.Question,
                           "재등록 여부")
            If Result = MsgBoxResult.Yes Then
                Item2_lbl.Text = ""
                Item2_lbl.ForeColor = Color.Black
                Timer2.Enabled = False
                Form2.Item2_lbl.Text = ""
                Form2.Time2_lbl.Text = ""
                SS2 = "00"
                MM2 = Setminm
                M2 = Setmin
                S2 = 0
                If M2 < 10 Then
                    MM2 = "0" & M2
                Else
                    MM2 = M2
                End If
                Item2_lbl.Text = MM2 & ":" & SS2
                Form2.Item2_lbl.Text = Item2_txt.Text
                Form2.Time2_lbl.Text = MM2 & ":" & SS2
                Timer2.Enabled = True
                Exit Sub
            End If
        End If
        If Item2_txt.Text = "" Then Exit Sub
        ' As in row 1, only an untouched count (M2 = Setmin, S2 = 0) starts Timer2.
        If M2 = Setmin And S2 = 0 Then
            If M2 < 10 Then
                MM2 = "0" & M2
            Else
                MM2 = M2
            End If
            Item2_lbl.Text = MM2 & ":" & SS2
            Form2.Item2_lbl.Text = Item2_txt.Text
            Form2.Time2_lbl.Text = MM2 & ":" & SS2
            Timer2.Enabled = True
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 3 countdown, identical in steps to row 1.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        If S3 = 0 Then
            S3 = 59
            M3 -= 1
        Else
            S3 -= 1
        End If
        If S3 < 10 Then
            SS3 = "0" & S3
        Else
            SS3 = CStr(S3)
        End If
        If M3 < 10 Then
            MM3 = "0" & M3
        Else
            MM3 = M3
        End If
        ' The finish branch fires on the tick that takes M3:S3 to 0:00 and disables Timer3 so the
        ' count stays there.
        If M3 = 0 And S3 = 0 Then
            Item3_lbl.Text = "Done!"
            Timer3.Enabled = False
            Item3_lbl.ForeColor = Color.Red
            Form2.Item3_lbl.Text = ""
            Form2.Time3_lbl.Text = ""
            PlayAlert()
            ItemName = Item3_txt.Text
            If Application.OpenForms.Count < 2 Then
                MT = 1
                frmMSGctrl.Show()
            Else
                frmMSGctrl.Close()
                MT = 1
                frmMSGctrl.Show()
            End If
        Else
            Item3_lbl.Text = MM3 & ":" & SS3
            Form2.Item3_lbl.Text = Item3_txt.Text
            Form2.Time3_lbl.Text = MM3 & ":" & SS3
        End If
    End Sub
    ''' <summary>
    ''' Resets row 3 and calls StopAlert, as in row 1.
    ''' </summary>
    Private Sub Refresh3_btn_Click(sender As Object, e As EventArgs) Handles Refresh3_btn.Click
        Item3_lbl.Text = ""
        Item3_lbl.ForeColor = Color.Black
        Timer3.Enabled = False
        Item3_txt.Text = ""
        Form2.Item3_lbl.Text = ""
        Form2.Time3_lbl.Text = ""
        MM3 = Setminm
        SS3 = "00"
        M3 = Setmin
        S3 = 0
        StopAlert()
    End Sub

    ''' <summary>
    ''' Same Apply flow for row 3. The confirmation prompt appears whenever Item3_lbl holds any
    ''' text, including "Done!".
    ''' </summary>
    Private Sub Apply3_btn_Click(sender As Object, e As EventArgs) Handles Apply3_btn.Click
        If Not Item3_lbl.Text = "" Then
            Dim Result As MsgBoxResult = MsgBox("재등록 하시겠습니까?",
                           MsgBoxStyle.YesNo Or MsgBoxStyle.Question,
                           "재등록 여부")
            If Result = MsgBoxResult.Yes Then
                Item3_lbl.Text = ""
                Item3_lbl.ForeColor = Color.Black
                Timer3.Enabled = False
                Form2.Item3_lbl.Text = ""
                Form2.Time3_lbl.Text = ""
                SS3 = "00"
                MM3 = Setminm
                M3 = Setmin
                S3 = 0
                If M3 < 10 Then
                    MM3 = "0" & M3
                Else
                    MM3 = M3
                End If
                Item3_lbl.Text = MM3 & ":" & SS3
                Form2.Item3_lbl.Text = Item3_txt.Text
                Form2.Time3_lbl.Text = MM3 & ":" & SS3
                Timer3.Enabled = True
                Exit Sub
            End If
        End If
        If Item3_txt.Text = "" Then Exit Sub
        ' A row paused mid-count cannot be resumed here, because this test needs the full starting
        ' count.
        If M3 = Setmin And S3 = 0 Then
            If M3 < 10 Then
                MM3 = "0" & M3
            Else
                MM3 = M3
            End If
            Item3_lbl.Text = MM3 & ":" & SS3
            Form2.Item3_lbl.Text = Item3_txt.Text
            Form2.Time3_lbl.Text = MM3 & ":" & SS3
            Timer3.Enabled = True
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 4 countdown, identical in steps to row 1.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        If S4 = 0 Then
            S4 = 59
            M4 -= 1
        Else
            S4 -= 1
        End If
        If S4 < 10 Then
            SS4 = "0" & S4
        Else
            SS4 = CStr(S4)
        End If
        If M4 < 10 Then
            MM4 = "0" & M4
        Else
            MM4 = M4
        End If
        If M4 = 0 And S4 = 0 Then
            Item4_lbl.Text = "Done!"
            Timer4.Enabled = False
            Item4_lbl.ForeColor = Color.Red
            Form2.Item4_lbl.Text = ""
            Form2.Time4_lbl.Text = ""
            PlayAlert()
            ItemName = Item4_txt.Text
            ' The form count checked here covers every open form in the application, not just this
            ' row's.
            If Application.OpenForms.Count < 2 Then
                MT = 1
                frmMSGctrl.Show()
            Else
                frmMSGctrl.Close()
                MT = 1
                frmMSGctrl.Show()
            End If
        Else
            Item4_lbl.Text = MM4 & ":" & SS4
            Form2.Item4_lbl.Text = Item4_txt.Text
            Form2.Time4_lbl.Text = MM4 & ":" & SS4
        End If
    End Sub
    ''' <summary>
    ''' Resets row 4 and calls StopAlert, as in row 1.
    ''' </summary>
    Private Sub Refresh4_btn_Click(sender As Object, e As EventArgs) Handles Refresh4_btn.Click
        Item4_lbl.Text = ""
        Item4_lbl.ForeColor = Color.Black
        Timer4.Enabled = False
        Item4_txt.Text = ""
        Form2.Item4_lbl.Text = ""
        Form2.Time4_lbl.Text = ""
        MM4 = Setminm
        SS4 = "00"
        M4 = Setmin
        S4 = 0
        StopAlert()
    End Sub

    ''' <summary>
    ''' Same Apply flow for row 4; Timer4 is only enabled at the end of a branch that has just
    ''' written the starting time to both forms.
    ''' </summary>
    Private Sub Apply4_btn_Click(sender As Object, e As EventArgs) Handles Apply4_btn.Click
        If Not Item4_lbl.Text = "" Then
            Dim Result As MsgBoxResult = MsgBox("재등록 하시겠습니까?",
                           MsgBoxStyle.YesNo Or MsgBoxStyle.Question,
                           "재등록 여부")
            If Result = MsgBoxResult.Yes Then
                Item4_lbl.Text = ""
                Item4_lbl.ForeColor = Color.Black
                Timer4.Enabled = False
                Form2.Item4_lbl.Text = ""
                Form2.Time4_lbl.Text = ""
                SS4 = "00"
                MM4 = Setminm
                M4 = Setmin
                S4 = 0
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
        If Item4_txt.Text = "" Then Exit Sub
        If M4 = Setmin And S4 = 0 Then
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
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 5 countdown, identical in steps to row 1, using M5, S5 and the row 5 controls.
    ''' </summary>
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        If S5 = 0 Then
            S5 = 59
            M5 -= 1
        Else
            S5 -= 1
        End If
        If S5 < 10 Then
            SS5 = "0" & S5
        Else
            SS5 = CStr(S5)
        End If
        If M5 < 10 Then
            MM5 = "0" & M5
        Else
            MM5 = M5
        End If
        ' Finishing row 5 overwrites ItemName, so whichever row finishes last sets the name shown
        ' with frmMSGctrl.
        If M5 = 0 And S5 = 0 Then
            Item5_lbl.Text = "Done!"
            Timer5.Enabled = False
            Item5_lbl.ForeColor = Color.Red
            Form2.Item5_lbl.Text = ""
            Form2.Time5_lbl.Text = ""
            PlayAlert()
            ItemName = Item5_txt.Text
            If Application.OpenForms.Count < 2 Then
                MT = 1
                frmMSGctrl.Show()
            Else
                frmMSGctrl.Close()
                MT = 1
                frmMSGctrl.Show()
            End If
        Else
            Item5_lbl.Text = MM5 & ":" & SS5
            Form2.Item5_lbl.Text = Item5_txt.Text
            Form2.Time5_lbl.Text = MM5 & ":" & SS5
        End If
    End Sub
    ''' <summary>
    ''' Resets row 5 to Setmin with S5 = 0 and an empty name, then calls StopAlert.
    ''' </summary>
    Private Sub Refresh5_btn_Click(sender As Object, e As EventArgs) Handles Refresh5_btn.Click
        Item5_lbl.Text = ""
        Item5_lbl.ForeColor = Color.Black
        Timer5.Enabled = False
        Item5_txt.Text = ""
        Form2.Item5_lbl.Text = ""
        Form2.Time5_lbl.Text = ""
        MM5 = Setminm
        SS5 = "00"
        M5 = Setmin
        S5 = 0
        StopAlert()
    End Sub
End Class
