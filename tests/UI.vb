Imports System.Reflection

''' <summary>
''' Runs the program's forms on one UI thread, as the program does, and answers its modal dialogs.
''' </summary>
Module UI
    Private Marshal As Control
    Private UIThread As Threading.Thread

    Public ReadOnly Property Forms As Global.BeagleTimer.My.MyProject.MyForms
        Get
            Return Global.BeagleTimer.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As Global.BeagleTimer.My.MySettings
        Get
            Return Global.BeagleTimer.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Runs work on the UI thread and rethrows what it throws.</summary>
    Public Sub OnUI(work As Action)
        If Marshal Is Nothing Then
            Dim ready As New Threading.ManualResetEventSlim()
            UIThread = New Threading.Thread(Sub()
                                                Marshal = New Control()
                                                Dim unused = Marshal.Handle
                                                ready.Set()
                                                Application.Run()
                                            End Sub)
            UIThread.SetApartmentState(Threading.ApartmentState.STA)
            UIThread.IsBackground = True
            UIThread.Start()
            ready.Wait()
        End If
        Dim failure As Exception = Nothing
        Marshal.Invoke(Sub()
                           Try
                               work()
                           Catch ex As Exception
                               failure = ex
                           End Try
                       End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Closes every window and ends the UI thread, so the test run ends cleanly.</summary>
    Public Sub Shutdown()
        If Marshal Is Nothing Then Return
        OnUI(Sub()
                 CloseAll()
                 Marshal.Dispose()
                 Application.ExitThread()
             End Sub)
        UIThread.Join()
    End Sub

    ''' <summary>Closes every window, puts the settings at their defaults and starts the main window.</summary>
    Public Function StartMain() As Form1
        CloseAll()
        ' The shared values as a new process starts with them.
        For Each field In GetType(Module1).GetFields(BindingFlags.Public Or BindingFlags.Static)
            field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
        Next
        Settings.Reset()
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>Closes every window, as quitting the program does, and starts the main window again.</summary>
    Public Function Restart() As Form1
        CloseAll()
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    Private Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Raises a timer's Tick, as its interval running out does.</summary>
    Public Sub Tick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>Raises a control's DoubleClick, as a double-click on it does.</summary>
    Public Sub DoubleClick(control As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Function WaitFor(condition As Func(Of Boolean), seconds As Double) As Boolean
        Dim until = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Does open, which shows modal dialogs (MsgBox, InputBox), answers them in turn with the
    ''' responders, and returns their titles.
    ''' </summary>
    Public Function Dialogs(open As Action, ParamArray responders As Action(Of Form)()) As List(Of String)
        Dim titles As New List(Of String)
        Dim answered As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f IsNot answered)
                                   If modal IsNot Nothing AndAlso titles.Count < responders.Length Then
                                       answered = modal
                                       titles.Add(modal.Text)
                                       responders(titles.Count - 1)(modal)
                                   End If
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        Return titles
    End Function

    ''' <summary>Answers a dialog with the button that gives result, after typing text into its field.</summary>
    Public Function Answer(result As DialogResult, Optional text As String = Nothing) As Action(Of Form)
        Return Sub(dialogForm)
                   Dim controls = All(dialogForm)
                   If text IsNot Nothing Then controls.OfType(Of TextBox)().First().Text = text
                   Dim button = controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = result)
                   If button IsNot Nothing Then button.PerformClick() Else dialogForm.DialogResult = result
               End Sub
    End Function

    Private Function All(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(All(c))
        Next
        Return found
    End Function
End Module

''' <summary>All tests share the one UI thread, which ends after the last of them.</summary>
<CollectionDefinition("UI")>
Public Class UICollection
    Implements ICollectionFixture(Of UIShutdown)
End Class

Public Class UIShutdown
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Shutdown()
    End Sub
End Class
