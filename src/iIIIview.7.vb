' Declares, within one part of the partial iIIIview form, WithEvents fields for its group boxes,
' labels, one button and four text boxes. Being WithEvents, they let any method of the class
' attach to these controls' events with a Handles clause, with no AddHandler calls needed.
Imports System.IO.Ports


Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form


#Region "Main絵:フォーム制御エリア ------------------------------------------------"


    'COMとりまとめ変数（デジカメキャプチャー！PulseのCOMも統括している）
    ''' <summary>
    ''' Public fields here can be reached from outside the assembly, while Friend fields stay inside
    ''' it, so changing either one changes who can reach the control.
    ''' </summary>
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Frame14 As System.Windows.Forms.GroupBox
    Public WithEvents AlarmNoL As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Eight _LDigitalIn_ labels, indices 7 down to 0, are declared here. Their declaration order
    ''' does not set their position on screen; the properties assigned to each control and the
    ''' containers it is added to decide that.
    ''' </summary>
    Public WithEvents _LDigitalIn_7 As System.Windows.Forms.Label
    Public WithEvents _LDigitalIn_6 As System.Windows.Forms.Label
    Public WithEvents _LDigitalIn_5 As System.Windows.Forms.Label
    Public WithEvents _LDigitalIn_4 As System.Windows.Forms.Label
    Public WithEvents _LDigitalIn_3 As System.Windows.Forms.Label
    Public WithEvents _LDigitalIn_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _LDigitalIn_1 As System.Windows.Forms.Label
    Public WithEvents _LDigitalIn_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Four _LDigitalOut_ labels, indices 3 down to 0, sit beside the eight input labels.
    ''' </summary>
    Public WithEvents _LDigitalOut_3 As System.Windows.Forms.Label
    Public WithEvents _LDigitalOut_2 As System.Windows.Forms.Label
    Public WithEvents _LDigitalOut_1 As System.Windows.Forms.Label
    Public WithEvents _LDigitalOut_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents Label_ctrl As System.Windows.Forms.Label
    Public WithEvents _LMain_P_1 As System.Windows.Forms.Label
    Public WithEvents _LMain_P_2 As System.Windows.Forms.Label
    Public WithEvents _LMain_VI_4 As System.Windows.Forms.Label
    Public WithEvents _L2Sel_P_2 As System.Windows.Forms.Label
    Public WithEvents _LSel_P_2 As System.Windows.Forms.Label
    Public WithEvents Label82 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because this field and the text boxes below are WithEvents, assigning a new control to one
    ''' of them moves its Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents _Bid_0 As System.Windows.Forms.Button
    Public WithEvents _Tid_0 As System.Windows.Forms.TextBox
    Public WithEvents _Tid10_0 As System.Windows.Forms.TextBox
    Public WithEvents _Tid16_0 As System.Windows.Forms.TextBox
    Public WithEvents _Tidc_0 As System.Windows.Forms.TextBox

#End Region


End Class
