''' <summary>The debug tab and the ID list window, against the drive stand-in.</summary>
Public Class DebugTabTests

    <Fact>
    Public Sub RowWatchesAnIdAndWritesItsValueInEitherBase()
        Ui.Online(Sub(form)
                      ' Tab index 1 is the debug tab, whose rows Tid, Tidc, Tid10 and Tid16 are
                      ' used below.
                      form.TabPage.SelectedIndex = 1
                      Try
                          Ui.Store(100, 9)
                          ' "0100" is shown back as "100" with the caption of that ID, and the
                          ' poll then fills the decimal box and the four-digit hex box from ID
                          ' 100.
                          Ui.Type(form.Tid(0), "0100", ChrW(13))
                          Assert.Equal("100", form.Tid(0).Text)
                          Assert.Equal("Drive Status", form.Tidc(0).Text)
                          Ui.Poll(form)
                          Assert.Equal("9", form.Tid10(0).Text)
                          Assert.Equal("0009", form.Tid16(0).Text)

                          ' -2 typed in decimal shows in hex as FFFE, its 16-bit two's complement,
                          ' and "1f" typed in hex is written as 31 and shown back in decimal.
                          Ui.Type(form.Tid10(0), "-2", ChrW(13))
                          Assert.Equal(-2, Ui.Held(100))
                          Assert.Equal("FFFE", form.Tid16(0).Text)
                          Ui.Type(form.Tid16(0), "1f", ChrW(13))
                          Assert.Equal(31, Ui.Held(100))
                          Assert.Equal("31", form.Tid10(0).Text)
                          ' Cancel reloads what the drive holds.
                          Ui.Type(form.Tid10(0), "77", "5"c)
                          ' No Enter follows "775", so nothing is written, and Cancel restores the
                          ' 31 the drive holds.
                          form.Cancel1.PerformClick()
                          Assert.Equal("31", form.Tid10(0).Text)

                          ' Six bad entries bring one box each: 4097 as an ID and letters in
                          ' either value box give "Invalid Data.", letters as an ID ask for a
                          ' number, and 40000 and 1e30 both overflow.
                          Dim said = Ui.Answering(DialogResult.OK, Sub()
                                                                      Ui.Type(form.Tid(1), "4097", ChrW(13))
                                                                      Ui.Type(form.Tid(1), "abc", ChrW(13))
                                                                      Ui.Type(form.Tid10(0), "x", ChrW(13))
                                                                      Ui.Type(form.Tid16(0), "xyz", ChrW(13))
                                                                      Ui.Type(form.Tid10(0), "40000", ChrW(13))
                                                                      Ui.Type(form.Tid10(0), "1e30", ChrW(13))
                                                                  End Sub)
                          Assert.Equal({"Invalid Data.", "Prease input number.", "Invalid Data.", "Invalid Data.", "Number is overflow. Prease retry.", "Number is overflow. Prease retry."}, said)
                          ' After the errors the monitor still runs, ID 100 keeps 31, and the
                          ' rejected ID leaves row 1 empty.
                          Assert.True(form.TicTimer.Enabled)
                          Assert.Equal(31, Ui.Held(100))
                          Assert.Equal("31", form.Tid10(0).Text)
                          Assert.Equal("", form.Tid(1).Text)
                      Finally
                          ' Row 0 is emptied and polled once before the tab changes, so the row
                          ' holds no ID for later tests.
                          form.Tid(0).Text = ""
                          Ui.Poll(form)
                          form.TabPage.SelectedIndex = 0
                          Ui.Store(100, 0)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub IdListPicksTheRowsId()
        Ui.Online(Sub(form)
                      form.TabPage.SelectedIndex = 1
                      Try
                          ' Bid(3) opens the ID list for row 3, and the poll runs while the list
                          ' is open.
                          form.Bid(3).PerformClick()
                          ' The monitor goes on while the list is open.
                          Ui.Poll(form)
                          Dim list = Global.gallaLix.My.MyProject.Forms.DrvIdListview
                          Assert.Equal("1002", list.Lid(133).Text)
                          ' A label has no PerformClick, so Ui.Raise raises Click; clicking the
                          ' caption of entry 133 hides the list and puts its ID 1002 in row 3
                          ' along with its caption.
                          Ui.Raise(list.Lidc(133), "Click", EventArgs.Empty)
                          Assert.False(list.Visible)
                          Assert.Equal("1002", form.Tid(3).Text)
                          Assert.Equal("Target Position[Pulse]", form.Tidc(3).Text)
                          form.Bid(3).PerformClick()
                          ' The list is reached again through its default instance, and clicking
                          ' the ID label of entry 141 works too, giving 189.
                          Ui.Raise(Global.gallaLix.My.MyProject.Forms.DrvIdListview.Lid(141), "Click", EventArgs.Empty)
                          Assert.Equal("189", form.Tid(3).Text)
                      Finally
                          form.Tid(3).Text = ""
                          Ui.Poll(form)
                          form.TabPage.SelectedIndex = 0
                      End Try
                  End Sub)
    End Sub
End Class
