' Runs the per-row countdowns on the main form, keeping its own labels and the matching labels on
' Form2 in step. Each row has a numeric pair (M, S), display strings (MM, SS), a timer, a name
' text box and a time label. Form1_Load reads the defaults, including Setmin and Setminm. The
' start buttons set a row's values and enable its timer. AllDel_btn clears every row back to the
' default, and double-clicking a time label takes a minute off. A row's label holding text is what
' marks it as active: the re-register prompt and the Form3 button both test for it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A non-empty Item5_lbl means row 5 has already been started. The user is asked whether to
    ''' register it again: Yes restarts it from Setmin:00, and No falls through to the normal start
    ''' check below.
    ''' </summary>
    Private Sub Apply5_btn_Click(sender As Object, e As EventArgs) Handles Apply5_btn.Click
        If Item5_lbl.Text <> "" Then
            Dim msgi = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "재등록 여부")
            If msgi = vbYes Then
                Item5_lbl.Text = ""
                Item5_lbl.ForeColor = Color.Black
                Timer5.Enabled = False
                Form2.Item5_lbl.Text = ""
                Form2.Time5_lbl.Text = ""
                ' The value put into MM5 here is replaced by the zero-padding step below, so
                ' Setmin alone sets the displayed minutes.
                SS5 = "00"
                MM5 = Setminm
                M5 = Setmin
                S5 = 0
                ' Minutes are padded to two digits for the display. For example, Setmin 7 gives
                ' "07:00" and Setmin 14 gives "14:00".
                If M5 < 10 Then
                    MM5 = "0" & M5
                Else
                    MM5 = M5
                End If
                Item5_lbl.Text = MM5 & ":" & SS5
                Form2.Item5_lbl.Text = Item5_txt.Text
                Form2.Time5_lbl.Text = MM5 & ":" & SS5
                Timer5.Enabled = True
                ' Returning here stops the start check below from running a second time on the
                ' values just set.
                Return
            End If
        End If
        ' A row with no name is never started, and neither label gets text.
        If Item5_txt.Text = "" Then
            Return
        End If
        ' The row starts only while M5 and S5 still hold their reset value (Setmin and 0). A No
        ' answer on a row that has already counted down therefore leaves it as it is. SS5 is not
        ' set on this path, so it relies on the "00" left by an earlier reset.
        If M5 = Setmin And S5 = 0 Then
            If M5 < 10 Then
                MM5 = "0" & M5
            Else
                MM5 = M5
            End If
            Item5_lbl.Text = MM5 & ":" & SS5
            Form2.Item5_lbl.Text = Item5_txt.Text
            Form2.Time5_lbl.Text = MM5 & ":" & SS5
            Timer5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns all seven rows to their unstarted state. Each timer is stopped, each label and name
    ''' box is cleared, and Form2 is blanked. M, S, MM and SS get the defaults, so the next start
    ''' passes the M = Setmin And S = 0 check.
    ''' </summary>
    Private Sub AllDel_btn_Click(sender As Object, e As EventArgs) Handles AllDel_btn.Click
        Item1_lbl.Text = ""
        Item1_lbl.ForeColor = Color.Black
        Timer1.Enabled = False
        Item1_txt.Text = ""
        Form2.Item1_lbl.Text = ""
        Form2.Time1_lbl.Text = ""
        ' MM1 to MM7 are left unpadded here (for example 7, not "07"). This is harmless because
        ' every start path pads the minutes again before showing them.
        MM1 = Setminm
        SS1 = "00"
        M1 = Setmin
        S1 = 0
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
        Item6_lbl.Text = ""
        Item6_lbl.ForeColor = Color.Black
        Timer6.Enabled = False
        Item6_txt.Text = ""
        Form2.Item6_lbl.Text = ""
        Form2.Time6_lbl.Text = ""
        MM6 = Setminm
        SS6 = "00"
        M6 = Setmin
        S6 = 0
        Item7_lbl.Text = ""
        Item7_lbl.ForeColor = Color.Black
        Timer7.Enabled = False
        Item7_txt.Text = ""
        Form2.Item7_lbl.Text = ""
        Form2.Time7_lbl.Text = ""
        MM7 = Setminm
        SS7 = "00"
        M7 = Setmin
        S7 = 0
        ' StopAlert is called only after every row timer has been disabled.
        StopAlert()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any statement that raises an error is skipped, and loading carries on with the next
        ' line. A failing setting or form call therefore leaves the rest of the state to load.
        On Error Resume Next
        CT = True
        adv = False
        sr = False
        MyWidth = My.Computer.Screen.Bounds.Width
        MyHeight = My.Computer.Screen.Bounds.Height

        ' A saved DefaultTime of 0 counts as unset, and both Setmin and Setminm then fall back to
        ' 14 minutes.
        If My.Settings.DefaultTime <> 0 Then
            Setmin = My.Settings.DefaultTime
            Setminm = My.Settings.DefaultTime
        Else
            Setmin = 14
            Setminm = 14
        End If

        Item1_txt.Text = My.Settings.Item1
        Item2_txt.Text = My.Settings.Item2
        Item3_txt.Text = My.Settings.Item3
        Item4_txt.Text = My.Settings.Item4
        Item5_txt.Text = My.Settings.Item5
        Item6_txt.Text = My.Settings.Item6
        Item7_txt.Text = My.Settings.Item7

        ' The on/off settings are stored as integers: 1 means on, and any other value means off.
        If My.Settings.OnLoyalTrade = 1 Then
            LoyalTrade.Enabled = True
            LoyalTrade_chk.Checked = True
        Else
            LoyalTrade.Enabled = False
            LoyalTrade_chk.Checked = False
        End If
        If My.Settings.OnMrPha = 1 Then
            MrPha_tmr.Enabled = True
            MrPha_chk.Checked = True
        Else
            MrPha_tmr.Enabled = False
            MrPha_chk.Checked = False
        End If

        If My.Settings.Overlay = 1 Then
            Overlay_chk.CheckState = CheckState.Checked
            Form2.Show()
        Else
            Overlay_chk.CheckState = CheckState.Unchecked
        End If

        If My.Settings.BOverlay = 1 Then
            ' The boss overlay is placed at its saved BLeft/BTop after it is shown.
            BossTimer.Enabled_chk.CheckState = CheckState.Checked
            BossTimerOverLay.Show()
            BossTimerOverLay.Left = My.Settings.BLeft
            BossTimerOverLay.Top = My.Settings.BTop
        Else
            BossTimer.Enabled_chk.CheckState = CheckState.Unchecked
        End If

        If My.Settings.Is24H = 1 Then
            Is24h_chk.Checked = True
        Else
            Is24h_chk.Checked = False
        End If

        ' Saved coordinates of (0, 0) count as "no position saved", and the overlay goes to (1340,
        ' 60). This runs after the overlay check box is set, so it also overrides the position
        ' Overlay_chk_CheckedChanged gives when it shows Form2.
        If My.Settings.OLeft = 0 And My.Settings.OTop = 0 Then
            Form2.Location = New Point(1340, 60)
        Else
            Form2.Location = New Point(My.Settings.OLeft, My.Settings.OTop)
        End If

        ' Readvalue runs last, once the default time, row names and overlays are in place.
        Readvalue()
    End Sub

    Private Sub Item1_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Item1_lbl.DoubleClick
        ' Each double-click takes one minute off a running countdown and keeps the seconds, e.g.
        ' 05:20 becomes 04:20. With a minute or less left it does nothing, so the count still ends
        ' at 00:00.
        If Timer1.Enabled = True And M1 * 60 + S1 > 60 Then
            M1 = M1 - 1
            If M1 < 10 Then
                MM1 = "0" & M1
            Else
                MM1 = M1
            End If
            Item1_lbl.Text = MM1 & ":" & SS1
            Form2.Time1_lbl.Text = MM1 & ":" & SS1
        End If
    End Sub

    Private Sub Item2_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Item2_lbl.DoubleClick
        ' This follows the same one-minute rule as row 1. It takes more than 60 seconds left, so
        ' 01:00 stays unchanged while 01:01 becomes 00:01. A stopped row is never changed.
        If Timer2.Enabled = True And M2 * 60 + S2 > 60 Then
            M2 = M2 - 1
            If M2 < 10 Then
                MM2 = "0" & M2
            Else
                MM2 = M2
            End If
            Item2_lbl.Text = MM2 & ":" & SS2
            Form2.Time2_lbl.Text = MM2 & ":" & SS2
        End If
    End Sub

    Private Sub Item3_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Item3_lbl.DoubleClick
        If Timer3.Enabled = True And M3 * 60 + S3 > 60 Then
            M3 = M3 - 1
            If M3 < 10 Then
                MM3 = "0" & M3
            Else
                MM3 = M3
            End If
            Item3_lbl.Text = MM3 & ":" & SS3
            Form2.Time3_lbl.Text = MM3 & ":" & SS3
        End If
    End Sub

    Private Sub Item4_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Item4_lbl.DoubleClick
        If Timer4.Enabled = True And M4 * 60 + S4 > 60 Then
            M4 = M4 - 1
            If M4 < 10 Then
                MM4 = "0" & M4
            Else
                MM4 = M4
            End If
            Item4_lbl.Text = MM4 & ":" & SS4
            Form2.Time4_lbl.Text = MM4 & ":" & SS4
        End If
    End Sub

    Private Sub Item5_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Item5_lbl.DoubleClick
        If Timer5.Enabled = True And M5 * 60 + S5 > 60 Then
            M5 = M5 - 1
            If M5 < 10 Then
                MM5 = "0" & M5
            Else
                MM5 = M5
            End If
            Item5_lbl.Text = MM5 & ":" & SS5
            Form2.Time5_lbl.Text = MM5 & ":" & SS5
        End If
    End Sub


    ''' <summary>
    ''' The check box both shows or closes the overlay and saves the choice as 1 or 0, which
    ''' Form1_Load reads on the next start.
    ''' </summary>
    Private Sub Overlay_chk_CheckedChanged(sender As Object, e As EventArgs) Handles Overlay_chk.CheckedChanged
        If Overlay_chk.CheckState = CheckState.Unchecked Then
            Form2.Close()
            My.Settings.Overlay = 0
        Else
            Form2.Show()
            ' Turning the overlay on always places it 580 pixels left of the screen's right edge,
            ' 60 pixels down, whatever position was saved.
            Form2.Location = New Point(My.Computer.Screen.Bounds.Width - 580, 60)
            Form2.ShowInTaskbar = False
            My.Settings.Overlay = 1
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form3 opens only when all seven row labels and Quicktime_lbl are empty, meaning no
        ' countdown is showing. In Visual Basic, an empty Text compares equal to Nothing here.
        ' Otherwise an error box is shown.
        If Item1_lbl.Text = Nothing And Item2_lbl.Text = Nothing And Item3_lbl.Text = Nothing And Item4_lbl.Text = Nothing And Item5_lbl.Text = Nothing And Item6_lbl.Text = Nothing And Item7_lbl.Text = Nothing And Quicktime_lbl.Text = Nothing Then
            Form3.Show()
        Else
            MsgBox("타이머가 활성화 되어 있지 않아야 합니다.", MsgBoxStyle.Critical, "오류")
        End If
    End Sub

    ''' <summary>
    ''' Works like Apply5_btn_Click, but starts the row from a fixed 08:30 instead of Setmin:00.
    ''' </summary>
    Private Sub Horse1_btn_Click(sender As Object, e As EventArgs) Handles Horse1_btn.Click
        If Item1_lbl.Text <> "" Then
            Dim msgi = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "재등록 여부")
            If msgi = vbYes Then
                Item1_lbl.Text = ""
                Item1_lbl.ForeColor = Color.Black
                Timer1.Enabled = False
                Form2.Item1_lbl.Text = ""
                Form2.Time1_lbl.Text = ""
                SS1 = "30"
                ' MM1 gets the number 8 first, and the padding below turns it into "08", giving
                ' "08:30".
                MM1 = 8
                M1 = 8
                S1 = 30
                If M1 < 10 Then
                    MM1 = "0" & M1
                Else
                    MM1 = M1
                End If
                Item1_lbl.Text = MM1 & ":" & SS1
                Form2.Item1_lbl.Text = Item1_txt.Text
                Form2.Time1_lbl.Text = MM1 & ":" & SS1
                Timer1.Enabled = True
                Return
            End If
        End If
        If Item1_txt.Text = "" Then
            Return
        End If
        ' The start check still compares against Setmin and 0, not 8:30. A first start therefore
        ' needs row 1 in its reset state, and a running 08:30 row is not restarted by a No answer.
        If M1 = Setmin And S1 = 0 Then
            SS1 = "30"
            MM1 = 8
            M1 = 8
            S1 = 30
            If M1 < 10 Then
                MM1 = "0" & M1
            Else
                MM1 = M1
            End If
            Item1_lbl.Text = MM1 & ":" & SS1
            Form2.Item1_lbl.Text = Item1_txt.Text
            Form2.Time1_lbl.Text = MM1 & ":" & SS1
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same as Horse1_btn_Click for row 2, with a fixed 08:30 start.
    ''' </summary>
    Private Sub Horse2_btn_Click(sender As Object, e As EventArgs) Handles Horse2_btn.Click
        If Item2_lbl.Text <> "" Then
            Dim msgi = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "재등록 여부")
            If msgi = vbYes Then
                Item2_lbl.Text = ""
                Item2_lbl.ForeColor = Color.Black
                Timer2.Enabled = False
                Form2.Item2_lbl.Text = ""
                Form2.Time2_lbl.Text = ""
                SS2 = "30"
                MM2 = 8
                M2 = 8
                S2 = 30
                If M2 < 10 Then
                    MM2 = "0" & M2
                Else
                    MM2 = M2
                End If
                Item2_lbl.Text = MM2 & ":" & SS2
                Form2.Item2_lbl.Text = Item2_txt.Text
                Form2.Time2_lbl.Text = MM2 & ":" & SS2
                Timer2.Enabled = True
                Return
            End If
        End If
        If Item2_txt.Text = "" Then
            Return
        End If
        If M2 = Setmin And S2 = 0 Then
            SS2 = "30"
            MM2 = 8
            M2 = 8
            S2 = 30
            If M2 < 10 Then
                MM2 = "0" & M2
            Else
                MM2 = M2
            End If
            Item2_lbl.Text = MM2 & ":" & SS2
            Form2.Item2_lbl.Text = Item2_txt.Text
            Form2.Time2_lbl.Text = MM2 & ":" & SS2
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same as Horse1_btn_Click for row 3, with a fixed 08:30 start.
    ''' </summary>
    Private Sub Horse3_btn_Click(sender As Object, e As EventArgs) Handles Horse3_btn.Click
        If Item3_lbl.Text <> "" Then
            Dim msgi = MsgBox("재등록 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "재등록 여부")
            If msgi = vbYes Then
                Item3_lbl.Text = ""
                Item3_lbl.ForeColor = Color.Black
                Timer3.Enabled = False
                Form2.Item3_lbl.Text = ""
                Form2.Time3_lbl.Text = ""
                SS3 = "30"
                MM3 = 8
                M3 = 8
                S3 = 30
                If M3 < 10 Then
                    MM3 = "0" & M3
                Else
                    MM3 = M3
                End If
                Item3_lbl.Text = MM3 & ":" & SS3
                Form2.Item3_lbl.Text = Item3_txt.Text
                Form2.Time3_lbl.Text = MM3 & ":" & SS3
                Timer3.Enabled = True
                Return
            End If
        End If
        If Item3_txt.Text = "" Then
            Return
        End If
        If M3 = Setmin And S3 = 0 Then
            SS3 = "30"
            MM3 = 8
            M3 = 8
            S3 = 30
            If M3 < 10 Then
                MM3 = "0" & M3
            Else
                MM3 = M3
            End If
            Item3_lbl.Text = MM3 & ":" & SS3
            Form2.Item3_lbl.Text = Item3_txt.Text
            Form2.Time3_lbl.Text = MM3 & ":" & SS3
            Timer3.Enabled = True
        End If
    End Sub

End Class
