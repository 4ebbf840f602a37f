Public Class Form2
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Adds WS_EX_TRANSPARENT so mouse clicks pass through the overlay to the window
            ' underneath.
            cp.ExStyle = cp.ExStyle Or &H20
            Return cp
        End Get
    End Property


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim ampm As String
        Dim tmp As Integer
        Dim tmpMin As Integer
        Dim tmpSec As Integer
        Dim hourStr As String
        Dim minuteStr As String
        Dim secondStr As String

        Dim tickTime As Date = Now
        tmp = Hour(tickTime)
        If (tmp < 10) Then
            hourStr = "0" & CStr(tmp)
        Else
            hourStr = CStr(tmp)
        End If

        tmpMin = Minute(tickTime)
        If (tmpMin < 10) Then
            minuteStr = "0" & CStr(tmpMin)
        Else
            minuteStr = CStr(tmpMin)
        End If

        tmpSec = Second(tickTime)
        If (tmpSec < 10) Then
            secondStr = "0" & CStr(tmpSec)
        Else
            secondStr = CStr(tmpSec)
        End If

        ' Only a stored value of 1 gives 24-hour display; any other value falls through to AM/PM.
        If My.Settings.Is24H = 1 Then
            NowTimer_lbl.Text = "현재시각 " + hourStr + ":" + minuteStr + ":" + secondStr
        Else
            ' Noon stays "12 PM", and hour 0 shows as "12 AM".
            If (12 = tmp) Then
                hourStr = CStr(tmp)
                ampm = "PM"
            ElseIf (0 = tmp) Then
                hourStr = "12"
                ampm = "AM"
            ElseIf (tmp > 12) Then
                ' Afternoon hours drop by 12, e.g. 13 becomes "01 PM" and 23 becomes "11 PM".
                tmp = CInt(tmp) - 12
                If (tmp < 10) Then
                    hourStr = "0" & CStr(tmp)
                Else
                    hourStr = CStr(tmp)
                End If

                ampm = "PM"
            Else
                If (tmp < 10) Then
                    hourStr = "0" & CStr(tmp)
                Else
                    hourStr = CStr(tmp)
                End If

                ampm = "AM"
            End If

            NowTimer_lbl.Text = "현재시각 " + hourStr + ":" + minuteStr + ":" + secondStr + " " + ampm
        End If
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
