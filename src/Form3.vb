Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Time_txt.Text = Setmin
    End Sub

    ''' <summary>
    ''' Stores the default minutes and puts the idle rows and the quick timer at them. As in
    ''' AddCustom, a non-numeric entry makes CInt throw and nothing is changed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            My.Settings.DefaultTime = CInt(Time_txt.Text)
            Setmin = My.Settings.DefaultTime
            Setminm = My.Settings.DefaultTime
            Readvalue()
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form4.Show()
    End Sub
End Class
