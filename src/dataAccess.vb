' Talks to a device over SerialPort1 using frames made of STX, a text command, a four-hex-digit
' checksum and ETX, and shows failures on the iIIIview form. ComSel lists which of COM1 to COM15
' can be opened. ComOpen, DataGet and DataSet each write a frame and then spin until one of two
' things happens: SerialPort1_DataReceived, running on the port's thread, sets ComChk, or cnt
' passes 100. Each resends once before giving up through ComErr. The two threads meet only in
' galneRaData's shared fields: ComCmd picks how replies are parsed, and ComOK, ComNG and OnLine
' carry the outcome back. DataGet and DataSet refuse to send until a reply has set OnLine, because
' ComNG starts True and OnLine False, while ComOpen sends without that check.
Imports System.IO.Ports
Imports gallaLix.galneRaData
Public Class DataAccess
    Public Sub ComSel(ByRef Cmd As Integer, ByRef Dev As String)
        ComCmd = 1
        ' Turns a failed Open into an Err value to test, so the scan goes on past missing or busy
        ' ports.
        On Error Resume Next
        iIIIview.COMbox.Items.Clear()

        ' Both flags are cleared so nothing counts as connected until a reply arrives.
        OnLine = False
        OnLineD = False
        ' Each port is opened and closed at once, and only names whose Open raised no error are
        ' listed; Err.Clear at the top of each pass keeps one port's failure from hiding the next
        ' port's success.
        For i As Integer = 1 To 15
            Err.Clear()
            Me.SerialPort1.PortName = "COM" & i
            Me.SerialPort1.Open()
            If Err.Number = 0 Then
                Me.SerialPort1.Close()
                iIIIview.COMbox.Items.Add("COM" & i)
                ' Cmd becomes 1 if at least one port opened; otherwise it keeps the value passed
                ' in.
                Cmd = 1   '*** test ***
            End If

        Next
    End Sub
    Public Sub ComOpen(ByRef Cmd As Integer, ByRef Dev As String)
        ' ComCmd 1 makes the receive handler collect the reply in Rxdat until an ETX or NAK
        ' arrives.
        ComCmd = 1
        Try

            ReTry = True    '再入力有 
            Do

                ComChk = False
                ' This is the same text DataGet builds for Id 0; its checksum is 49 + 4×48 + 59 =
                ' 300 = 12C hex, sent as 012C.
                Dim s As String = "10000;"
                Tx = Chr(&H2) & s & CheckSum(s) & Chr(&H3)
                Rxdat = ""
                Me.SerialPort1.Write(Tx)
                cnt = 0
                ComTimer.StartTimer()
                ' The loop ends when the handler sets ComChk, or through Exit Do once cnt exceeds
                ' 100, which counts as a timeout.
                Do Until Threading.Volatile.Read(ComChk)
                    If cnt > 100 Then
                        ComTimer.StopTimer()
                        ComOK = False
                        ComNG = True
                        OnLineD = False
                        Rxdat = " "
                        Exit Do
                    End If
                Loop
                ' A first failure sets ReTry False and sends again; a second one reports the
                ' timeout and stops, so at most two frames go out.
                If ComOK = True Then
                    Exit Do
                Else
                    If ReTry = False Then  '再入力有 ==> 再入力無
                        iIIIview.Message.Text = "ComOpen Time out."
                        ComErr()
                        Exit Sub
                    End If
                    ReTry = False
                End If
            Loop
        Catch ex As Exception
            ' Writing to a port that is not open throws, which lands here.
            iIIIview.Message.Text = "ComOpen Exception."
            ComErr()
        End Try

    End Sub

    ''' <summary>
    ''' Adds the character codes of s and returns the sum as hex, zero-padded and cut to its last
    ''' four digits, so sums above FFFF wrap; for example "10064;" gives 49+48+48+54+52+59 = 310 =
    ''' 136 hex, returned as "0136".
    ''' </summary>
    Public Shared Function CheckSum(ByRef s As String) As String
        Dim i As Short
        Dim result As Integer = 0

        For i = 1 To Len(s)
            result = result + Asc(Mid(s, i, 1))
        Next i
        CheckSum = Strings.Right("000" + Hex(result), 4) 'CheckSum是関数が返す文字列への特別な参照

    End Function

    ''' <summary>
    ''' Reads the value stored under Id and returns it signed; 0 comes back both for a real zero and
    ''' for every failure, and on failure ComerrID and the flags show the cause.
    ''' </summary>
    Public Function DataGet(ByRef Dev As String, ByRef Id As Integer) As Integer
        ComCmd = 1
        ' Nothing is sent while the last exchange failed and the link is offline.
        If ComNG = True Then
            If OnLine = False Then Return 0
        End If

        ' Offline, only Dev "F" gets past this check.
        If Not Dev = "F" And Not OnLine = True Then
            Return 0
        End If

        ReTry = True    '再入力有 
        Try
            Do   '再送信ループ
                ComChk = False
                ' Id is written as four hex digits, so Id 100 gives "0064" and the text "10064;";
                ' an Id above FFFF keeps only its low four digits.
                Dim s As String = "1" & Strings.Right("0000" + Hex(Id), 4) & ";"
                Tx = Chr(&H2) & s & CheckSum(s) & Chr(&H3)
                Rxdat = ""
                Me.SerialPort1.Write(Tx)
                cnt = 0
                ComTimer.StartTimer()
                Do Until Threading.Volatile.Read(ComChk)   'assciiコードの正否の返信待ち
                    If cnt > 100 Then
                        ComTimer.StopTimer()
                        ComOK = False
                        ComNG = True
                        OnLineD = False
                        Rxdat = " "
                        DataGet = 0
                        Exit Do
                    End If
                Loop
                If ComOK = True Then
                    ComNG = False
                    OnLineD = True
                    Exit Do     '再送信ループ終了
                Else
                    If ReTry = False Then  '再入力有 ==> 再入力無
                        ComerrID = -99999
                        iIIIview.Message.Text = "DataGet Time out."
                        DataGet = 0
                        ComErr()
                        Exit Function
                    End If
                    ReTry = False  '再入力無
                End If
            Loop
            ' The last received character decides the result: ETX means a complete data reply,
            ' while NAK, ACK and anything else each end as an error with its own ComerrID.
            LastCh = Asc(Microsoft.VisualBasic.Strings.Right(Rxdat, 1))
            If LastCh = &H3 Then
                Dim Cn1 As Short
                Dim Cn2 As Short
                ' ACK is sent back before the reply is parsed.
                Me.SerialPort1.Write(Chr(&H6))
                ' The value is the hex text between the first comma and the first semicolon of
                ' Rxdat.
                Cn1 = InStr(Rxdat, ",") + 1  'データの開始行位置を読む
                Cn2 = InStr(Rxdat, ";") - 1  'データの終了行位置を読む
                Dim sd As String = Mid(Rxdat, Cn1, Cn2 - Cn1 + 1)
                Dim vald As Long = CLng("&H" & Mid(Rxdat, Cn1, Cn2 - Cn1 + 1))
                ' Ids of 1000 and up carry 32-bit values and lower Ids 16-bit ones; an unsigned
                ' reading above the signed maximum is wrapped negative, so FFFE becomes 65534 −
                ' 65536 = −2.
                If Id >= 1000 Then
                    If vald > 2147483647 Then
                        DataGet = vald - 4294967296
                    Else
                        DataGet = vald
                    End If
                Else
                    If vald > 32767 Then
                        DataGet = vald - 65536
                    Else
                        DataGet = vald
                    End If
                End If

            ElseIf LastCh = &H15 Then
                ComNG = True
                OnLineD = False
                ComerrID = -77777
                Return 0
            ElseIf LastCh = &H6 Then
                OnLineD = False
                ComerrID = -66666
                Return 0
            Else
                ComerrID = -88888
                OnLine = False
                OnLineD = False
                DataGet = 0
                ComErr()

            End If

        Catch ex As Exception
            If iIIIview.TicTimer.Enabled = True Then
                iIIIview.TicTimer.Enabled = False
            End If
            iIIIview.Message.Text = "DataGet Exception."
            ComerrID = -88888
            DataGet = 0
            ComErr()
        End Try
    End Function
    ''' <summary>
    ''' Writes Data to the device under Id after checking that it fits; Data is ByRef and is
    ''' overwritten with the device's current value when it does not fit.
    ''' </summary>
    Public Sub DataSet(ByRef Dev As String, ByRef Id As Integer, ByRef Data As String)
        ComCmd = 2   'ｶｳﾝﾀをセット
        ' TicTimer stays off for the whole write and is turned back on at the end only if the link
        ' is still online.
        If iIIIview.TicTimer.Enabled = True Then
            iIIIview.TicTimer.Enabled = False
        End If
        If ComNG = True Then
            If OnLine = False Then Exit Sub
        End If
        ReTry = True
        TempOK = True
        Try
            ' The range is ±2147483647 for Ids of 1000 and up and ±32767 below; text that CLng
            ' cannot convert also fails.
            If Id >= 1000 Then
                If CLng(Data) > 2147483647 Or CLng(Data) < -2147483647 Then TempOK = False
            Else
                If CLng(Data) > 32767 Or CLng(Data) < -32767 Then TempOK = False
            End If
        Catch ex As Exception
            TempOK = False
        End Try
        If TempOK = False Then
            MsgBox("Number is overflow. Prease retry.", MsgBoxStyle.Exclamation)
            ' Reads the current value back into Data, passing AxisNo as the Dev argument.
            Data = DataGet(AxisNo, Id)
            If iIIIview.TicTimer.Enabled = False AndAlso OnLine = True Then
                iIIIview.TicTimer.Enabled = True
            End If
            Exit Sub
        End If

        Try
            Do
                ComChk = False
                If Id >= 1000 Then   '32ビットデータの場合
                    ' The value is sent as two's-complement hex, 8 digits for 32-bit Ids and 4 for
                    ' the rest; Id 5 with Data "-1" gives "20005,FFFF;", since Hex(-1) is FFFFFFFF
                    ' and only the last four digits are kept.
                    Txdat = "2" & Strings.Right("000" + Hex(Id), 4) & "," & Strings.Right("0000000" + Hex(CInt(Data)), 8) & ";"
                Else
                    Txdat = "2" & Strings.Right("000" + Hex(Id), 4) & "," & Strings.Right("000" + Hex(CInt(Data)), 4) & ";"
                End If

                Tx = Chr(&H2) & Txdat & CheckSum(Txdat) & Chr(&H3)
                ' The reply goes to Rx because ComCmd 2 makes the handler expect a single ACK or
                ' NAK.
                Rx = ""
                Me.SerialPort1.Write(Tx)
                cnt = 0
                ComTimer.StartTimer()
                Do Until Threading.Volatile.Read(ComChk)
                    If cnt > 100 Then
                        ComOK = False
                        ComNG = True
                        OnLineD = False
                        Rx = " "
                        ComTimer.StopTimer()
                        Exit Do
                    End If
                Loop

                If ComOK = True Then
                    Exit Do
                Else
                    If ReTry = False Then  '再入力有 ==> 再入力無
                        ComerrID = -22222
                        iIIIview.Message.Text = "DataSet time out."
                        ComErr()
                        Exit Sub
                    End If
                    ReTry = False
                End If
            Loop
        Catch ex As Exception
            If iIIIview.TicTimer.Enabled = True Then
                iIIIview.TicTimer.Enabled = False
            End If
            iIIIview.Message.Text = "DataSet Exception."
            ComErr()
        End Try
        Threading.Thread.Sleep(10)
        If iIIIview.TicTimer.Enabled = False AndAlso OnLine = True Then
            iIIIview.TicTimer.Enabled = True
        End If
        Exit Sub
    End Sub

    Private Sub DataAccess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs on the serial port's worker thread and ends the wait in the sending method by setting
    ''' ComChk, last, once the flags that the sending method reads next are set. What it shows on the
    ''' form runs on the form's own thread (ComErrOnMainForm).
    ''' </summary>
    Public Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            Select Case ComCmd
                Case 1
                    ' Chunks are appended because a reply can arrive over several events; the wait
                    ' ends only once the last character is ETX or NAK, and other chunks leave
                    ' ComChk False.
                    Rxdat = Rxdat + Me.SerialPort1.ReadExisting()
                    LastCh = Asc(Microsoft.VisualBasic.Strings.Right(Rxdat, 1))
                    If LastCh = &H15 Then
                        OnLine = False
                        ComErrOnMainForm("1:DataRecieve NAK.")
                        Threading.Volatile.Write(ComChk, True)
                    ElseIf LastCh = &H3 Then
                        ComTimer.StopTimer()
                        ComOK = True
                        ComNG = False
                        OnLine = True
                        Threading.Volatile.Write(ComChk, True)
                    End If
                Case 2
                    ' Each event replaces Rx, since a single ACK or NAK is expected here.
                    Rx = Me.SerialPort1.ReadExisting()
                    LastCh = Asc(Microsoft.VisualBasic.Strings.Right(Rx, 1))
                    If LastCh = &H15 Then
                        ' ComOK is set on NAK too, so DataSet's loop ends without a resend, and
                        ' the error reaches the user through ComErrOnMainForm.
                        ComOK = True
                        ComNG = True
                        ComErrOnMainForm("2:DataRecieve NAK.")
                        Threading.Volatile.Write(ComChk, True)
                    ElseIf LastCh = &H6 Then
                        ComTimer.StopTimer()
                        ComOK = True
                        ComNG = False
                        OnLine = True
                        Threading.Volatile.Write(ComChk, True)
                    Else
                        ' ComChk is not set here, so DataSet keeps waiting until cnt exceeds 100.
                        ComerrID = -100000
                        ComErrOnMainForm("DataRecieve Exception2.")
                    End If

            End Select
        Catch ex As Exception
            ComErrOnMainForm("DataRecieve Exception.")
        End Try
    End Sub
    ''' <summary>
    ''' Shows text in Message and runs ComErr (which also stops polling) on the main form's thread.
    ''' On the port's thread the form's default instance would be a new, hidden form of that thread,
    ''' and the shown form's controls can't be changed there.
    ''' </summary>
    Private Sub ComErrOnMainForm(ByVal text As String)
        ' BeginInvoke queues the work on the thread that owns the open form and returns at once,
        ' so the port's thread is not held while the form updates.
        Application.OpenForms("iIIIview").BeginInvoke(New MethodInvoker(Sub()
                                                                            iIIIview.Message.Text = text
                                                                            ComErr()
                                                                        End Sub))
    End Sub
    ''' <summary>
    ''' Puts everything into the offline state: it stops ComTimer and TicTimer, clears OnLine, which
    ''' DataGet and DataSet check before sending, and shows ComButtun1 unchecked and red.
    ''' </summary>
    Public Sub ComErr()
        ComTimer.StopTimer()

        OnLine = False
        If iIIIview.TicTimer.Enabled = True Then
            iIIIview.TicTimer.Enabled = False
        End If
        iIIIview.ComButtun1.CheckState = CheckState.Unchecked
        iIIIview.ComButtun1.BackColor = Color.Red
    End Sub

End Class
