''' <summary>
''' Shows the current time in a label on a window whose mouse clicks fall through to whatever lies
''' beneath it. On each Timer1 tick the handler reads the clock once, pads hour, minute and second
''' to two digits, then builds either 24-hour or 12-hour AM/PM text based on My.Settings.Is24H. It
''' writes that text, after a fixed prefix, to NowTimer_lbl, so the label changes only when the
''' timer ticks.
''' </summary>
Public Class Form2
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Starting from the base parameters and OR-ing in the flag keeps every style the base
            ' form already sets.
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Adds WS_EX_TRANSPARENT so mouse clicks pass through the overlay to the window
            ' underneath.
            cp.ExStyle = cp.ExStyle Or &H20
            Return cp
        End Get
    End Property


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim ampm As String
        Dim hourNum As Integer
        Dim minuteNum As Integer
        Dim secondNum As Integer
        Dim hourStr As String
        Dim minuteStr As String
        Dim secondStr As String

        ' Now is read once so all three fields come from the same instant; separate calls could
        ' mix two readings, e.g. hour 9 at 09:59:59.999 and minute 0 a moment later, giving 09:00.
        Dim tickTime As Date = Now
        hourNum = Hour(tickTime)
        ' Single-digit values get a leading zero, e.g. 7 becomes "07", so every field is two
        ' characters wide.
        If (hourNum < 10) Then
            hourStr = "0" & CStr(hourNum)
        Else
            hourStr = CStr(hourNum)
        End If

        minuteNum = Minute(tickTime)
        If (minuteNum < 10) Then
            minuteStr = "0" & CStr(minuteNum)
        Else
            minuteStr = CStr(minuteNum)
        End If

        secondNum = Second(tickTime)
        If (secondNum < 10) Then
            secondStr = "0" & CStr(secondNum)
        Else
            secondStr = CStr(secondNum)
        End If

        ' Only a stored value of 1 gives 24-hour display; any other value falls through to AM/PM.
        If My.Settings.Is24H = 1 Then
            NowTimer_lbl.Text = "현재시각 " + hourStr + ":" + minuteStr + ":" + secondStr
        Else
            ' Noon stays "12 PM", and hour 0 shows as "12 AM".
            If (12 = hourNum) Then
                ' CStr(12) already has two digits, so this branch needs no padding.
                hourStr = CStr(hourNum)
                ampm = "PM"
            ElseIf (0 = hourNum) Then
                hourStr = "12"
                ampm = "AM"
            ElseIf (hourNum > 12) Then
                ' Afternoon hours drop by 12, e.g. 13 becomes "01 PM" and 23 becomes "11 PM".
                hourNum = hourNum - 12
                If (hourNum < 10) Then
                    hourStr = "0" & CStr(hourNum)
                Else
                    hourStr = CStr(hourNum)
                End If

                ampm = "PM"
            Else
                ' Hours 1 to 11 keep their value and take the AM suffix, e.g. 9 shows as "09 AM".
                If (hourNum < 10) Then
                    hourStr = "0" & CStr(hourNum)
                Else
                    hourStr = CStr(hourNum)
                End If

                ampm = "AM"
            End If

            NowTimer_lbl.Text = "현재시각 " + hourStr + ":" + minuteStr + ":" + secondStr + " " + ampm
        End If
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
