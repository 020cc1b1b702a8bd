''' <summary>
''' Checks that captions, alarm mask labels and the alarm list are filled from the program's tables,
''' first in Japanese and then in English after Lang_setting is switched and the view is rebuilt.
''' </summary>
Public Class TableTests

    <Fact>
    Public Sub CaptionsAndAlarmListComeFromTheTablesInBothLanguages()
        Ui.Run(Sub()
                   Dim form = Ui.Main
                   Try
                       AssertCaptions(form, "原点停止時間", "過負荷 アラームマスク", "脱調検出 アラームマスク", "電流オフセット異常")
                       Global.gallaLix.My.MySettings.Default.Lang_setting = False
                       ' ViewInit and ViewInitload both run after the switch to rebuild the
                       ' captions and lists. They run again in Finally to bring the Japanese texts
                       ' back for later tests.
                       ViewInitialize.ViewInit()
                       ViewInitialize.ViewInitload()
                       AssertCaptions(form, "Origin Stop Time", "Over Load Alarm Mask", "step-out Alarm Mask", "Current Offset Err")
                       Assert.Equal("Velocity", form.CSel_P(0).Items(2))
                   Finally
                       Global.gallaLix.My.MySettings.Default.Lang_setting = True
                       ViewInitialize.ViewInit()
                       ViewInitialize.ViewInitload()
                   End Try
               End Sub)
    End Sub

    Private Shared Sub AssertCaptions(ByVal form As iIIIview, ByVal id18 As String, ByVal mask2 As String, ByVal mask0 As String, ByVal alarm4 As String)
        Assert.Equal(id18, form.L2Main_P(5).Text)
        Assert.Equal(id18, form.L_OriginStop.Text)
        Assert.Equal(mask2, form.CAlarmMask(2).Text)
        Assert.Equal(mask0, form.CAlarmMask(0).Text)
        ' Alarm codes 1 to 9 each sit at their own index and each carries a message.
        For code = 1 To 9
            Assert.Equal(code, CInt(galneRaData.AlarmList(code).Code))
            Assert.False(String.IsNullOrEmpty(galneRaData.AlarmList(code).Msg))
        Next
        Assert.Equal(alarm4, galneRaData.AlarmList(4).Msg)
        ' Parameter names keep the unit, captions drop it.
        Assert.EndsWith("[ms]", galneRaData.TestCont(18))
        Assert.Equal(1002, galneRaData.TestContID(258))
        Assert.Equal("IN 1", form.LDigitalIn(1).Text)
    End Sub
End Class
