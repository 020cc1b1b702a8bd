' Lets the user edit numbered data values for an axis through parallel rows of ID, decimal and hex
' text boxes, and write them to the device. Key presses in a decimal or hex box go to DataInp,
' which tracks the row being edited in a shared index (-1 when none), writes on Enter through
' DataAccess.DataSet, and restores the row on Escape, error or a switch to another row.
' DebCancelDt reloads a row from DataAccess.DataGet and fills both boxes, so the two stay in step.
' The Dec16 flag must match the order of the box arrays passed in, because it decides which box
' receives the hex text.
Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form

#Region "Input Number Entry for repetition point No. file in ID#"

    ''' <summary>
    ''' Clearing Dec16 tells DataInp that the typed box holds decimal text, so Tid10 is passed as
    ''' the typed array and Tid16 as the mirror array.
    ''' </summary>
    Public Sub Tid10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not OnLine Then Exit Sub

        Dec16 = False
        Tidflg = True
        DataInp(sender, e, Tid, Tid10, Tid16, ChOndtd)
    End Sub


    Public Sub Tid16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not OnLine Then Exit Sub

        Dec16 = True
        Tidflg = True
        DataInp(sender, e, Tid, Tid16, Tid10, ChOndtd)
    End Sub

    ''' <summary>
    ''' chdtl is passed ByRef, so the edited-row index written here stays in the caller's field,
    ''' such as ChOndtd, between key presses.
    ''' </summary>
    Public Sub DataInp(ByRef sender As Object, ByRef e As System.Windows.Forms.KeyPressEventArgs, _
    ByRef sendid As Object, ByRef senddtm As Object, ByRef senddts As Object, ByRef chdtl As Object)

        ' Change Teaching data 

        Selectline = GetIndex(sender, senddtm)

        ' Moving to a new row first reloads the previous row's stored value, so any unsent text
        ' there is discarded.
        If chdtl < 0 Then
            chdtl = Selectline
        ElseIf chdtl <> Selectline Then
            DebCancelDt(chdtl, sendid, senddtm, senddts)
            chdtl = Selectline
        Else
            senddts(chdtl).BackColor() = Color.Beige
        End If

        ' A row with no ID cannot be written, so editing ends and the index goes back to -1.
        If sendid(chdtl).Text = "" Then
            chdtl = -1                              ' No Data
            Exit Sub
        Else
            senddtm(chdtl).BackColor() = Color.GreenYellow     ' display color
        End If

        If e.KeyChar = Chr(13) Then
            If sendid(chdtl).Text = "" Then
                Exit Sub
            Else
                TempOK = True                            ' Temp. Calc start
            End If

            If senddtm(chdtl).text() = "" Then Exit Sub

            ' On failure Convert16to10 returns the text "ERROR" rather than raising an error.
            If Dec16 = True Then
                DecData16 = senddtm(chdtl).text()
                DecData = Convert16to10(DecData16)
                If DecData = "ERROR" Then
                    MsgBox("Invalid Data.", MsgBoxStyle.Exclamation)
                    DebCancelDt(chdtl, sendid, senddtm, senddts)
                    Exit Sub
                End If
            Else
                DecData = senddtm(chdtl).text()
                If Not IsNumeric(DecData) Then
                    MsgBox("Invalid Data.", MsgBoxStyle.Exclamation)
                    DebCancelDt(chdtl, sendid, senddtm, senddts)
                    Exit Sub
                End If
            End If

            If TempOK = False Then
                MsgBox("Number is overflow. Prease retry.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            DecID = sendid(chdtl).Text()
            ' The value goes to the device before the display changes, so the boxes only show it
            ' if ComNG is not set afterwards.
            DataAccess.DataSet(AxisNo, DecID, DecData)
            chid = CInt(DecID)
            chdt = CInt(DecData)

            If ComNG Then
                MsgBox("Wrong data. Prease retry.", MsgBoxStyle.Exclamation)
                DecData16 = Convert10to16(DecData)
                DebCancelDt(chdtl, sendid, senddtm, senddts)
                Exit Sub
            End If

            ' Data Display

            senddtm(chdtl).BackColor() = Color.Beige

            ' With Dec16 set, the typed box is the hex one, so it receives the Moni16 text and the
            ' mirror box gets the decimal. For example, ID "1200" passes True as Moni16's second
            ' argument.
            If Dec16 = True Then
                senddtm(chdtl).text() = Moni16(DecData, CDbl(DecID) >= 1000)
                senddts(chdtl).Text() = DecData
            Else
                senddts(chdtl).text() = Moni16(DecData, CDbl(DecID) >= 1000)
                senddtm(chdtl).Text() = DecData
            End If

            ' Resetting the index means the next key press in any row starts a new edit.
            chdtl = -1
        ElseIf e.KeyChar = Chr(27) Then
            DebCancelDt(chdtl, sendid, senddtm, senddts)
        End If

    End Sub
#End Region

#Region "Teaching Cancel process"

    ''' <summary>
    ''' Clearing Dec16 before the reload matches the Tid10/Tid16 order passed, so decimal text lands
    ''' in Tid10.
    ''' </summary>
    Public Sub Cancel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel1.Click
        ' Teaching Cancel click
        ' Data Reload
        DebCancelID(ChOn)
        Dec16 = False
        DebCancelDt(ChOndtd, Tid, Tid10, Tid16)

    End Sub

    Public Sub Cancel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel2.Click
        ' Teaching Cancel click
        ' Data Reload
        Dec16 = False
        DebCancelDt(ChOndtp, TP_ID, TP_ID10, TP_ID16)

    End Sub

    ''' <summary>
    ''' Shows the stored selection for one ID row, or blanks it if none is selected, then sets the
    ''' caller's index to -1.
    ''' </summary>
    Public Sub DebCancelID(ByRef line As Integer)

        ' ID Select Data reload

        Dim ua As Color

        If line < 0 Then Exit Sub

        If SelID(line) = False Then
            Tid(line).Text() = ""
        Else
            Tid(line).Text() = CStr(SelectId(line))
            Tidc(line).Text() = TestCont(TestDIM(SelectId(line)))
            Tid(line).BackColor() = Color.Beige
            Tidc(line).BackColor() = Color.Beige
        End If
        line = -1

    End Sub

    Public Sub DebCancelDt(ByRef line As Integer, ByRef sendid As Object, ByRef senddtm As Object, ByRef senddts As Object)

        ' Teaching Data cancel process 
        Dim id As Integer


        If line < 0 Then Exit Sub
        senddtm(line).BackColor() = Color.Beige
        senddts(line).BackColor() = Color.Beige
        DecID = sendid(line).Text()
        ' The box text is ignored; the value shown after a cancel always comes from DataGet for
        ' the current AxisNo.
        id = DataAccess.DataGet(AxisNo, DecID)
        DecData = CStr(id)
        DecData16 = Moni16(DecData, CDbl(DecID) >= 1000)
        ' Dec16 must be set to match the argument order, or the decimal and hex texts land in the
        ' wrong boxes.
        If Dec16 = True Then
            senddtm(line).Text() = DecData16
            senddts(line).Text() = DecData
        Else
            senddtm(line).Text() = DecData
            senddts(line).Text() = DecData16
        End If

        line = -1

    End Sub



#End Region
End Class
