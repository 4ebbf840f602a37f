''' <summary>
''' Values shared by the main window, the overlay and the notice window.
''' </summary>
Module Module1
    ' Seconds and minutes of rows 1-7 and the quick timer, and their two-digit texts.
    Public S1, S2, S3, S4, S5, S6, S7, SQ As Integer
    Public M1, M2, M3, M4, M5, M6, M7, MQ As Integer
    Public SS1, SS2, SS3, SS4, SS5, SS6, SS7, SSQ As String
    Public MM1, MM2, MM3, MM4, MM5, MM6, MM7, MMQ As String

    ' Default minutes of an item count, and its text.
    Public Setmin As Integer
    Public Setminm As String

    ' What the notice window tells: MT picks the message, ItemName and BName fill it in.
    Public ItemName As String
    Public BName As String
    Public MT As Integer

    ' Which custom alarm the AddCustom dialog sets (1 or 2).
    Public CTInput As Integer

    Public CT, adv, sr, Maid, Quick, EnabledCT1, EnabledCT2 As Boolean
    ' When custom alarms 1 and 2 go off.
    Public CT1, CT2 As Date
    Public MyWidth, MyHeight As Integer

    ''' <summary>
    ''' Plays the alert sound shipped beside the program, without waiting for it to end.
    ''' </summary>
    Public Sub PlayAlert()
        My.Computer.Audio.Play(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Module1).Assembly.Location), "alert.wav"), AudioPlayMode.Background)
    End Sub

    Public Sub StopAlert()
        My.Computer.Audio.Stop()
    End Sub

    ''' <summary>
    ''' Puts rows 1-7 and the quick timer at their idle values, the state the start buttons test
    ''' for (M = Setmin, S = 0).
    ''' </summary>
    Public Sub Readvalue()
        M1 = Setmin : M2 = Setmin : M3 = Setmin : M4 = Setmin : M5 = Setmin : M6 = Setmin : M7 = Setmin : MQ = Setmin
        S1 = 0 : S2 = 0 : S3 = 0 : S4 = 0 : S5 = 0 : S6 = 0 : S7 = 0 : SQ = 0
        MM1 = Setminm : MM2 = Setminm : MM3 = Setminm : MM4 = Setminm : MM5 = Setminm : MM6 = Setminm : MM7 = Setminm : MMQ = Setminm
        SS1 = "00" : SS2 = "00" : SS3 = "00" : SS4 = "00" : SS5 = "00" : SS6 = "00" : SS7 = "00" : SSQ = "00"
    End Sub
End Module
