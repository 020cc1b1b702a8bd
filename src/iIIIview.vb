' Declares the controls of a Windows Forms window and the shared state its code works with; the
' layout and event code sit in other parts of this partial class. Controls are WithEvents fields,
' so handlers that name them in a Handles clause are wired to whatever instance the field holds.
' Below them sit private fields for serial receive state and public, unsized arrays of buttons,
' labels, combo boxes, check boxes, group boxes and text boxes. Every array is Nothing until code
' creates and fills it, so it must be assigned before any indexing or Length check.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class iIIIview
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches Handles-clause handlers from the old
    ''' control and attaches them to the new one, so swapping a control in code keeps its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents COMbox As System.Windows.Forms.ComboBox
    Friend WithEvents ComButtun1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage As System.Windows.Forms.TabControl
    Friend WithEvents Pulse_Ctrl As System.Windows.Forms.TabPage
    Friend WithEvents Ctrl_List As System.Windows.Forms.ComboBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents MotorInfo As System.Windows.Forms.CheckBox
    Friend WithEvents _TMain_VI_4 As System.Windows.Forms.TextBox
    Friend WithEvents _CSel_P_4 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Sixteen separate buttons numbered 0 through 15. Nothing in this class places them in CsvCmd,
    ''' so a loop over that array reaches them only after code assigns them into it.
    ''' </summary>
    Friend WithEvents _CSvCmd_0 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_1 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_2 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_3 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_4 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_5 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_6 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_7 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_8 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_9 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_10 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_11 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_12 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_13 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_14 As System.Windows.Forms.Button
    Friend WithEvents _CSvCmd_15 As System.Windows.Forms.Button
    ''' <summary>
    ''' Sixteen status labels numbered 0 through 15, held as separate fields like the buttons above.
    ''' Code that indexes LStatus sees them only once they have been copied into that array.
    ''' </summary>
    Friend WithEvents _LStatus_0 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_1 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_2 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_3 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_4 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_5 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_6 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_7 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_8 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_9 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_10 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_11 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_12 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_13 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_14 As System.Windows.Forms.Label
    Friend WithEvents _LStatus_15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both dialogs only return a chosen path. Opening, reading or writing the file is left to the
    ''' code that shows them, which should check the dialog result before using FileName.
    ''' </summary>
    Friend WithEvents DataDownload As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Debug_View As System.Windows.Forms.GroupBox
    Friend WithEvents _UART_G_2 As System.Windows.Forms.GroupBox
    Friend WithEvents UART_Cancel As System.Windows.Forms.Button
    Friend WithEvents UART_SET As System.Windows.Forms.Button
    Friend WithEvents _TMain_P_3 As System.Windows.Forms.TextBox
    Friend WithEvents Comm As System.Windows.Forms.TabPage
    Friend WithEvents _TMain_P_6 As System.Windows.Forms.TextBox
    Friend WithEvents _TMain_P_5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents _TMain_P_8 As System.Windows.Forms.TextBox
    Friend WithEvents _TMain_P_7 As System.Windows.Forms.TextBox
    Friend WithEvents _CSel_P_1 As System.Windows.Forms.ComboBox
    Friend WithEvents _TMain_P_0 As System.Windows.Forms.TextBox
    Friend WithEvents _CSel_P_0 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Mode1 As System.Windows.Forms.RadioButton
    Friend WithEvents Mode2 As System.Windows.Forms.RadioButton
    Friend WithEvents OriginSearchStop As System.Windows.Forms.Button
    Friend WithEvents homing_L2 As System.Windows.Forms.GroupBox
    Friend WithEvents _TMain_P_9 As System.Windows.Forms.TextBox
    Friend WithEvents _TMain_P_4 As System.Windows.Forms.TextBox
    Friend WithEvents _TMain_P_10 As System.Windows.Forms.TextBox
    Friend WithEvents _Tdemo_S2_7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents _TMain_M_13 As System.Windows.Forms.TextBox
    Friend WithEvents _TMain_M_12 As System.Windows.Forms.TextBox

    ' データ通信用
    Dim pComNo As Int16
    Dim rxd As String    '受信データバッファ
    ''' <summary>
    ''' Both strings start as Nothing. Visual Basic's &amp; operator treats Nothing as an empty
    ''' string, so appending received text works without initialising them first. Calling a method
    ''' such as .Length on them before the first assignment throws.
    ''' </summary>
    Dim rcvd As String

    ''' <summary>
    ''' Public and Nothing until assigned. Any member access before then raises
    ''' NullReferenceException.
    ''' </summary>
    Public _tabPageManager As TabPageManager

    ''' <summary>
    ''' Arrays declared without bounds are Nothing. They need a ReDim or an assigned array before
    ''' use. Filling them with existing controls stores references only, so a change made through an
    ''' array element shows on the form.
    ''' </summary>
    Public CsvCmd() As Button
    Public Bid() As Button
    Public RCOM() As RadioButton
    Public LStatus() As Label
    Public LDigitalIn() As Label
    Public LDigitalOut() As Label
    Public Lmoni() As Label
    Public LmoniDT() As Label
    Public LSel_P() As Label
    Public Lposi() As Label
    Public L2posi() As Label
    Public LMain_P() As Label
    Public LMain_PI() As Label
    Public LMain_VI() As Label
    Public LMain_M() As Label
    Public LMain_C() As Label
    Public LMain_D() As Label
    Public Ldemo_S1() As Label
    Public Ldemo_S2() As Label
    Public L2Main_P() As Label
    Public L2Main_PI() As Label
    Public L2Main_VI() As Label
    Public L2Main_M() As Label
    Public L2Main_C() As Label
    Public L2Main_D() As Label
    Public L2demo_S1() As Label
    Public L2demo_S2() As Label
    Public L2Sel_P() As Label
    Public Lname() As Label

    ''' <summary>
    ''' Each of these arrays is Public and unsized. Any code can replace a whole array, and code
    ''' indexing it must assume the size the last assignment gave it.
    ''' </summary>
    Public CSel_P() As ComboBox
    Public UART_G() As GroupBox
    Public CAlarmMask() As CheckBox
    Public Tid() As TextBox
    Public Tidc() As TextBox
    Public TidL() As TextBox
    Public Tid10() As TextBox
    Public Tid16() As TextBox
    Public TMain_P() As TextBox
    Public TMain_PI() As TextBox
    Public TMain_VI() As TextBox
    Public TMain_M() As TextBox
    Public TMain_C() As TextBox
    Public TMain_D() As TextBox
    Public Tdemo_S1() As TextBox
    Public Tdemo_S2() As TextBox

    ''' <summary>
    ''' These follow the same rules as the arrays above. They are Nothing until created, and an
    ''' element may still be Nothing after ReDim until a TextBox is put into it.
    ''' </summary>
    Public TP_IDL() As TextBox
    Public TP_ID() As TextBox
    Public TP_IDC() As TextBox
    Public TP_IDC2() As TextBox
    Public TP_ID10() As TextBox
    Public TP_ID16() As TextBox

End Class
