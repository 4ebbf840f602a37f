Public Class Form4
    Private Declare Function GetAsyncKeyState Lib "User32" (ByVal vkey As Integer) As Integer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Polled every 250 ms; the high bit (down now) counts, so Enter is caught even when this
        ' window lacks focus, and a press from before this window opened is not.
        Dim key_ent As Boolean = ((GetAsyncKeyState(Keys.Enter) And &H8000) <> 0)
        If key_ent = True Then
            Dim x As Integer
            Dim y As Integer
            x = Me.Left + 7
            y = Me.Top + 33
            Form2.Left = x
            Form2.Top = y

            My.Settings.OLeft = x
            My.Settings.OTop = y
            Me.Close()
            MsgBox("오버레이 타이머 위치가 변경되었습니다.", vbOKOnly + vbInformation, "위치 변경 완료")
        End If
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Zero selects the 12-hour sample; any other value shows 24-hour.
        If My.Settings.Is24H = 0.0 Then
            NowTimer_lbl.Text = "현재시각 12:34:56 PM"
        Else
            NowTimer_lbl.Text = "현재시각 12:34:56"
        End If

    End Sub
End Class
