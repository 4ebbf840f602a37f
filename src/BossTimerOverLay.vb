' Shows a picture for the current weekday in a form and raises alerts at fixed local times by
' handing name text to the form frmMSGctrl. On load the designer image is redrawn into a fresh
' bitmap through an identity color matrix, the form's opacity is set from the saved OPValue
' setting, and the weekday picture is assigned. CountTimer then reassigns that picture on every
' tick and disposes the one it replaces. Timer1 turns the clock into an HHmm00 key, skips the
' minute already handled through CheckedTime, and matches the key and the weekday against a fixed
' schedule. A match plays the alert, closes frmMSGctrl, sets MT and BName, and shows frmMSGctrl
' again.
Imports System.Drawing.Imaging

Public Class BossTimerOverLay

    ''' <summary>
    ''' WinForms reads CreateParams when the form's handle is created, so the extra style bit takes
    ''' effect from the first show; a later change would apply only once the handle is recreated.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim myCParam As CreateParams = MyBase.CreateParams

            ' The Or keeps every extended style the base form already set and adds one bit;
            ' assigning &H20 alone would drop the others.
            myCParam.ExStyle = (myCParam.ExStyle Or &H20)

            Return myCParam
        End Get
    End Property

    ''' <summary>
    ''' PictureBox1 must already hold an image from the designer, because img.Width is read with no
    ''' null check and an empty box throws here.
    ''' </summary>
    Private Sub BossTimerOverLay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim img As Image
        img = PictureBox1.Image

        ' The new bitmap has the same pixel size as the source, so the draw below is a one-to-one
        ' copy, and the source stays reachable through img.
        PictureBox1.Image = New Bitmap(img.Width, img.Height)
        PictureBox1.BackColor = Color.Transparent

        Dim imgAttr As New ImageAttributes
        Dim colorMat As New ColorMatrix

        ' ColorMatrix starts as the identity, and setting these five diagonal entries to 1 keeps
        ' it that way, so each pixel's red, green, blue and alpha pass through unchanged.
        colorMat.Matrix00 = 1.0F
        colorMat.Matrix11 = 1.0F
        colorMat.Matrix22 = 1.0F
        colorMat.Matrix33 = 1.0F
        colorMat.Matrix44 = 1.0F

        ' OPValue is read as a percent of transparency: 0 gives Opacity 1.0, 30 gives (100 - 30) /
        ' 100 = 0.7, and 100 gives 0. VB's / is floating-point division, so the result is not
        ' truncated to 0 or 1.
        Me.Opacity = (100 - My.Settings.OPValue) / 100

        imgAttr.SetColorMatrix(colorMat)

        With PictureBox1
            ' g draws onto the blank bitmap that the PictureBox now holds, and Using disposes the
            ' Graphics even if DrawImage throws.
            Using g As Graphics = Graphics.FromImage(PictureBox1.Image)
                ' The source and destination rectangles both run from 0,0 to the new image's size,
                ' which equals img's size, so pixels map one to one with no scaling.
                g.DrawImage(img, New Rectangle(0, 0, .Image.Width, .Image.Height), 0, 0, .Image.Width, .Image.Height, GraphicsUnit.Pixel, imgAttr)
            End Using
        End With

        imgAttr.Dispose()

        ' These seven cases cover every day, so an image is always set.
        Select Case DateTime.Now.DayOfWeek
            Case DayOfWeek.Monday
                PictureBox1.Image = My.Resources.mon
            Case DayOfWeek.Tuesday
                PictureBox1.Image = My.Resources.tue
            Case DayOfWeek.Wednesday
                PictureBox1.Image = My.Resources.wed
            Case DayOfWeek.Thursday
                PictureBox1.Image = My.Resources.thu
            Case DayOfWeek.Friday
                PictureBox1.Image = My.Resources.fri
            Case DayOfWeek.Saturday
                PictureBox1.Image = My.Resources.sat
            Case DayOfWeek.Sunday
                PictureBox1.Image = My.Resources.sun
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Makes the same weekday choice as Load on each CountTimer tick, so the picture follows the
    ''' date change at midnight while the form stays open. oldImage is captured before the swap
    ''' because afterwards the Image property refers to the new bitmap.
    ''' </summary>
    Private Sub CountTimer_Tick(sender As Object, e As EventArgs) Handles CountTimer.Tick
        Dim oldImage As Image = PictureBox1.Image
        Select Case DateTime.Now.DayOfWeek
            Case DayOfWeek.Monday
                PictureBox1.Image = My.Resources.mon
            Case DayOfWeek.Tuesday
                PictureBox1.Image = My.Resources.tue
            Case DayOfWeek.Wednesday
                PictureBox1.Image = My.Resources.wed
            Case DayOfWeek.Thursday
                PictureBox1.Image = My.Resources.thu
            Case DayOfWeek.Friday
                PictureBox1.Image = My.Resources.fri
            Case DayOfWeek.Saturday
                PictureBox1.Image = My.Resources.sat
            Case DayOfWeek.Sunday
                PictureBox1.Image = My.Resources.sun
        End Select
        ' Each My.Resources read is a new bitmap, so the one replaced is released here.
        oldImage.Dispose()
    End Sub

    ' The minute that Timer1_Tick last checked, as its HHmm00 text.
    Private CheckedTime As String = DateTime.Now.ToString("HHmm") & "00"

    ''' <summary>
    ''' Runs once a second. The listed times all fall on second 00, so each minute of local 24-hour
    ''' time is checked once, on its first tick: a late tick that skips second 00 still raises the
    ''' alert of a listed time, on a listed weekday.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' HH is the 24-hour hour and mm the minute, and the seconds become a literal 00, so
        ' 15:50:42 gives "155000", the same key for every tick in that minute.
        Dim timestr As String = DateTime.Now.ToString("HHmm") & "00"
        ' CheckedTime starts as the minute in which the form was built, so that minute never
        ' alerts: a form created at 01:50:20 skips the 01:50 entry. Each later minute passes this
        ' guard on its first tick.
        If timestr = CheckedTime Then Return
        ' CheckedTime is updated before the match, so minutes with no entry are also recorded and
        ' are not evaluated again on their later ticks.
        CheckedTime = timestr
        ' The weekday comes from the local clock, as timestr does, and a key raises an alert only
        ' on the days its inner Select or If lists.
        Dim today As DayOfWeek = DateTime.Now.DayOfWeek

        ' Matching is on exact strings, so each key must keep the six-digit HHmm00 form; a key
        ' such as "1550" without the seconds would never match.
        Select Case timestr
            ' Fires only on Sunday; on the other six days 00:05 passes with no alert.
            Case "000500" '0시5분
                If today = DayOfWeek.Sunday Then
                    PlayAlert()
                    ' Each alert closes frmMSGctrl before it sets MT and BName and calls Show, so
                    ' the new values are in place before the form is shown again. The same five
                    ' steps repeat in every branch below.
                    frmMSGctrl.Close()
                    MT = 9
                    BName = "가모스"
                    frmMSGctrl.Show()
                End If
                Return
            ' Every weekday has a case here, as at 10:50 and 15:50, so these three times raise an
            ' alert daily with name text that depends on the day.
            Case "015000" '1시50분
                Select Case today
                    Case DayOfWeek.Monday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Tuesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Wednesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "누베르"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Thursday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Friday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Saturday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Sunday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다"
                        frmMSGctrl.Show()

                End Select
            Case "105000" '10시50분
                Select Case today
                    Case DayOfWeek.Monday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 누베르"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Tuesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Wednesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "누베르, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Thursday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 누베르"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Friday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Saturday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "누베르, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Sunday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카 누베르"
                        frmMSGctrl.Show()

                End Select
            Case "155000" '15시50분
                Select Case today
                    Case DayOfWeek.Monday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Tuesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 누베르"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Wednesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 누베르"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Thursday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Friday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다, 누베르"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Saturday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다, 크자카"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Sunday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다, 쿠툼"
                        frmMSGctrl.Show()

                End Select
            ' Only Saturday raises an alert at 18:50; there is no Else, so any other day leaves
            ' through End Select with nothing shown.
            Case "185000" '18시50분
                If today = DayOfWeek.Saturday Then
                    PlayAlert()
                    frmMSGctrl.Close()
                    MT = 9
                    BName = "귄트, 무라카"
                    frmMSGctrl.Show()
                End If
            ' Saturday has no case here, so on Saturday 19:50 falls out of the inner Select with
            ' no alert, while the other six days raise one.
            Case "195000" '19시50분
                Select Case today
                    Case DayOfWeek.Monday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다, 누베르"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Tuesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Wednesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다, 크자카"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Thursday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "누베르, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Friday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "크자카, 쿠툼"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Sunday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "누베르, 쿠툼"
                        frmMSGctrl.Show()

                End Select
                Return
            ' As at 19:50, Saturday is not listed, so 23:35 raises an alert on six days only.
            Case "233500" '23시35분
                Select Case today
                    Case DayOfWeek.Monday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "오핀"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Tuesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "가모스"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Wednesday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "오핀"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Thursday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "가모스"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Friday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "오핀"
                        frmMSGctrl.Show()
                    Case DayOfWeek.Sunday
                        PlayAlert()
                        frmMSGctrl.Close()
                        MT = 9
                        BName = "카란다"
                        frmMSGctrl.Show()

                End Select
                Return
            ' Any minute that is not listed ends here and does nothing beyond the CheckedTime
            ' update already made.
            Case Else
                Return

        End Select

    End Sub
End Class
