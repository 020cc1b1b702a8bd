''' <summary>
''' Holds the program's state as Shared fields, so every part that imports it, as DataAccess does,
''' reads and writes one common copy without an instance. The serial fields carry a handshake
''' between threads. A sending method clears ComChk, writes Tx and waits. The port's receive handler
''' then fills Rxdat or Rx, sets ComOK, ComNG and OnLine, and sets ComChk last. Arrays are declared
''' by upper bound, so each holds one more element than the number shown; MacId(8), for example, has
''' nine.
''' </summary>
Public Class galneRaData

#Region "Common"
    Public Shared DefColor As System.Drawing.SystemColors
    Public Shared AlColor As System.Drawing.SystemColors
    Public Shared OnColor As System.Drawing.SystemColors

    '<COMポート> 
    Public Shared ComOK As Boolean = False 'ﾚｽﾎﾟﾝｽ受信完了フラグ
    Public Shared ComOK1 As Boolean = False
    ''' <summary>
    ''' Set True by the receive handler with Volatile.Write and polled with Volatile.Read; senders
    ''' reset it to False before each frame.
    ''' </summary>
    Public Shared ComChk As Boolean = False 'ﾚｽﾎﾟﾝｽ受信完了フラグ
    ''' <summary>
    ''' It starts True while OnLine starts False, so DataGet and DataSet return without sending
    ''' until a reply arrives; a timeout sets it True again and a good reply clears it.
    ''' </summary>
    Public Shared ComNG As Boolean = True  'ﾚｽﾎﾟﾝｽ受信完了フラグ
    Public Shared TabCH As Boolean = False
    Public Shared Comfirst As Boolean = True
    Public Shared ComNo As Byte                   'ポート名 
    ''' <summary>
    ''' 1 makes the receive handler collect Rxdat until ETX or NAK, 2 makes it read Rx for a single
    ''' ACK or NAK, and any other value leaves incoming data unread.
    ''' </summary>
    Public Shared ComCmd As Integer
    Public Shared MakerNo As Byte        'メーカ選択
    Public Shared MotorNo As Byte        'モータ番号
    ''' <summary>
    ''' Set True by a good reply in the receive handler; cleared by ComSel, ComErr, a NAK in reply
    ''' mode 1 and a broken DataGet reply.
    ''' </summary>
    Public Shared OnLine As Boolean
    Public Shared OnLineD As Boolean
    Public Shared SettingRW As Boolean   '⇒アンドゥリドゥー用
    Public Shared TPhase As Byte = 0
    Public Shared AxisMax As Byte        '軸数
    Public Shared T0 As Single
    Public Shared T1 As Single           '⇒データサンプリング処理用
    Public Shared AxisNo As String       'アクティブウィンドウ軸番号(1~8)
    Public Shared ControlNo As Integer   '制御モード切替フラグ
    Public Shared LastSel As Integer  'ｱｸﾃｨﾌﾞｼｰﾄを記憶⇒複数タブのアクティブシートよみだし
    Public Shared Rx As String           'STRING型 受信ﾒｯｾｰｼﾞ
    ''' <summary>
    ''' Grows across receive events while ComCmd is 1 and is emptied before each send; a timeout
    ''' leaves a single space in it.
    ''' </summary>
    Public Shared Rxdat As String           'STRING型 受信ﾃﾞｰﾀ
    Public Shared DataIDAsc As String    'STRING型 受信ﾃﾞｰﾀID
    Public Shared DataIntAsc As String   'STRING型 受信ﾃﾞｰﾀ実数値
    Public Shared DataID As Integer      'INT型 受信ﾃﾞｰﾀID
    Public Shared DataInt As Integer     'INT型 受信ﾃﾞｰﾀ実数値
    ''' <summary>
    ''' True before the first frame and False after the first failure, so each exchange is sent at
    ''' most twice.
    ''' </summary>
    Public Shared ReTry As Boolean
    ''' <summary>
    ''' Written both by the receive handler on the port's thread and by DataGet on the sending
    ''' thread.
    ''' </summary>
    Public Shared LastCh As Integer
    Public Shared FrstCh As Integer
    Public Shared Tx As String           'STRING型 送信データ
    Public Shared Txdat As String        'STRING型 送信ﾃﾞｰﾀ
    Public Shared Rxchk As Boolean
    Public Shared TempOK As Boolean = True
    Public Shared SvCmd As Integer       'サーボコマンド
    Public Shared IORead As Boolean 'サーボステータスI/O読込許可フラグ
    Public Shared SvCmdB As Integer      'サーボコマンドバッファ
    ''' <summary>
    ''' DataAccess resets it to 0 before each wait and only reads it; a value above 100 ends the
    ''' wait as a timeout.
    ''' </summary>
    Public Shared cnt As Integer
    Public Shared cnt2 As Integer
    ''' <summary>
    ''' The codes are −99999 for a DataGet timeout, −77777 for a NAK to a read, −66666 for an ACK
    ''' ending a read, −88888 for a broken read reply or an exception, −22222 for a DataSet timeout
    ''' and −100000 for an unexpected reply to a write.
    ''' </summary>
    Public Shared ComerrID As Integer
    Public Shared TempS As Integer
    Public Shared TempI As Integer
    Public Shared TempO As Integer
    Public Shared TempA As Integer
    Public Shared TempC As Integer
    Public Shared TempM As Single
    Public Shared TempBit As Integer
    Public Shared TempIDN As String
    Public Shared TempDt As String
    Public Shared TempID As Integer
    Public Shared TempCtr As Integer
    Public Shared Tempflg As Integer
    Public Shared TempDtI As String
    Public Shared TempIDI As Integer
    Public Shared MacId(8) As String     'ﾏｼﾝｺﾝﾀﾞｸｼｮﾝ
    Public Shared SelectId(7) As Integer
    Public Shared SelID(7) As Boolean
    Public Shared Idflg(7) As Boolean
    Public Shared ChOn As Integer = -1
    Public Shared ChOndtd As Integer = -1
    Public Shared ChOndtp As Integer = -1
    Public Shared TempInd As Integer  '登録済みID数
    Public Shared TempInd2 As Integer  '登録済みID数

    Public Structure ALMCODE
        Dim Code As Byte
        Dim Msg As String
    End Structure
    ''' <summary>
    ''' Eleven entries, each pairing a code byte with its message.
    ''' </summary>
    Public Shared AlarmList(10) As ALMCODE  'アラームリスト

    Public Shared AlarmHistory(4) As Integer  'アラームヒストリ  
    ''' <summary>
    ''' 41 rows of 3 columns, matching the 41 entries of the gain and phase arrays below.
    ''' </summary>
    Public Shared F_Response(40, 2) As Integer
    Public Shared F_Response_Gain(40) As Single
    Public Shared F_Response_Phase(40) As Single

    Public Shared CanBaudRate As Integer  'CANボーレート
    Public Shared DrvIdList() As String 'Drive ID リスト
    Public Shared Selectline As Integer 'Select行
    Public Shared DecData As String 'IO INテスト時アスキー受信データ
    Public Shared DecData2 As String 'IO INテスト時アスキー受信データ
    Public Shared DecData16 As String 'IO INテスト時HEX受信データ
    Public Shared DecID As String
    Public Shared Dec16 As Boolean '16Bit 黒　32Bit 黄
    Public Shared SelIDon As Boolean 'ID選択時チェックON
    Public Shared DecSt As String
    Public Shared InpDt As String 'IO INテスト時アスキー設定データ
    Public Shared Chonflg As Boolean
    Public Shared Tidflg As Boolean 'IO INテスト時データ受信フラグ
    Public Shared Eno As Byte
    Public Shared EcdN As Integer
    Public Shared EcdX As Integer
    Public Shared Size32Dt() As Integer
    Public Shared Size32OK As Boolean = False
    Public Shared Sdt32 As Integer = 17
    Public Shared Tpage As Integer
    Public Shared tim As Integer
    Public Shared tim2 As Integer
    Public Shared ticflg As Boolean
    Public Shared Phase As Integer
    Public Shared Sptime As Integer
    ''' <summary>
    ''' Started when the class is first used, so its elapsed time counts from that moment.
    ''' </summary>
    Public Shared sw As System.Diagnostics.Stopwatch = System.Diagnostics.Stopwatch.StartNew()
    Public Shared swdat(2, 50) As Integer
    Public Shared sheetname2 As String
    Public Shared InsSheet As Integer
    Public Shared InsLine As Integer
    Public Shared Insflg(19) As Boolean
    Public Shared Insdat(19, 9) As String
    Public Shared ln As Integer = 2
    Public Shared LoopExt As Boolean
    Public Shared temp0 As Integer
    Public Shared temp1 As Integer
    Public Shared ErrMsg As String
    Public Shared ErrMsglst As Integer
    Public Shared Testnm As Integer
    Public Shared Testrstemp As String
    Public Shared TestIDtemp As String
    Public Shared TestIDCtemp As String
    Public Shared TestDTtemp As String
    Public Shared TestDTtemp2 As Integer
    Public Shared LineA As Integer
    Public Shared LineB As Integer
    Public Shared ErrAcc As Boolean
    ''' <summary>
    ''' Shared initializers run top to bottom and Testnm is still 0 here, so Testen gets one element
    ''' and the Test arrays below get one row of 17 columns; setting Testnm later does not resize
    ''' them.
    ''' </summary>
    Public Shared Testen(Testnm) As String
    Public Shared TestID(Testnm, 16) As Integer
    Public Shared TestIDC(Testnm, 16) As String
    Public Shared TestDTflg(Testnm, 16) As Boolean
    Public Shared Chpa_ID As Integer
    Public Shared Chpa_line As Integer = -1
    Public Shared Cont(1, 15) As String
    Public Shared Cont_ID(1, 15) As Integer
    Public Shared L_Dig_ID(8) As Integer
    Public Shared L_Dig_IDflg(8) As Boolean
    Public Shared L_Dig_Dt(8) As Integer
    Public Shared TestIO(5, 2) As String
    Public Shared TestCont(265) As String
    Public Shared TestCont2(265) As String
    Public Shared TestContID(265) As Integer
    Public Shared TestContRate(265) As String
    Public Shared TestcontID2(9) As Integer
    Public Shared TimLong As Integer
    Public Shared Gear_flg As Boolean = False
    Public Shared BaseStepflg As Boolean = False
    Public Shared Dten(10) As String
    Public Shared DtID(10, 8) As Integer
    Public Shared DtIDC(10, 8) As String
    Public Shared Selch As Boolean = False
    Public Shared SelMask As Boolean = False
    Public Shared chid As Integer = -1
    Public Shared ParaNo As Integer
    Public Shared Originflg As Boolean = False
    Public Shared L_Dig16 As Integer
    Public Shared Last_Gear As Integer
    Public Shared Last_Gear2 As Integer
    Public Shared tempPIO(3) As Integer
    Public Shared tempUART(1) As Integer
    Public Shared BaseStep As Integer
    Public Shared mask As Integer
    Public Shared selPIO As Boolean = False
    Public Shared chdt As Integer
    Public Shared tempD As Integer
    Public Shared tempP As Integer
    Public Shared tempB As Integer
    Public Shared tempDP As Integer
    Public Shared tempDPflg As Boolean
    Public Shared INPflg As Boolean
    Public Shared Drvflg As Boolean
    Public Shared OriginPara(1) As String
    Public Shared tempUART_SET As Integer
    Public Shared DriveON As String
    Public Shared Drvonflg As Boolean
    ''' <summary>
    ''' These Ids are all below 1000, so DataGet and DataSet would treat their values as 16-bit.
    ''' </summary>
    Public Shared SvStatusID As Integer = 100
    Public Shared IOStatusID As Integer = 110
    Public Shared SvCmdID As Integer = 60
    Public Shared CtrlModeID As Integer = 0
    Public Shared AlmID As Integer = 101
    Public Shared IOSel As Integer
    Public Shared IOInNum As Integer = 7
    Public Shared IOOutNum As Integer = 4
    ''' <summary>
    ''' IOInNum and IOOutNum are set above, so the input tables get 8 rows and the output tables 5,
    ''' each table with 7 columns; changing the counts later does not resize them.
    ''' </summary>
    Public Shared IOIn(IOInNum, 6) As String
    Public Shared IOInNo(IOInNum) As Integer
    Public Shared IOOutNo(IOOutNum) As Integer
    Public Shared IOOut(IOOutNum, 6) As String
    Public Shared IDHex As Boolean = False
    Public Shared RevNoMajor As Integer = 3
    Public Shared RevNoMinor As Integer = 1
    Public Shared RevNoSub As Integer = 1
#End Region

End Class
