' Declares the partial Windows Forms window class, marked as designer-managed. It holds a Win32
' key-state import, an integer field and the WithEvents control fields, and its constructor builds
' the controls through InitializeComponent. The controls include five numbered groups of text box,
' label, apply button and refresh button, plus several timers, check boxes, picture boxes and
' further buttons and labels.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 call that reports whether the key with the given virtual-key code is down at the
    ''' moment of the call, whichever window has focus. It is Private, so only code in this class
    ''' can use it.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "User32" (ByVal vkey As Integer) As Integer

    Private m_CountTo As Integer = 0

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class bind to the control's events with Handles clauses.
    ''' Assigning a new control to the field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Item1_txt As TextBox
    Friend WithEvents Item1_lbl As Label
    ''' <summary>
    ''' The Tick events of timers declared this way can be handled through Handles clauses in the
    ''' same way as the buttons' Click events.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Apply1_btn As Button
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Refresh1_btn As Button
    Friend WithEvents Item2_txt As TextBox
    Friend WithEvents Item2_lbl As Label
    Friend WithEvents Apply2_btn As Button
    Friend WithEvents Refresh2_btn As Button
    Friend WithEvents Item3_txt As TextBox
    Friend WithEvents Item3_lbl As Label
    Friend WithEvents Apply3_btn As Button
    Friend WithEvents Refresh3_btn As Button
    Friend WithEvents Item4_txt As TextBox
    Friend WithEvents Item4_lbl As Label
    Friend WithEvents Apply4_btn As Button
    Friend WithEvents Refresh4_btn As Button
    Friend WithEvents Item5_txt As TextBox
    Friend WithEvents Item5_lbl As Label
    Friend WithEvents Apply5_btn As Button
    Friend WithEvents Refresh5_btn As Button
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Timer4 As Timer
    Friend WithEvents Timer5 As Timer
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents AllDel_btn As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Overlay_chk As CheckBox
    Friend WithEvents Horse1_btn As Button
    Friend WithEvents Horse2_btn As Button
    Friend WithEvents Horse3_btn As Button
    Friend WithEvents Horse4_btn As Button
    Friend WithEvents Horse5_btn As Button
    Friend WithEvents BAdv_btn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Sr_btn As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Adv_lbl As Label
    Friend WithEvents Sr_lbl As Label
    Friend WithEvents adv_timer As Timer
    Friend WithEvents sr_timer As Timer
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LoyalTrade As Timer
    Friend WithEvents LoyalTrade_chk As CheckBox
    Friend WithEvents Maid_btn As Button
    Friend WithEvents Quick_btn As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Maid_lbl As Label
    Friend WithEvents Quick_lbl As Label
    Friend WithEvents Maid_timer As Timer

    ''' <summary>
    ''' InitializeComponent must run before anything touches a control field, since every WithEvents
    ''' field stays Nothing until it is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
