Imports System.Net
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts an 08:30 count in slot 7 and mirrors it to Form2's row for that slot. A filled
    ''' Item7_lbl means the slot is in use, so the user confirms before Timer7 is stopped and the
    ''' count restarted. Answering No falls through to the start check further down.
    ''' </summary>
    Private Sub Horse7_btn_Click(sender As Object, e As EventArgs) Handles Horse7_btn.Click
        If Item7_lbl.Text <> "" Then
            Dim response = MsgBox("재등록 하시겠습니까?", vbQuestion + vbYesNo, "재등록 여부")
            If response = vbYes Then
                Item7_lbl.Text = ""
                Item7_lbl.ForeColor = Color.Black
                Timer7.Enabled = False
                Form2.Item7_lbl.Text = ""
                Form2.Time7_lbl.Text = ""
                ' SS7 holds the seconds text directly. MM7 is first set to 8 and then rebuilt from
                ' M7 below, so the label reads "08:30".
                SS7 = "30"
                MM7 = 8
                M7 = 8
                S7 = 30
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
        ' With no item name, nothing starts, even in a slot whose counters hold their reset
        ' values.
        If Item7_txt.Text = "" Then
            Exit Sub
        End If
        ' Only a slot still at M7 = Setmin and S7 = 0 starts here. A running count leaves this
        ' test false, and the click does nothing.
        If M7 = Setmin And S7 = 0 Then
            SS7 = "30"
            MM7 = 8
            M7 = 8
            S7 = 30
            If M7 < 10 Then
                MM7 = "0" & M7
            Else
                MM7 = M7
            End If
            Item7_lbl.Text = MM7 & ":" & SS7
            Form2.Item7_lbl.Text = Item7_txt.Text
            Form2.Time7_lbl.Text = MM7 & ":" & SS7
            Timer7.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears slot 6 the way Stop6_btn does and also empties Item6_txt. Apply6_btn and Horse6_btn
    ''' then exit early until a new name is typed.
    ''' </summary>
    Private Sub Refresh6_btn_Click(sender As Object, e As EventArgs) Handles Refresh6_btn.Click
        Item6_lbl.Text = ""
        Item6_lbl.ForeColor = Color.Black
        Timer6.Enabled = False
        Item6_txt.Text = ""
        Form2.Item6_lbl.Text = ""
        Form2.Time6_lbl.Text = ""
        ' Restores the values the start buttons test for, so the next start click passes the M6 =
        ' Setmin And S6 = 0 check.
        MM6 = Setminm
        SS6 = "00"
        M6 = Setmin
        S6 = 0
        StopAlert()
    End Sub

    ''' <summary>
    ''' Same as Refresh6_btn, for slot 7.
    ''' </summary>
    Private Sub Refresh7_btn_Click(sender As Object, e As EventArgs) Handles Refresh7_btn.Click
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
        StopAlert()
    End Sub

    ''' <summary>
    ''' Takes one whole minute off a running count while more than 60 seconds remain. For example,
    ''' 02:10 is 130 seconds and becomes 01:10. At 01:00 the total is exactly 60, so the click is
    ''' ignored and the count never drops below zero.
    ''' </summary>
    Private Sub Item6_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Item6_lbl.DoubleClick
        If Timer6.Enabled = True And M6 * 60 + S6 > 60 Then
            M6 = M6 - 1
            If M6 < 10 Then
                MM6 = "0" & M6
            Else
                MM6 = M6
            End If
            Item6_lbl.Text = MM6 & ":" & SS6
            Form2.Time6_lbl.Text = MM6 & ":" & SS6
        End If
    End Sub
    ''' <summary>
    ''' Same as Item6_lbl_DoubleClick, for slot 7.
    ''' </summary>
    Private Sub Item7_lbl_DoubleClick(sender As Object, e As EventArgs) Handles Item7_lbl.DoubleClick
        If Timer7.Enabled = True And M7 * 60 + S7 > 60 Then
            M7 = M7 - 1
            If M7 < 10 Then
                MM7 = "0" & M7
            Else
                MM7 = M7
            End If
            Item7_lbl.Text = MM7 & ":" & SS7
            Form2.Time7_lbl.Text = MM7 & ":" & SS7

        End If
    End Sub
#Region "알리미"
    ''' <summary>
    ''' Each tick takes one second off slot 6 and borrows a minute when the seconds are at 0, so
    ''' 01:00 becomes 00:59. It then rebuilds the zero-padded MM6 and SS6 texts.
    ''' </summary>
    Private Sub Timer6_Tick(sender As Object, e As EventArgs) Handles Timer6.Tick
        If S6 = 0 Then
            S6 = 59
            M6 = M6 - 1
        Else
            S6 = S6 - 1
        End If
        If S6 < 10 Then
            SS6 = "0" & S6
        Else
            SS6 = S6
        End If
        If M6 < 10 Then
            MM6 = "0" & M6
        Else
            MM6 = M6
        End If

        ' This is tested after the decrement, so the tick that reaches 00:00 shows a red "Done!"
        ' instead of the time and stops Timer6. The red stays until a Stop, a Refresh or a
        ' re-register sets ForeColor back to black.
        If M6 = 0 And S6 = 0 Then
            Item6_lbl.Text = "Done!"
            Timer6.Enabled = False
            Item6_lbl.ForeColor = Color.Red
            Form2.Item6_lbl.Text = ""
            Form2.Time6_lbl.Text = ""
            ' PlayAlert runs first. ItemName and MT are assigned afterwards, but before
            ' frmMSGctrl.Show is called.
            PlayAlert()
            ItemName = Item6_txt.Text
            ' Both branches set MT to 1 and show frmMSGctrl. Only the first closes the default
            ' instance beforehand.
            If Application.OpenForms.Count >= 2 Then
                frmMSGctrl.Close()
                MT = 1
                frmMSGctrl.Show()
            Else

                MT = 1
                frmMSGctrl.Show()
            End If

        Else
            Item6_lbl.Text = MM6 & ":" & SS6
            Form2.Item6_lbl.Text = Item6_txt.Text
            Form2.Time6_lbl.Text = MM6 & ":" & SS6

        End If

    End Sub
    ''' <summary>
    ''' Same countdown and finish as Timer6_Tick, for slot 7 and Timer7.
    ''' </summary>
    Private Sub Timer7_Tick(sender As Object, e As EventArgs) Handles Timer7.Tick
        If S7 = 0 Then
            S7 = 59
            M7 = M7 - 1
        Else
            S7 = S7 - 1
        End If
        If S7 < 10 Then
            SS7 = "0" & S7
        Else
            SS7 = S7
        End If
        If M7 < 10 Then
            MM7 = "0" & M7
        Else
            MM7 = M7
        End If

        If M7 = 0 And S7 = 0 Then
            Item7_lbl.Text = "Done!"
            Timer7.Enabled = False
            Item7_lbl.ForeColor = Color.Red
            Form2.Item7_lbl.Text = ""
            Form2.Time7_lbl.Text = ""
            PlayAlert()
            ItemName = Item7_txt.Text
            If Application.OpenForms.Count >= 2 Then
                frmMSGctrl.Close()
                MT = 1
                frmMSGctrl.Show()
            Else
                MT = 1
                frmMSGctrl.Show()
            End If


        Else
            Item7_lbl.Text = MM7 & ":" & SS7
            Form2.Item7_lbl.Text = Item7_txt.Text
            Form2.Time7_lbl.Text = MM7 & ":" & SS7
        End If
    End Sub

    ''' <summary>
    ''' Fetches the code string with WebClient.DownloadString on the UI thread, so the window waits
    ''' for the reply before the InputBox appears. The typed entry is then compared with the
    ''' downloaded text.
    ''' </summary>
    Private Sub Label2_DoubleClick(sender As Object, e As EventArgs) Handles Label2.DoubleClick
        Dim wc = New System.Net.WebClient()
        Dim myKey As String = wc.DownloadString("http://auth.example/Authorization.php")
        Dim fuzzy As String
        fuzzy = InputBox("길드 전용 인증 코드를 입력하세요", "길드 인증", "", -1, -1)
        If myKey = fuzzy Then
            MsgBox("인증 성공" & vbCrLf & "길드 전용 디스코드 채널로 연결됩니다.", vbInformation Or vbOKOnly, "인증 성공")
            ' Shell passes the quoted address to explorer, which opens it with the system's
            ' default handler. vbMinimizedFocus sets the window style of the launched process.
            Shell("explorer " & """" & "https://discord.gg/exampleinvite" & """", vbMinimizedFocus)
        Else
            MsgBox("인증 코드가 올바르지 않습니다." & vbCrLf & "길드 대장에게 문의하세요.", vbCritical + vbOKOnly, "인증 실패")
        End If
    End Sub

#End Region
#Region "알림 정지"
    ''' <summary>
    ''' Stops slot 1 and resets its counters to Setmin:00, so the start buttons accept the slot
    ''' again. Unlike Refresh, this keeps the typed item name. StopAlert is called last, after the
    ''' slot is cleared.
    ''' </summary>
    Private Sub Stop1_btn_Click(sender As Object, e As EventArgs) Handles Stop1_btn.Click
        Item1_lbl.Text = ""
        Item1_lbl.ForeColor = Color.Black
        Timer1.Enabled = False
        Form2.Item1_lbl.Text = ""
        Form2.Time1_lbl.Text = ""
        SS1 = "00"
        MM1 = Setminm
        M1 = Setmin
        S1 = 0
        StopAlert()
    End Sub

    ''' <summary>
    ''' Stop2 through Stop7 repeat Stop1_btn step for step, each on its own slot's label, Form2 row,
    ''' timer and counters.
    ''' </summary>
    Private Sub Stop2_btn_Click(sender As Object, e As EventArgs) Handles Stop2_btn.Click
        Item2_lbl.Text = ""
        Item2_lbl.ForeColor = Color.Black
        Timer2.Enabled = False
        Form2.Item2_lbl.Text = ""
        Form2.Time2_lbl.Text = ""
        SS2 = "00"
        MM2 = Setminm
        M2 = Setmin
        S2 = 0
        StopAlert()
    End Sub

    Private Sub Stop3_btn_Click(sender As Object, e As EventArgs) Handles Stop3_btn.Click
        Item3_lbl.Text = ""
        Item3_lbl.ForeColor = Color.Black
        Timer3.Enabled = False
        Form2.Item3_lbl.Text = ""
        Form2.Time3_lbl.Text = ""
        SS3 = "00"
        MM3 = Setminm
        M3 = Setmin
        S3 = 0
        StopAlert()
    End Sub

    Private Sub Stop4_btn_Click(sender As Object, e As EventArgs) Handles Stop4_btn.Click
        Item4_lbl.Text = ""
        Item4_lbl.ForeColor = Color.Black
        Timer4.Enabled = False
        Form2.Item4_lbl.Text = ""
        Form2.Time4_lbl.Text = ""
        SS4 = "00"
        MM4 = Setminm
        M4 = Setmin
        S4 = 0
        StopAlert()
    End Sub


    Private Sub Stop5_btn_Click(sender As Object, e As EventArgs) Handles Stop5_btn.Click
        Item5_lbl.Text = ""
        Item5_lbl.ForeColor = Color.Black
        Timer5.Enabled = False
        Form2.Item5_lbl.Text = ""
        Form2.Time5_lbl.Text = ""
        SS5 = "00"
        MM5 = Setminm
        M5 = Setmin
        S5 = 0
        StopAlert()
    End Sub


    Private Sub Stop6_btn_Click(sender As Object, e As EventArgs) Handles Stop6_btn.Click
        Item6_lbl.Text = ""
        Item6_lbl.ForeColor = Color.Black
        Timer6.Enabled = False
        Form2.Item6_lbl.Text = ""
        Form2.Time6_lbl.Text = ""
        SS6 = "00"
        MM6 = Setminm
        M6 = Setmin
        S6 = 0
        StopAlert()
    End Sub

    Private Sub Stop7_btn_Click(sender As Object, e As EventArgs) Handles Stop7_btn.Click
        Item7_lbl.Text = ""
        Item7_lbl.ForeColor = Color.Black
        Timer7.Enabled = False
        Form2.Item7_lbl.Text = ""
        Form2.Time7_lbl.Text = ""
        SS7 = "00"
        MM7 = Setminm
        M7 = Setmin
        S7 = 0
        StopAlert()
    End Sub
    ''' <summary>
    ''' Keeps MrPha_tmr running only while the box is checked and stores the choice as 1 or 0 in
    ''' OnMrPha.
    ''' </summary>
    Private Sub MrPha_chk_CheckedChanged(sender As Object, e As EventArgs) Handles MrPha_chk.CheckedChanged
        If MrPha_chk.Checked = False Then
            My.Settings.OnMrPha = 0
            MrPha_tmr.Enabled = False
        Else
            MrPha_tmr.Enabled = True
            My.Settings.OnMrPha = 1
        End If

    End Sub

    ' The minute of MrPha_tmr's last tick.
    Private MrPhaMinute As Integer = Minute(Now)

    Private Sub MrPha_tmr_Tick(sender As Object, e As EventArgs) Handles MrPha_tmr.Tick
        ' Fires once, on the first tick of minute 40, so a late tick that skips second 0 still fires.
        Dim tickTime As Date = Now
        ' Hour Mod 4 = 0 matches the local hours 0, 4, 8, 12, 16 and 20, so alerts come at 00:40,
        ' 04:40 and so on up to 20:40. MrPhaMinute starts at the minute the form is created, so a
        ' form created during minute 40 gets no alert for that minute.
        If Hour(tickTime) Mod 4 = 0 And Minute(tickTime) = 40 And MrPhaMinute <> 40 Then
            MT = 7
            PlayAlert()
            If Application.OpenForms.Count >= 2 Then
                frmMSGctrl.Close()
                frmMSGctrl.Show()
            Else
                frmMSGctrl.Show()
            End If
        End If
        ' Updated on every tick, whether or not it matched. The test therefore always sees the
        ' previous tick's minute, and the alert fires again only after minute 40 has been left and
        ' entered again.
        MrPhaMinute = Minute(tickTime)
    End Sub
    ''' <summary>
    ''' With EnabledCT1 off, the click records 1 in CTInput and shows AddCustom. With it on, the
    ''' click cancels by hiding Custom1_lbl and stopping Custom1_tmr. This handler only ever sets
    ''' EnabledCT1 to False.
    ''' </summary>
    Private Sub Custom1_btn_Click(sender As Object, e As EventArgs) Handles Custom1_btn.Click
        If EnabledCT1 = False Then
            CTInput = 1
            AddCustom.Show()
        Else
            Custom1_lbl.Visible = False
            EnabledCT1 = False
            Custom1_tmr.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same as Custom1_btn, with 2 in CTInput and slot 2's label and timer.
    ''' </summary>
    Private Sub Custom2_btn_Click(sender As Object, e As EventArgs) Handles Custom2_btn.Click
        If EnabledCT2 = False Then
            CTInput = 2
            AddCustom.Show()
        Else
            Custom2_lbl.Visible = False
            EnabledCT2 = False
            Custom2_tmr.Enabled = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' WinForms raises Click before DoubleClick. A double-click on Label2 therefore opens this page
    ''' first and then runs the code prompt in Label2_DoubleClick.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Shell("explorer " & """" & "http://twitch.tv/examplestreamer" & """", vbMinimizedFocus)
    End Sub

    ''' <summary>
    ''' Polls until the current time reaches CT1, then alerts once. MT = 8 is set before PlayAlert.
    ''' The timer, label and EnabledCT1 are cleared afterwards, so the next Custom1_btn click starts
    ''' a new entry rather than cancelling. Both branches end in the same state; only the first
    ''' closes frmMSGctrl before showing it.
    ''' </summary>
    Private Sub Custom1_tmr_Tick(sender As Object, e As EventArgs) Handles Custom1_tmr.Tick
        If Date.Now >= CT1 Then
            MT = 8
            PlayAlert()
            If Application.OpenForms.Count >= 2 Then
                frmMSGctrl.Close()
                frmMSGctrl.Show()
                Custom1_tmr.Enabled = False
                Custom1_lbl.Visible = False
                EnabledCT1 = False
                Custom1_tmr.Enabled = False
            Else
                frmMSGctrl.Show()
                Custom1_tmr.Enabled = False
                Custom1_lbl.Visible = False
                EnabledCT1 = False
                Custom1_tmr.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as Custom1_tmr_Tick, checked against CT2 for slot 2.
    ''' </summary>
    Private Sub Custom2_tmr_Tick(sender As Object, e As EventArgs) Handles Custom2_tmr.Tick
        If Date.Now >= CT2 Then
            MT = 8
            PlayAlert()
            If Application.OpenForms.Count >= 2 Then
                frmMSGctrl.Close()
                frmMSGctrl.Show()
                Custom2_tmr.Enabled = False
                Custom2_lbl.Visible = False
                EnabledCT2 = False
                Custom2_tmr.Enabled = False
            Else
                frmMSGctrl.Show()
                Custom2_tmr.Enabled = False
                Custom2_lbl.Visible = False
                EnabledCT2 = False
                Custom2_tmr.Enabled = False
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the default BossTimer instance, whose Load handler sets its checkbox and transparency
    ''' box from the saved BOverlay and OPValue.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        BossTimer.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

    End Sub


    ''' <summary>
    ''' Treats the channel as live when the reply text contains "created_at" anywhere, without
    ''' parsing the JSON. If the keyword is missing, OnAir_Pic and OnAir_btn are hidden; if it is
    ''' present, both are shown.
    ''' </summary>
    Private Async Sub CheckLive_Tick(sender As Object, e As EventArgs) Handles CheckLive.Tick
        Dim stResponse As String
        ' New WebClient를 생성
        ' The window goes on while the answer is awaited; with no answer the marks stay as they are.
        Try
            With New WebClient
                stResponse = Await .DownloadStringTaskAsync("https://api.twitch.tv/kraken/streams?client_id=YOUR_CLIENT_ID&channel=examplestreamer")
            End With
        Catch ex As WebException
            Return
        End Try
        Dim keyword As String = "created_at"
        ' 특정 문자열의 위치를 반환
        Dim iPos As Integer = stResponse.IndexOf(keyword)
        If iPos = -1 Then
            OnAir_Pic.Visible = False
            OnAir_btn.Visible = False
        Else
            OnAir_Pic.Visible = True
            OnAir_btn.Visible = True
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click

    End Sub

    ''' <summary>
    ''' Same as Label2_Click, opening the stream page.
    ''' </summary>
    Private Sub OnAir_btn_Click(sender As Object, e As EventArgs) Handles OnAir_btn.Click
        Shell("explorer " & """" & "http://twitch.tv/examplestreamer" & """", vbMinimizedFocus)
    End Sub

    'Form은(는) Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only when disposing is True. The Finally block makes
        ' MyBase.Dispose run even if that call throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
