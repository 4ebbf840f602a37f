Public Class BossTimerOverLaySetting
    Private Declare Function GetAsyncKeyState Lib "User32" (ByVal vkey As Integer) As Integer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' GetAsyncKeyState reads the key state system-wide, so holding Enter in any window during
        ' a 250 ms poll applies and saves the position. Only the high bit (down now) counts: the
        ' low bit also tells of a press before this window opened.
        Dim bEnter As Boolean = (GetAsyncKeyState(Keys.Enter) And &H8000) <> 0
        Dim ssLeft As Integer
        Dim ssTop As Integer

        If bEnter Then
            ssLeft = Me.Left + 8
            ssTop = Me.Top + 31
            BossTimerOverLay.Left = ssLeft
            BossTimerOverLay.Top = ssTop
            My.Settings.BLeft = ssLeft
            My.Settings.BTop = ssTop

            Me.Close()
            MsgBox("오버레이 타이머 위치가 변경되었습니다.", MsgBoxStyle.Information, "위치 변경 완료")
        End If
    End Sub

    Private Sub BossTimerOverLaySetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
