''' <summary>
''' The drive link through DataAccess and COM Start, against the drive stand-in on COM1; COM2 has no
''' drive answering.
''' </summary>
Public Class LinkTests

    ''' <summary>Searches the ports, picks port in the list and checks COM Start, as the user does.</summary>
    Friend Shared Sub Connect(ByVal form As iIIIview, Optional ByVal port As String = "COM1")
        form.PortOpen.PerformClick()
        form.COMbox.SelectedItem = port
        form.ComButtun1.Checked = True
    End Sub

    <Fact>
    Public Sub ComStartConnectsAndComStopDisconnects()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   Connect(form)
                   Try
                       Assert.True(galneRaData.OnLine)
                       Assert.Equal(Color.Aqua, form.ComButtun1.BackColor)
                       Assert.True(form.TicTimer.Enabled)
                       Assert.True(Ui.Access.SerialPort1.IsOpen)
                   Finally
                       form.ComButtun1.Checked = False
                   End Try
                   Assert.False(galneRaData.OnLine)
                   Assert.False(form.TicTimer.Enabled)
                   Assert.False(Ui.Access.SerialPort1.IsOpen)
                   Assert.Equal("COM Start", form.ComButtun1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ValuesReadBackWithTheirSign()
        Ui.Online(Sub(form)
                      For Each written In {New With {.Id = 19, .Value = 1234}, New With {.Id = 19, .Value = -2}, New With {.Id = 1001, .Value = -70000}, New With {.Id = 1001, .Value = 70000}}
                          Ui.Store(written.Id, written.Value)
                          Assert.Equal(written.Value, Ui.Held(written.Id))
                      Next
                  End Sub)
    End Sub

    <Fact>
    Public Sub WithNoDriveOrNoPortTheHandshakeFailsAndReadsGiveUp()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   Connect(form, "COM2")
                   Assert.False(form.ComButtun1.Checked)
                   Assert.Equal("ComOpen Time out.", form.Message.Text)
                   Assert.False(Ui.Access.SerialPort1.IsOpen)

                   ' A listed port that is gone by then.
                   Dim said = Ui.Answering(DialogResult.OK, Sub() Ui.WithoutPorts(Sub() form.ComButtun1.Checked = True))
                   Assert.Equal({"No port." & vbCrLf & "Prease check the port."}, said)
                   Assert.False(form.ComButtun1.Checked)

                   Ui.Access.SerialPort1.PortName = "COM2"
                   Ui.Access.SerialPort1.Open()
                   Try
                       galneRaData.OnLine = True
                       Assert.Equal(0, Ui.Access.DataGet(galneRaData.AxisNo, 100))
                       Assert.Equal(-99999, galneRaData.ComerrID)
                       Assert.False(galneRaData.OnLine)
                       Assert.Equal("DataGet Time out.", form.Message.Text)
                   Finally
                       Ui.Access.SerialPort1.Close()
                       form.Message.Text = ""
                   End Try

                   ' A drive that refuses a write: the NAK comes in on the port's thread and still
                   ' reaches the main form, which goes offline.
                   Dim drive = Refusing()
                   Connect(form, "COM2")
                   Assert.True(form.TicTimer.Enabled)
                   Ui.Store(100, 7)
                   drive.Join()
                   Application.DoEvents()
                   Assert.Equal("2:DataRecieve NAK.", form.Message.Text)
                   Assert.False(form.ComButtun1.Checked)
                   Assert.Equal(Color.Red, form.ComButtun1.BackColor)
                   Assert.False(form.TicTimer.Enabled)
                   Assert.False(galneRaData.OnLine)
                   Assert.False(Ui.Access.SerialPort1.IsOpen)
                   form.Message.Text = ""
               End Sub)
    End Sub

    ''' <summary>
    ''' Plays a drive at COM2's far end that answers each read with 0 and refuses the first write
    ''' with NAK, then stops; the returned thread ends then, or after 5 s without a frame. Requests
    ''' left unanswered by the earlier cases are dropped first.
    ''' </summary>
    Private Shared Function Refusing() As Threading.Thread
        Dim drive As New IO.Ports.SerialPort("silent") With {.ReadTimeout = 5000}
        drive.Open()
        drive.DiscardInBuffer()
        Dim plays As New Threading.Thread(Sub()
                                              Try
                                                  Do
                                                      Dim frame = drive.ReadTo(Chr(3))
                                                      Dim request = frame.Substring(frame.IndexOf(Chr(2)) + 1)
                                                      If request.StartsWith("2") Then
                                                          drive.Write(Chr(&H15))
                                                          Exit Do
                                                      End If
                                                      Dim data = "1" & request.Substring(1, 4) & ",0000;"
                                                      drive.Write(Chr(2) & data & DataAccess.CheckSum(data) & Chr(3))
                                                  Loop
                                              Catch ex As TimeoutException
                                              Finally
                                                  drive.Close()
                                              End Try
                                          End Sub)
        plays.Start()
        Return plays
    End Function
End Class
