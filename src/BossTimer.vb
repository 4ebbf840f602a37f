Public Class BossTimer
    Private Sub BossTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Enabled_chk.Checked = (My.Settings.BOverlay = 1)
        OP_num.Value = My.Settings.OPValue
    End Sub

    ''' <summary>
    ''' Shows or closes the boss overlay and stores 1 or 0 in BOverlay, as Overlay_chk does for
    ''' Form2. The overlay stands where BossTimerOverLaySetting last put it.
    ''' </summary>
    Private Sub Enabled_chk_CheckedChanged(sender As Object, e As EventArgs) Handles Enabled_chk.CheckedChanged
        If Enabled_chk.CheckState = CheckState.Unchecked Then
            BossTimerOverLay.Close()
            My.Settings.BOverlay = 0
        Else
            BossTimerOverLay.Show()
            BossTimerOverLay.Left = My.Settings.BLeft
            BossTimerOverLay.Top = My.Settings.BTop
            My.Settings.BOverlay = 1
        End If
    End Sub

    ''' <summary>
    ''' Transparency in percent, read by BossTimerOverLay when it is shown.
    ''' </summary>
    Private Sub OP_num_ValueChanged(sender As Object, e As EventArgs) Handles OP_num.ValueChanged
        My.Settings.OPValue = OP_num.Value
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        BossTimerOverLaySetting.Show()
    End Sub
End Class
