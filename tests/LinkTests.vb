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
               End Sub)
    End Sub
End Class
