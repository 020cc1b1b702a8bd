''' <summary>The parameter file, against the drive stand-in.</summary>
Public Class FileTests

    <Fact>
    Public Sub FileHoldsEveryParameterAfterTheTimeAndSendsTheFirstOnesBack()
        Ui.Online(Sub(form)
                      ' ID 5 holds a value that fits 16 bits and ID 1000 one beyond them, so both
                      ' widths go through the file.
                      Ui.Store(5, 123)
                      Ui.Store(1000, -70000)
                      Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".tscs")
                      Try
                          Ui.Answering(DialogResult.OK, Sub() form.FsaveButton.PerformClick(), form.DataSave, file)
                          Dim lines = IO.File.ReadAllLines(file)
                          ' The file has one header line starting with "#" and then one line per
                          ' parameter, 266 in all.
                          Assert.Equal(1 + 266, lines.Length)
                          Assert.StartsWith("#", lines(0))
                          ' Each value is right-aligned in twelve characters ("         123", "
                          ' -70000"); ID 1000 sits at parameter index 256, so a line's place is
                          ' the parameter's index, not its ID.
                          Assert.Equal("""0005"",""         123"",""" & galneRaData.TestCont(5) & """", lines(1 + 5))
                          Assert.Equal("""1000"",""      -70000"",""" & galneRaData.TestCont(256) & """", lines(1 + 256))

                          ' ID 5 is zeroed so that reading 123 back shows the load wrote it; the
                          ' progress window must be closed once the load ends.
                          Ui.Store(5, 0)
                          Ui.Answering(DialogResult.OK, Sub() form.FLoadButton.PerformClick(), form.DataDownload, file)
                          Assert.Equal(123, Ui.Held(5))
                          Assert.False(Global.gallaLix.My.MyProject.Forms.SaveDataview.Visible)

                          ' A value that is no number ends the load, and the monitor goes on.
                          IO.File.WriteAllLines(file, {lines(0), """0005"",""         abc"",""x"""})
                          Dim said = Ui.Answering(DialogResult.OK, Sub() form.FLoadButton.PerformClick(), form.DataDownload, file)
                          Assert.Equal({"Invalid Data."}, said)
                          Assert.True(form.TicTimer.Enabled)
                      Finally
                          ' The temporary file is deleted even when an assert fails.
                          IO.File.Delete(file)
                      End Try
                  End Sub)
    End Sub
End Class
