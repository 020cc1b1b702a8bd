' Sets up the main form: the constructor builds the controls and creates a communication timer
' that stays idle, and the Load handler then prepares the tabs, control arrays and views, restores
' the saved language and COM port choice, and calls SettingArray with SettingRW set to True.
' Lang_Set_Click swaps the saved language and restarts the application. It calls SettingArray with
' SettingRW False, saves, flips the setting, re-initialises the views, then calls it again with
' True and saves before restarting. The two DrawItem handlers paint the headers of the two
' owner-drawn tab controls.
Imports System
Imports System.IO.Ports
Imports System.Threading
Imports System.Threading.Thread

Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are Public WithEvents, so a Handles clause in this class can bind to their events and
    ''' other modules can reach them through the form.
    ''' </summary>
    Public WithEvents _UART_G_0 As System.Windows.Forms.GroupBox
    Public WithEvents _Lname_3 As System.Windows.Forms.Label
    Public WithEvents _Lname_2 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents _LSel_P_1 As System.Windows.Forms.Label
    Public WithEvents _LMain_P_0 As System.Windows.Forms.Label
    Public WithEvents _L2Sel_P_1 As System.Windows.Forms.Label
    Public WithEvents _L2Sel_P_0 As System.Windows.Forms.Label
    Public WithEvents _LSel_P_0 As System.Windows.Forms.Label
    Public WithEvents _L2Main_P_0 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents _LMain_P_9 As System.Windows.Forms.Label
    Public WithEvents _LMain_P_4 As System.Windows.Forms.Label
    Public WithEvents _L2Main_P_4 As System.Windows.Forms.Label
    Public WithEvents _L2Main_P_3 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents _L2demo_S2_8 As System.Windows.Forms.Label
    Public WithEvents _L2demo_S2_9 As System.Windows.Forms.Label
    Public WithEvents _L2Main_P_5 As System.Windows.Forms.Label
    Public WithEvents _LMain_P_10 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents _Ldemo_S2_7 As System.Windows.Forms.Label
    Public WithEvents L_OriginStop As System.Windows.Forms.Label
    Public WithEvents AlarmNoL2 As System.Windows.Forms.Label
    Public WithEvents _LMain_M_13 As System.Windows.Forms.Label
    Public WithEvents _L2Main_M_13 As System.Windows.Forms.Label
    Public WithEvents _LMain_M_12 As System.Windows.Forms.Label
    Public WithEvents _L2Main_M_12 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label

    Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ComTimer.Comtimer = New System.Threading.Timer(AddressOf ComTimer.TimerProc)


    End Sub


    ''' <summary>
    ''' Order matters: the control arrays are built before ViewInit and ViewInitload run, and
    ''' SettingArray comes last, after the COM port choice is restored.
    ''' </summary>
    Public Sub iIIIview_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call DataAccess.ComSel(ComCmd, "F")

        ' With OwnerDrawFixed, the DrawItem handlers below must paint every tab header, including
        ' its text.
        Me.TabPage.DrawMode = TabDrawMode.OwnerDrawFixed
        'チューニングタブにイベントハンドラを追加
        Me.ParamTab.DrawMode = TabDrawMode.OwnerDrawFixed

        ' TabPageManagerの初期化
        _tabPageManager = New TabPageManager(TabPage)
        ' TabPageの非表示
        _tabPageManager.ChangeTabPageVisible(3, False)
        _tabPageManager.ChangeTabPageVisible(4, False)

        Call ControlArr.CtrlArray()
        Call ControlArr_e.CtrlArray_e()
        Call ViewInitialize.ViewInit()
        Call ViewInitialize.ViewInitload()

        ' This blocks the UI thread for 500 ms before the form is first shown.
        System.Threading.Thread.Sleep(500)

        ' Setting TopMost on and straight off again brings the window to the front without keeping
        ' it above other windows.
        Me.TopMost = True
        Me.TopMost = False


        ' The title joins the three revision parts, so parts 1, 2 and 3 read "ver 1.2.3".
        If My.Settings.Lang_setting = True Then
            Lang_Set.Text = "Click here to change language to English"
            Me.Text = "The Meister for AU9290 (EU3907)   ver " & galneRaData.RevNoMajor & "." & galneRaData.RevNoMinor & "." & galneRaData.RevNoSub & "   Japanese"
        Else
            Lang_Set.Text = "Click here to change language to Japanese"
            Me.Text = "The Meister for AU9290 (EU3907)   ver " & galneRaData.RevNoMajor & "." & galneRaData.RevNoMinor & "." & galneRaData.RevNoSub & "   English"
        End If

        ' The saved index is used only if it exists. With 3 items (highest index 2), a saved 5
        ' falls back to index 0, and an empty list gets -1, which means no selection.
        If COMbox.Items.Count - 1 >= My.Settings.COM_setting Then
            COMbox.SelectedIndex = My.Settings.COM_setting
        Else
            If COMbox.Items.Count > 0 Then
                COMbox.SelectedIndex = 0
            Else
                COMbox.SelectedIndex = -1
            End If
        End If

        ' The flag is set before the call because SettingArray is run with both False and True,
        ' and the flag selects which way it works.
        galneRaData.SettingRW = True
        Call SettingArray()

    End Sub


    Public Sub Lang_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_Set.Click

        Dim result As DialogResult
        result = MessageBox.Show("language change？" & vbCrLf & "Program is closed, but you sure you want?." & vbCrLf & "プログラムを再起動します。よろしいでしょうか？", _
                                 "Question", _
                                 MessageBoxButtons.YesNo, _
                                 MessageBoxIcon.Question, _
                                 MessageBoxDefaultButton.Button2)


        'OK以外のとき、処理を中止する
        If result = DialogResult.No Then
        Else

            ' SettingArray runs with the flag False before the language is flipped and the views
            ' are rebuilt.
            galneRaData.SettingRW = False
            Call SettingArray()

            My.Settings.Save()

            ' These button captions last only until the restarted instance's Load sets the full
            ' caption again.
            If My.Settings.Lang_setting = True Then
                My.Settings.Lang_setting = False
                Lang_Set.Text = "to English"
            Else
                My.Settings.Lang_setting = True
                Lang_Set.Text = "to Japanese"
            End If

            Call ViewInitialize.ViewInit()
            Call ViewInitialize.ViewInitload()

            galneRaData.SettingRW = True
            Call SettingArray()

            ' The second Save keeps what SettingArray wrote with the flag True.
            My.Settings.Save()
            ' The restart comes once the other language is saved, so the new instance starts in it.
            Application.Restart()

        End If


    End Sub

    ''' <summary>
    ''' This paints each header of TabPage: the selected tab gets black text on light steel blue,
    ''' and the others get gray text on white.
    ''' </summary>
    Public Sub TabPage_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabPage.DrawItem
        Dim tab As TabControl = CType(sender, TabControl)
        Dim title As String = tab.TabPages(e.Index).Text

        'Change color
        Dim br As Brush '文字描画用ブラシ
        Dim bf As Brush '背景描画用ブラシ
        ' State is a set of flags, so masking tests the Selected bit even when others such as
        ' Focus are also set.
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            br = Brushes.Black
            bf = Brushes.LightSteelBlue
        Else
            br = Brushes.Gray
            bf = Brushes.White
        End If

        '文字列を描く長方形の中央に描く
        Dim sf As New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        'Draw
        e.Graphics.FillRectangle(bf, e.Bounds)
        ' The Rectangle bounds widen to RectangleF, and sf centres the title on both axes.
        e.Graphics.DrawString(title, e.Font, br, CType(e.Bounds, RectangleF), sf)

    End Sub

    ''' <summary>
    ''' This repeats the TabPage painting for ParamTab, so a colour or layout change must be made in
    ''' both handlers.
    ''' </summary>
    Public Sub TabPage_DrawItem2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ParamTab.DrawItem
        'チューニングタブページのイベント関数
        Dim tab As TabControl = CType(sender, TabControl)  'ParamTabと書かなくてもtab.TabPagesで取得できる。
        Dim title As String = tab.TabPages(e.Index).Text

        'Change color
        Dim br As Brush '文字描画用ブラシ
        Dim bf As Brush '背景描画用ブラシ
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            br = Brushes.Black
            bf = Brushes.LightSteelBlue
        Else
            br = Brushes.Gray
            bf = Brushes.White
        End If

        '文字列を描く長方形の中央に描く
        Dim sf As New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        'Draw
        e.Graphics.FillRectangle(bf, e.Bounds)
        e.Graphics.DrawString(title, e.Font, br, CType(e.Bounds, RectangleF), sf)
    End Sub

End Class
