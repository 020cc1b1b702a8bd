' Debug-monitor rows, device parameter commands and parameter-file transfer, all built on
' DataAccess.DataSet/DataGet against the current AxisNo. Each device command follows one pattern:
' return if OnLine is False, ask for confirmation, stop TicTimer, write a command value to an ID,
' wait, read status ID 101 and report on it, then restart TicTimer. Fileload and Filesave move
' parameters between a .tscs text file and the driver, showing progress in SaveDataview.
' Tid_KeyPress edits the ID in a monitor row and marks the row in SelID, and DebugMon then
' refreshes that row with live values. ChOn holds the row being edited, or -1 when no row is being
' edited.
Imports System.Math
Imports System.Threading
Imports System.IO
Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form

#Region " Debug Monitor control "

    ''' <summary>
    ''' Refreshes monitor rows Strt to Stp. Rows marked in SelID that have an ID show its name,
    ''' decimal value and Moni16 form, and rows without an ID are cleared to LightSteelBlue. The row
    ''' under edit (ChOn) and the ChOndtd row are left as they are, and the ChOndtp row is skipped.
    ''' </summary>
    Sub DebugMon(ByVal Strt As Integer, ByVal Stp As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        For i = Strt To Stp
            ''monitor 
            If (i = ChOn And Tid(i).Text <> "") Or i = ChOndtd Then
                SelIDon = True
            ElseIf i = ChOndtp Then
                Continue For
            ElseIf SelID(i) = True Then
                If Tid(i).Text <> "" Then
                    SelIDon = True
                    Tid(i).BackColor = Color.Beige
                    Tidc(i).BackColor = Color.Beige
                    Tid10(i).BackColor = Color.Beige
                    Tid16(i).BackColor = Color.Beige
                    DecID = Tid(i).Text
                    Tidc(i).Text = TestCont(TestDIM(DecID))
                    ' DecID holds the row text and is passed as the ID to read; the DecID >= 1000
                    ' test picks the Moni16 variant.
                    TempM = DataAccess.DataGet(AxisNo, DecID)
                    Tid10(i).Text = TempM
                    Tid16(i).Text = Moni16(TempM, DecID >= 1000)
                Else
                    ' A selected row whose ID text was cleared is deselected, and ChOn is reset to
                    ' -1 so the next keypress starts a fresh edit.
                    SelID(i) = False
                    ChOn = -1
                    Tid(i).BackColor = Color.LightSteelBlue
                    Tidc(i).BackColor = Color.LightSteelBlue : Tidc(i).Text = ""
                    Tid10(i).BackColor = Color.LightSteelBlue : Tid10(i).Text = ""
                    Tid16(i).BackColor = Color.LightSteelBlue : Tid16(i).Text = ""
                End If
            Else
                Tid(i).BackColor = Color.LightSteelBlue
                Tidc(i).BackColor = Color.LightSteelBlue : Tidc(i).Text = ""
                Tid10(i).BackColor = Color.LightSteelBlue : Tid10(i).Text = ""
                Tid16(i).BackColor = Color.LightSteelBlue : Tid16(i).Text = ""
            End If
        Next
        ''Monitoring Active.
        If SelIDon = True Then
            For j = 0 To 5
                TidL(j).BackColor = Color.Beige
            Next
        ElseIf Strt <> 0 Then
            For k = 0 To 5
                TidL(k).BackColor = Color.LightSteelBlue
            Next
        End If
    End Sub

#End Region

#Region " > Data SAVE"

    ''' <summary>
    ''' One handler serves all three save buttons, so each goes through the same confirmation in
    ''' SaveData.
    ''' </summary>
    Public Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
       Handles SaveButtun.Click, SaveButtun3.Click, SaveButtun2.Click
        SaveData()
    End Sub

#End Region

#Region " > Data INIT and READ"

    Public Sub initButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitButtun.Click
        InitData()
    End Sub

    Public Sub loadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButtun.Click
        LoadData()
    End Sub

    ''' <summary>
    ''' Asks the device to store its parameters by writing 1 to ID 71, waiting 50 ms and reading
    ''' status ID 101. Status 8 with ID 189 equal to 888 is accepted and clicks CsvCmd(3), while any
    ''' other ID 189 value is shown as the invalid ID. Status 9 reports a failure.
    ''' </summary>
    Public Sub SaveData()
        Dim Reply As DialogResult
        Dim temp As Integer
        Dim TempStr As String
        If OnLine = False Then
            Exit Sub
        End If
        ' Button2 makes No the default, so pressing Enter does not start the command.
        Reply = MessageBox.Show("Parameters save？", "Question", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
             MessageBoxDefaultButton.Button2)
        If Reply = DialogResult.No Then
            Exit Sub
        End If

        ' TicTimer is stopped for the whole exchange and restarted at the end on every path past
        ' the confirmation.
        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If
        Call DataAccess.DataSet(AxisNo, 71, 1)
        ' The 50 ms pause comes before status ID 101 is read back. TempA and temp0 are form fields
        ' shared with the other commands.
        Thread.Sleep(50)
        TempA = DataAccess.DataGet(AxisNo, 101)
        If TempA = 8 Then
            temp0 = DataAccess.DataGet(AxisNo, 189)
            If temp0 <> 888 Then
                MsgBox("Invalid Data. ID" & temp0, MsgBoxStyle.Exclamation)
            Else
                Message.Text = ""
                CsvCmd(3).PerformClick()
            End If
        ElseIf TempA = 9 Then
            MsgBox("Parameters save failure. ", MsgBoxStyle.Exclamation)
        Else
            Message.Text = ""
        End If
        If TicTimer.Enabled = False Then
            TicTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as SaveData with command ID 70. Status 8 always reports the ID read from 189,
    ''' status 9 reports a failure, and any other status is silent.
    ''' </summary>
    Public Sub InitData()
        Dim Reply As DialogResult
        Dim temp As Integer
        Dim TempStr As String
        If OnLine = False Then
            Exit Sub
        End If
        Reply = MessageBox.Show("Parameters initialize？", "Question", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
             MessageBoxDefaultButton.Button2)
        If Reply = DialogResult.No Then
            Exit Sub
        End If
        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If

        Call DataAccess.DataSet(AxisNo, 70, 1)
        Thread.Sleep(50)
        TempA = DataAccess.DataGet(AxisNo, 101)
        If TempA = 8 Then
            temp0 = DataAccess.DataGet(AxisNo, 189)
            MsgBox("Invalid Data. ID" & temp0, MsgBoxStyle.Exclamation)
        ElseIf TempA = 9 Then
            MsgBox("Parameters Initialize failure. " & vbCrLf & _
             "If you repeat the case was, please contact our sales.", MsgBoxStyle.Exclamation)
        End If
        If TicTimer.Enabled = False Then
            TicTimer.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as InitData with command ID 73.
    ''' </summary>
    Public Sub LoadData()
        Dim Reply As DialogResult
        Dim temp As Integer
        Dim TempStr As String
        If OnLine = False Then
            Exit Sub
        End If
        Reply = MessageBox.Show("Parameters read？", "Question", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
             MessageBoxDefaultButton.Button2)
        If Reply = DialogResult.No Then
            Exit Sub
        End If
        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If

        Call DataAccess.DataSet(AxisNo, 73, 1)
        Thread.Sleep(50)
        TempA = DataAccess.DataGet(AxisNo, 101)
        If TempA = 8 Then
            temp0 = DataAccess.DataGet(AxisNo, 189)
            MsgBox("Invalid Data. ID" & temp0, MsgBoxStyle.Exclamation)
        ElseIf TempA = 9 Then
            MsgBox("Parameters load failure. " & vbCrLf & _
             "If you repeat the case was, please contact our sales.", MsgBoxStyle.Exclamation)
        End If

        If TicTimer.Enabled = False Then
            TicTimer.Enabled = True
        End If

    End Sub

#End Region

#Region " > Data CSV I/O"

    ''' <summary>
    ''' Reads a .tscs file in the layout Filesave writes and sends each ID/value pair to the device.
    ''' The first line, the timestamp, is skipped, and at most 61 data lines are read, stopping
    ''' early at an empty line.
    ''' </summary>
    Sub Fileload()
        Dim cnt As Integer
        Dim Dataerr As Boolean = False
        Dim TnowcntR, TnewcntR As Byte
        Dim SDID, LDID As String
        Dim tempstr As String = ""
        Dim TempA As Integer

        If OnLine = False Then
            Exit Sub
        End If

        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If

        DataDownload.Filter = "Parameter File (*.tscs)|*.tscs"
        DataSave.Filter = "Parameter File (*.tscs)|*.tscs"
        Try
            DataDownload.FileName = "au9290.tscs"
            ' Cancelling the dialog must restart TicTimer, since it was stopped above.
            If DataDownload.ShowDialog <> Windows.Forms.DialogResult.OK Then
                TicTimer.Enabled = True
                Exit Sub
            End If
            ' DataSave gets the same name, so a later save proposes the file just loaded.
            DataSave.FileName = DataDownload.FileName
            FileOpen(1, DataDownload.FileName, OpenMode.Input)
            SaveDataview.Text = "PC → Driver loading"
            SaveDataview.Show()
            tempstr = LineInput(1)
            For cnt = 0 To 60
                tempstr = LineInput(1)
                If tempstr = "" Then
                    Exit For
                End If
                ' Lines look like "0012","         345","name", as written by WriteLine.
                ' Mid(...,2,5) gives 0012" and removing the quote leaves the ID. Substring(7)
                ' starts at the value's opening quote, and Left 14 takes that quote, the 12 padded
                ' characters and the closing quote. Removing the quotes leaves a space-padded
                ' number that IsNumeric still accepts.
                SDID = Mid(tempstr, 2, 5)
                SDID = SDID.Replace(ControlChars.Quote, "")
                LDID = tempstr.Substring(7)
                LDID = Microsoft.VisualBasic.Left(LDID, 14)
                LDID = LDID.Replace(ControlChars.Quote, "")
                If IsNumeric(LDID) Then
                    TempA = CType(LDID, Integer)
                Else
                    ' A non-numeric value stops the whole load, and lines already sent stay
                    ' written to the device.
                    MsgBox("Invalid Data.", MsgBoxStyle.Exclamation)
                    FileClose(1)
                    SaveDataview.Close()
                    TicTimer.Enabled = True
                    ' Exit Try skips the rest of the Try block but still reaches the tab
                    ' re-selection below.
                    Exit Try
                End If
                DataAccess.DataSet(AxisNo, SDID, TempA)
                ' Progress for cnt = 30 is 30/60*100 = 50, then 50/10 = 5, so the label shows 50.
                ' CType rounds, so cnt = 1 gives 2 percent but a label of 0.
                TnowcntR = CType(cnt / 60 * 100, Byte)
                TnewcntR = CType(TnowcntR / 10, Byte)
                SaveDataview.Saveper.Text = TnewcntR * 10
                SaveDataview.SaveProg.Value = TnowcntR
                SaveDataview.Update()
            Next
            Thread.Sleep(100)
            FileClose(1)
            SaveDataview.Close()
            If TicTimer.Enabled = False Then
                TicTimer.Enabled = True
            End If
        Catch ex As Exception
            MsgBox("Data load is failed.", MsgBoxStyle.Exclamation)
            FileClose(1)
            SaveDataview.Close()
            TicTimer.Enabled = True
        End Try
        ' Setting -1 and then the old index changes SelectedIndex twice, so selection-change
        ' handling runs again for the same page and it can show the loaded values.
        ParaNo = TabPage.SelectedIndex
        TabPage.SelectedIndex = -1
        TabPage.SelectedIndex = ParaNo
    End Sub

    ''' <summary>
    ''' Writes a timestamp line, then one line for each index 0 to 265 of TestContID/TestCont. Each
    ''' line holds the 4-digit ID, the device value right-aligned to 12 characters, and the name,
    ''' each quoted by WriteLine.
    ''' </summary>
    Sub Filesave()
        Dim cnt As Integer
        Dim TnowcntR, TnewcntR As Integer
        Dim NowDate As Object
        Dim LDID, SDID, tempstr As String
        Dim TempA As Integer

        If OnLine = False Then
            Exit Sub
        End If

        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If

        DataDownload.Filter = "Parameter File  (*.tscs)|*.tscs"
        DataSave.Filter = "Parameter File  (*.tscs)|*.tscs"
        DataSave.FileName = "au9290.tscs"

        If DataSave.ShowDialog <> Windows.Forms.DialogResult.OK Then
            TicTimer.Enabled = True
            Exit Sub
        End If
        DataDownload.FileName = DataSave.FileName
        Try
            FileOpen(1, DataDownload.FileName, OpenMode.Output)
            SaveDataview.Text = "Driver → PC Saving"
            SaveDataview.Show()
            NowDate = Date.Now
            WriteLine(1, NowDate)
            For cnt = 0 To 265
                LDID = TestContID(cnt)
                SDID = TestCont(cnt)
                TempA = SDID.Length
                tempstr = DataAccess.DataGet(AxisNo, LDID)
                ' Left-pads the ID to four digits, so 12 becomes "0012", which keeps the fixed
                ' positions that Fileload parses.
                LDID = Microsoft.VisualBasic.Right("0000" & CType(TestContID(cnt), String), 4)
                WriteLine(1, LDID, RSet(tempstr, 12), SDID)
                ' cnt = 132 gives 132/265*100 ≈ 49.8, which rounds to 50 and gives a label of 50.
                TnowcntR = CType(cnt / 265 * 100, Integer)
                TnewcntR = CType(TnowcntR / 10, Integer)
                SaveDataview.Saveper.Text = TnewcntR * 10
                SaveDataview.SaveProg.Value = TnowcntR
                SaveDataview.Update()
                ' Repaints the form while the loop holds the UI thread.
                Me.Update()
            Next
            Thread.Sleep(200)
            FileClose(1)
            SaveDataview.Close()
            If TicTimer.Enabled = False Then
                TicTimer.Enabled = True
            End If

        Catch ex As Exception
            MsgBox("Data Save is failed.", MsgBoxStyle.Exclamation)
            FileClose(1)
            SaveDataview.Close()
            TicTimer.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Spec selects the history command: 0 writes 0 to ID 72, 1 writes 9 to ID 72 after a second
    ''' confirmation, and 2 writes 1 to ID 74. Any other value returns without a prompt. The command
    ''' ID and value pass through the shared DecID and DecData fields.
    ''' </summary>
    Public Sub HistoryCtrl(ByVal Spec As Object)
        Dim Reply As DialogResult
        Dim TempMSG As String
        Dim Reply2 As DialogResult
        Dim temp As Integer

        If OnLine = False Then
            Exit Sub
        End If

        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If

        If Spec = 0 Then
            TempMSG = "Alarm history save ？"
            DecID = 72
            DecData = 0
        ElseIf Spec = 1 Then
            TempMSG = "Alarm history erase ？"
            DecID = 72
            DecData = 9
        ElseIf Spec = 2 Then
            TempMSG = "Alarm history read ？"
            DecID = 74
            DecData = 1
        Else
            Exit Sub
        End If
        Reply = MessageBox.Show(TempMSG, "Question", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
             MessageBoxDefaultButton.Button2)

        ' Declining restarts TicTimer here, since it was stopped above.
        If Reply = DialogResult.No Then
            TicTimer.Enabled = True
            Exit Sub
        End If
        If Spec = 1 Then
            Reply2 = MessageBox.Show("It can not be undone," & vbCrLf & "What should I do it even?", _
            "Confirmation", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
             MessageBoxDefaultButton.Button2)
            If Reply2 = DialogResult.No Then
                TicTimer.Enabled = True
                Exit Sub
            End If
        End If

        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If

        Call DataAccess.DataSet(AxisNo, DecID, DecData)
        ' After an erase while tab 3 is showing, re-selecting the tab lets that page show the
        ' erased history.
        If Spec = 1 And TabPage.SelectedIndex = 3 Then
            TabPage.SelectedIndex = -1
            TabPage.SelectedIndex = 3
        End If

        Thread.Sleep(50)
        TempA = DataAccess.DataGet(AxisNo, 101)
        If TempA = 8 Then
            temp0 = DataAccess.DataGet(AxisNo, 189)
            MsgBox("Invalid Data. ID" & temp0, MsgBoxStyle.Exclamation)
        ElseIf TempA = 9 Then
            MsgBox("Parameters save failure. " & vbCrLf & _
             "If you repeat the case was, please contact our sales.", MsgBoxStyle.Exclamation)
        End If
        If TicTimer.Enabled = False Then
            TicTimer.Enabled = True
        End If

    End Sub

    Public Sub HistorySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistorySave.Click
        HistoryCtrl(0)
    End Sub

    Public Sub HistoryLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryLoad.Click
        HistoryCtrl(2)
    End Sub

    Public Sub HistoryClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryClear.Click
        HistoryCtrl(1)
    End Sub

#End Region

#Region " > Debugger Choice and Setup"

#Region " Debug On_Off "

    ''' <summary>
    ''' Calls DataAccess.ComSel, then selects the first COMbox entry if there is one. An empty
    ''' COMbox text is flagged red with "No Port."
    ''' </summary>
    Public Sub PortOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortOpen.Click
        DataAccess.ComSel(ComCmd, "F")
        If COMbox.Items.Count > 0 Then
            COMbox.SelectedIndex = 0
        End If
        If COMbox.Text = "" Then
            Message.Text = "No Port."
            COMbox.BackColor = Color.Red
        Else
            Message.Text = ""
            COMbox.BackColor = Color.Beige
        End If
    End Sub

#End Region

#End Region

#Region " >DownUpLoad"

    Public Sub FsaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FsaveButton.Click
        Filesave()
    End Sub

    Public Sub FLoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FLoadButton.Click
        Fileload()
    End Sub

#End Region

#Region " >Debug Data"

    ''' <summary>
    ''' Records in Selectline which Bid button was pressed before showing DrvIdListview.
    ''' </summary>
    Public Sub Bid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Selectline = GetIndex(sender, Bid)
        DrvIdListview.Show()
    End Sub

    ''' <summary>
    ''' Any key in a Tid box makes that row the one under edit (ChOn), first cancelling an edit on
    ''' another row, and colours the row GreenYellow. Enter commits the ID and Esc cancels.
    ''' </summary>
    Public Sub Tid_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then
            Exit Sub
        End If
        Selectline = GetIndex(sender, Tid)
        If ChOn < 0 Then
            ChOn = Selectline
        ElseIf ChOn <> Selectline Then
            DebCancelID(ChOn)
            ChOn = Selectline
        End If

        Tid(ChOn).BackColor = Color.GreenYellow
        Tidc(ChOn).BackColor = Color.GreenYellow
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ' With IDHex set, the text is uppercased, converted by Convert16to10 and redisplayed
            ' through Pn16, and any exception cancels the edit.
            If IDHex = True Then
                Try
                    Tid(Selectline).Text = Tid(Selectline).Text.ToUpper
                    InpDt = Convert16to10(Tid(Selectline).Text)
                    Tid(Selectline).Text = Pn16(Tid(Selectline).Text)
                    SelectId(Selectline) = CType(InpDt, Integer)
                    Tidc(Selectline).Text = TestCont(TestDIM(InpDt))
                Catch ex As Exception
                    Call DebCancelID(ChOn)
                    MsgBox("Prease input number.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End Try
            Else
                If IsNumeric(Tid(Selectline).Text) Then
                    ' Decimal IDs must lie in 0..4096 inclusive, so 4097 is rejected. A value like
                    ' 12.6 passes, and CType rounds it to 13, which is written back to the box.
                    If CDbl(Tid(Selectline).Text) < 0 Or CDbl(Tid(Selectline).Text) > 4096 Then
                        Call DebCancelID(ChOn)
                        MsgBox("Invalid Data.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    Else
                        SelectId(Selectline) = CType(Tid(Selectline).Text, Integer)
                        Tid(Selectline).Text = CType(SelectId(Selectline), String)
                        Tidc(Selectline).Text = TestCont(TestDIM(SelectId(Selectline)))
                    End If
                Else
                    Call DebCancelID(ChOn)
                    MsgBox("Prease input number.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            End If
            ' On success the edit ends (ChOn = -1) and the row is marked in SelID, so DebugMon
            ' starts refreshing it.
            ChOn = -1
            SelID(Selectline) = True
            Tid(Selectline).BackColor = Color.Beige
            Tidc(Selectline).BackColor = Color.Beige
            Tid10(Selectline).BackColor = Color.Beige
            Tid16(Selectline).BackColor = Color.Beige
        ElseIf Asc(e.KeyChar) = 27 Then
            DebCancelID(ChOn)
        End If
    End Sub

#End Region

End Class
