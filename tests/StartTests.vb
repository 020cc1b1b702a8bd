''' <summary>
''' Checks the shared main form as Ui.Main shows it: the control arrays and selectors built on load,
''' the hidden tab pages and the places they return to, and the port search in a folder with no
''' ports. It also covers the hidden commands typed into the message box, and that closing saves the
''' chosen port and a debug ID which the next start restores.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadFillsTheControlArraysAndSelectors()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   ' Load builds sixteen command and sixteen selector entries, and selectors 0 and
                   ' 9 each get three choices.
                   Assert.Equal(16, form.CsvCmd.Length)
                   Assert.Equal(16, form.CSel_P.Length)
                   Assert.Equal(3, form.CSel_P(0).Items.Count)
                   Assert.Equal(3, form.CSel_P(9).Items.Count)
                   ' The boxes without an _LMain_P_n label pair with the ID labels beside them.
                   Assert.Equal(form.TMain_P.Length, form.LMain_P.Length)
                   ' Boxes without their own label reuse the ID label beside them, so LSel_P_3
                   ' sits at LMain_P(5) and both arrays keep the same length.
                   Assert.Same(form._LSel_P_3, form.LMain_P(5))
                   Assert.Same(form._Tdemo_S2_7, form.Tdemo_S2(6))
                   Assert.Equal(form.Ldemo_S2.Length, form.Tdemo_S2.Length)
                   Assert.Contains("ver 3.1.1", form.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TabPagesThreeAndFourAreHiddenAndComeBackInTheirPlaces()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   Dim shown = form.TabPage.TabPages.Count
                   Assert.False(form.TabPage.TabPages.Contains(form.Communication))
                   Assert.False(form.TabPage.TabPages.Contains(form.Designer))
                   ' Showing page 4 before page 3 still puts Communication at index 3 and Designer
                   ' at 4, so each page returns to its place whatever the order. Hiding both gives
                   ' back the original count.
                   form._tabPageManager.ChangeTabPageVisible(4, True)
                   form._tabPageManager.ChangeTabPageVisible(3, True)
                   Assert.Equal(shown + 2, form.TabPage.TabPages.Count)
                   Assert.Equal(3, form.TabPage.TabPages.IndexOf(form.Communication))
                   Assert.Equal(4, form.TabPage.TabPages.IndexOf(form.Designer))
                   form._tabPageManager.ChangeTabPageVisible(3, False)
                   form._tabPageManager.ChangeTabPageVisible(4, False)
                   Assert.Equal(shown, form.TabPage.TabPages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub PortSearchWithNoPortSaysNoPort()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   ' With an empty working folder the search finds nothing, leaves COMbox empty
                   ' and marks it red.
                   Ui.WithoutPorts(Sub() form.PortOpen.PerformClick())
                   Assert.Equal(0, form.COMbox.Items.Count)
                   Assert.Equal("No Port.", form.Message.Text)
                   Assert.Equal(Color.Red, form.COMbox.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub HiddenCommandsInTheMessageBox()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   Dim pages = form.TabPage.TabPages.Count
                   ' tse leaves the page count as it was, and time puts a positive number in the
                   ' box. Other text such as hello raises one message box and clears the box.
                   Ui.Type(form.Message, "tse", ChrW(13))
                   Assert.Equal(pages, form.TabPage.TabPages.Count)
                   Ui.Type(form.Message, "time", ChrW(13))
                   Assert.True(CLng(form.Message.Text) > 0)
                   Dim said = Ui.Answering(DialogResult.OK, Sub() Ui.Type(form.Message, "hello", ChrW(13)))
                   Assert.Equal({"Don't enter here."}, said)
                   Assert.Equal("", form.Message.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingSavesThePortAndDebugIdsAndTheNextStartRestoresThem()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   form.PortOpen.PerformClick()
                   form.COMbox.SelectedItem = "COM2"
                   form.Tid(2).Text = "44"
                   ' Closing disposes the form, so Ui.Main returns a new default instance, which
                   ' comes back with COM2 and debug ID 44.
                   form.Close()
                   Dim restarted = Ui.Main
                   Try
                       Assert.NotSame(form, restarted)
                       Assert.Equal("44", restarted.Tid(2).Text)
                       Assert.Equal("COM2", restarted.COMbox.Text)
                   Finally
                       ' Both are reset because later tests reach the same form.
                       restarted.Tid(2).Text = ""
                       restarted.COMbox.SelectedIndex = 0
                   End Try
               End Sub)
    End Sub
End Class
