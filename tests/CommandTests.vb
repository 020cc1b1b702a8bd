''' <summary>Trial operation, origin search, drive commands and alarm history, against the drive stand-in.</summary>
Public Class CommandTests

    <Fact>
    Public Sub TrialStartTurnsTheServoOnAndWritesSpeedAndPositionStopEndsIt()
        ' ID 60 is cleared first so the servo-on bit written by the start reads back as exactly 1,
        ' and ID 2 = 8 and ID 44 = 200 are the two factors of the position checks below.
        Ui.Online(Sub(form)
                      Ui.Store(60, 0)
                      Ui.Store(2, 8)
                      Ui.Store(44, 200)
                      form.TabPage.SelectedTab = form.DemoControl
                      Try
                          ' Mode1 is the selection the form starts with, and with it the start
                          ' writes 1 to ID 0; with Mode2, further down, it writes 2.
                          Assert.True(form.Mode1.Checked)
                          form.T_DemoS_S.Text = "100"
                          form.T_DemoP_P.Text = "1"
                          form.Trial_Start.PerformClick()
                          Assert.Equal(1, Ui.Held(0))
                          Assert.Equal(1, Ui.Held(60))
                          Assert.Equal(100, Ui.Held(&H3E))
                          ' Position: base steps x microstep x turns.
                          Assert.Equal(1600, Ui.Held(&H3D))
                          ' While running, committed speed and position edits are written live.
                          Ui.Type(form.T_DemoS_S, "200", ChrW(13))
                          Assert.Equal(200, Ui.Held(&H3E))
                          ' Two turns give 200 (ID 44) × 8 (ID 2) × 2 = 3200, twice the 1600 of
                          ' one turn, and Enter is what commits the edit.
                          Ui.Type(form.T_DemoP_P, "2", ChrW(13))
                          Assert.Equal(3200, Ui.Held(&H3D))
                          ' A value that is no number brings one "Invalid Data." box, answered OK,
                          ' and the box goes back to the last committed 200 rather than keeping
                          ' the rejected text.
                          Dim said = Ui.Answering(DialogResult.OK, Sub() Ui.Type(form.T_DemoS_S, "fast", ChrW(13)))
                          Assert.Equal({"Invalid Data."}, said)
                          Assert.Equal("200", form.T_DemoS_S.Text)
                          ' Stop writes speed 0 to ID &H3E and clears ID 60, so the servo-on bit
                          ' is gone as well.
                          form.trial_Stop.PerformClick()
                          Assert.Equal(0, Ui.Held(&H3E))
                          Assert.Equal(0, Ui.Held(60))

                          form.Mode2.Checked = True
                          form.Trial_Start.PerformClick()
                          Assert.Equal(2, Ui.Held(0))
                          form.trial_Stop.PerformClick()
                      Finally
                          ' The first tab and ID 0 are put back even when an assert fails, so no
                          ' trial mode is left for later tests.
                          form.TabPage.SelectedIndex = 0
                          Ui.Store(0, 0)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub OriginSearchStartSetsItsBitAndStopClearsIt()
        Ui.Online(Sub(form)
                      ' ID 7 = 1000 splits, as the digits are read in MonitorTests, into PIO mode
                      ' 1 with the other digits 0; the poll lets the form act on it before the
                      ' visibility of the origin buttons is checked.
                      Ui.Store(60, 0)
                      Ui.Store(7, 1000)
                      form.TabPage.SelectedTab = form.DemoControl
                      Ui.Poll(form)
                      Try
                          Assert.True(form.OriginSearch.Visible)
                          Assert.True(form._CSvCmd_6.Visible)
                          form.OriginSearch.PerformClick()
                          ' &H41 is bits 0 and 6: the start turns the servo on and sets the search
                          ' bit together.
                          Assert.Equal(&H41, Ui.Held(60))
                          ' A second start keeps the search running.
                          form.OriginSearch.PerformClick()
                          Assert.Equal(&H41, Ui.Held(60))
                          ' Unlike the CsvCmd buttons, which toggle their bit, the start only sets
                          ' it again; stop clears both bits, servo included, leaving 0.
                          form.OriginSearchStop.PerformClick()
                          Assert.Equal(0, Ui.Held(60))
                      Finally
                          form.TabPage.SelectedIndex = 0
                          ' ID 7 goes back to 0 so the PIO mode set here does not carry into later
                          ' tests.
                          Ui.Store(7, 0)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub DriveCommandsAreConfirmedWrittenAndTheirStatusReported()
        Ui.Online(Sub(form)
                      ' IDs 70, 71 and 73 take the initialize, save and load commands below, and
                      ' ID 101 holds the alarm number that decides whether a command reports
                      ' failure.
                      For Each id In {70, 71, 73}
                          Ui.Store(id, 0)
                      Next
                      Ui.Store(101, 0)
                      Dim said = Ui.Answering(DialogResult.No, Sub() form.SaveButtun.PerformClick())
                      ' Answering No writes nothing, so ID 71 keeps its 0.
                      Assert.Equal({"Parameters save？"}, said)
                      Assert.Equal(0, Ui.Held(71))
                      said = Ui.Answering(DialogResult.Yes, Sub() form.SaveButtun.PerformClick())
                      Assert.Equal(1, Ui.Held(71))
                      ' With ID 101 at 0 the confirmation is the only box, and said(0) is that
                      ' question in each case.
                      Assert.Single(said)

                      ' Alarm 9 makes the initialize report failure in a second box, said(1),
                      ' after the Yes.
                      Ui.Store(101, 9)
                      said = Ui.Answering(DialogResult.Yes, Sub() form.InitButtun.PerformClick())
                      Assert.Equal(1, Ui.Held(70))
                      Assert.StartsWith("Parameters Initialize failure.", said(1))
                      Ui.Store(101, 8)
                      ' Alarm 8 with ID 189 = 42 turns the load's report into "Invalid Data.
                      ' ID42", the same text the monitor shows in AlarmNoL2.
                      Ui.Store(189, 42)
                      ' The Load button is hidden in the designer; its handler is called as a click would.
                      said = Ui.Answering(DialogResult.Yes, Sub() form.loadButton_Click(form.LoadButtun, EventArgs.Empty))
                      Assert.Equal(1, Ui.Held(73))
                      Assert.Equal("Invalid Data. ID42", said(1))
                      ' ID 101 back to 0 leaves no alarm for later tests.
                      Ui.Store(101, 0)
                  End Sub)
    End Sub

    <Fact>
    Public Sub AlarmHistoryCommandsAndTheHistoryWindow()
        Ui.Online(Sub(form)
                      ' ID 72 starts at 5 and ID 74 at 0, so the 0 and 1 the two handlers write
                      ' can be told from the starting values.
                      Ui.Store(72, 5)
                      Ui.Store(74, 0)
                      ' Save and read are hidden in the designer; their handlers are called as a click would.
                      Ui.Answering(DialogResult.Yes, Sub() form.HistorySave_Click(form.HistorySave, EventArgs.Empty))
                      Assert.Equal(0, Ui.Held(72))
                      Ui.Answering(DialogResult.Yes, Sub() form.HistoryLoad_Click(form.HistoryLoad, EventArgs.Empty))
                      Assert.Equal(1, Ui.Held(74))
                      ' Answering No leaves the history and the monitor running.
                      Dim said = Ui.Answering(DialogResult.No, Sub() form.HistoryClear.PerformClick())
                      Assert.Equal(0, Ui.Held(72))
                      Assert.True(form.TicTimer.Enabled)
                      said = Ui.Answering(DialogResult.Yes, Sub() form.HistoryClear.PerformClick())
                      ' Yes brings two boxes, the confirmation and one more, and writes 9 to ID
                      ' 72.
                      Assert.Equal(2, said.Count)
                      Assert.Equal(9, Ui.Held(72))

                      ' Register 102 holds the four latest alarms of row 0 as nibbles, the latest lowest.
                      Ui.Store(102, &H1234)
                      ' -1 sets all sixteen bits of ID 103, and with that row 1's first cell stays
                      ' empty.
                      Ui.Store(103, -1)
                      form.Button1.PerformClick()
                      Dim history = Global.gallaLix.My.MyProject.Forms.Alaram_H
                      Try
                          ' In &H1234 the lowest nibble, 4, is the latest alarm and fills column
                          ' 0; the highest, 1, fills column 3.
                          Assert.Equal("4:" & galneRaData.AlarmList(4).Msg, history.LMain_Ah(0, 0).Text)
                          Assert.Equal("1:" & galneRaData.AlarmList(1).Msg, history.LMain_Ah(0, 3).Text)
                          Assert.Equal("", history.LMain_Ah(1, 0).Text)
                          Assert.Equal("Alarm History-1", history.L2Main_A(0).Text)
                      Finally
                          ' Closing the history window even when an assert fails keeps its default
                          ' instance from staying open into later tests.
                          history.Close()
                      End Try
                  End Sub)
    End Sub
End Class
