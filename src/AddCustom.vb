''' <summary>
''' Sets a target time for one of two custom slots, chosen by CTInput, which must be set before the
''' form loads. On load, it fills the hour, minute and second boxes from that slot's stored
''' settings. On confirm, it adds the entered offsets to the current time and stores the result in
''' CT1 or CT2. It then enables the matching timer and label on Form1 and writes the entries back to
''' settings.
''' </summary>
Public Class AddCustom
    Private Sub AddCustom_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any value other than 1 selects slot 2.
        If CTInput = 1 Then
            CH_txt.Text = My.Settings.CH1
            CM_txt.Text = My.Settings.CM1
            CS_txt.Text = My.Settings.CS1
        Else
            CH_txt.Text = My.Settings.CH2
            CM_txt.Text = My.Settings.CM2
            CS_txt.Text = My.Settings.CS2
        End If
    End Sub

    ''' <summary>
    ''' Closes without changing the target, the timer or the settings.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The error appears only when all three boxes are empty; for example, entering only 5
        ' minutes gives now plus 5 minutes.
        If (CH_txt.Text = "" And CM_txt.Text = "" And CS_txt.Text = "") Then
            MsgBox("시간 정보를 정확히 입력하세요.", MsgBoxStyle.Critical, "Error")
        Else
            If (CH_txt.Text = "") Then
                CH_txt.Text = "0"
            End If
            If (CM_txt.Text = "") Then
                CM_txt.Text = "0"
            End If
            If (CS_txt.Text = "") Then
                CS_txt.Text = "0"
            End If
            ' A non-numeric or too large entry throws; the Catch shows the error and keeps the
            ' dialog open with no timer enabled and nothing saved.
            Try
                If (CTInput = 1) Then
                    ' The offsets are added one after another, so values past a unit's range carry
                    ' over, e.g. 90 minutes adds 1h30m.
                    CT1 = System.DateTime.Now.AddHours(CInt(CH_txt.Text))
                    CT1 = CT1.AddMinutes(CInt(CM_txt.Text))
                    CT1 = CT1.AddSeconds(CInt(CS_txt.Text))
                    Form1.Custom1_tmr.Enabled = True
                    EnabledCT1 = True
                    Form1.Custom1_lbl.Visible = True
                    ' Blank boxes were replaced with "0" above, so the stored settings hold those
                    ' zeros.
                    My.Settings.CH1 = CH_txt.Text
                    My.Settings.CM1 = CM_txt.Text
                    My.Settings.CS1 = CS_txt.Text
                    Me.Close()
                Else
                    CT2 = System.DateTime.Now.AddHours(CInt(CH_txt.Text))
                    CT2 = CT2.AddMinutes(CInt(CM_txt.Text))
                    CT2 = CT2.AddSeconds(CInt(CS_txt.Text))
                    Form1.Custom2_tmr.Enabled = True
                    EnabledCT2 = True
                    Form1.Custom2_lbl.Visible = True
                    My.Settings.CH2 = CH_txt.Text
                    My.Settings.CM2 = CM_txt.Text
                    My.Settings.CS2 = CS_txt.Text
                    Me.Close()
                End If
            Catch ex As Exception
                MsgBox("시간 정보를 정확히 입력하세요.", MsgBoxStyle.Critical, "Error")
            End Try
        End If
        
    End Sub
End Class
