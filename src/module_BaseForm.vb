''' <summary>
''' Collects the separately named controls of the iIIIview form into indexed arrays, one array per
''' group, so other code can reach a control by its position. Each block first sizes an array with
''' ReDim and then stores one named control in each slot, so this code decides which index each
''' control gets. In most slots the index matches the control's name suffix, but in a few slots it
''' does not. After the arrays are filled, CtrlArray attaches one shared handler per group to the
''' buttons, text boxes, combo boxes and check boxes. ControlArr_e.CtrlArray_e fills a separate set
''' of label arrays and attaches no handlers. Code that reads any of these arrays by index depends
''' on the matching method having run first.
''' </summary>
Public Class ControlArr
    ''' <summary>
    ''' iIIIviewのコントロール配列設定
    ''' </summary>
    Public Shared Sub CtrlArray()
        ' Bound 15 gives sixteen slots, 0 to 15. The loop at the end reads CsvCmd.Length, so every
        ' slot must hold a control. A slot left as Nothing would make its AddHandler throw
        ' NullReferenceException.
        ReDim iIIIview.CsvCmd(15)
        iIIIview.CsvCmd(0) = iIIIview._CSvCmd_0
        iIIIview.CsvCmd(1) = iIIIview._CSvCmd_1
        iIIIview.CsvCmd(2) = iIIIview._CSvCmd_2
        iIIIview.CsvCmd(3) = iIIIview._CSvCmd_3
        iIIIview.CsvCmd(4) = iIIIview._CSvCmd_4
        iIIIview.CsvCmd(5) = iIIIview._CSvCmd_5
        iIIIview.CsvCmd(6) = iIIIview._CSvCmd_6
        iIIIview.CsvCmd(7) = iIIIview._CSvCmd_7
        iIIIview.CsvCmd(8) = iIIIview._CSvCmd_8
        iIIIview.CsvCmd(9) = iIIIview._CSvCmd_9
        iIIIview.CsvCmd(10) = iIIIview._CSvCmd_10
        iIIIview.CsvCmd(11) = iIIIview._CSvCmd_11
        iIIIview.CsvCmd(12) = iIIIview._CSvCmd_12
        iIIIview.CsvCmd(13) = iIIIview._CSvCmd_13
        iIIIview.CsvCmd(14) = iIIIview._CSvCmd_14
        iIIIview.CsvCmd(15) = iIIIview._CSvCmd_15
        ' Eight slots, 0 to 7. The handler loop over Bid.Length also indexes Tid, Tid10 and Tid16
        ' with the same i, so those three arrays must keep at least eight slots each.
        ReDim iIIIview.Bid(7)
        iIIIview.Bid(0) = iIIIview._Bid_0
        iIIIview.Bid(1) = iIIIview._Bid_1
        iIIIview.Bid(2) = iIIIview._Bid_2
        iIIIview.Bid(3) = iIIIview._Bid_3
        iIIIview.Bid(4) = iIIIview._Bid_4
        iIIIview.Bid(5) = iIIIview._Bid_5
        iIIIview.Bid(6) = iIIIview._Bid_6
        iIIIview.Bid(7) = iIIIview._Bid_7
        ' Three slots, 0 to 2. Each one gets the shared RCOM_click handler in the loop below.
        ReDim iIIIview.RCOM(2)
        iIIIview.RCOM(0) = iIIIview._RCOM_0
        iIIIview.RCOM(1) = iIIIview._RCOM_1
        iIIIview.RCOM(2) = iIIIview._RCOM_2
        ' LStatus, LDigitalIn, LDigitalOut, Lmoni and LmoniDT are only filled here. This method
        ' attaches no handler to any of them.
        ReDim iIIIview.LStatus(15)
        iIIIview.LStatus(0) = iIIIview._LStatus_0
        iIIIview.LStatus(1) = iIIIview._LStatus_1
        iIIIview.LStatus(2) = iIIIview._LStatus_2
        iIIIview.LStatus(3) = iIIIview._LStatus_3
        iIIIview.LStatus(4) = iIIIview._LStatus_4
        iIIIview.LStatus(5) = iIIIview._LStatus_5
        iIIIview.LStatus(6) = iIIIview._LStatus_6
        iIIIview.LStatus(7) = iIIIview._LStatus_7
        iIIIview.LStatus(8) = iIIIview._LStatus_8
        iIIIview.LStatus(9) = iIIIview._LStatus_9
        iIIIview.LStatus(10) = iIIIview._LStatus_10
        iIIIview.LStatus(11) = iIIIview._LStatus_11
        iIIIview.LStatus(12) = iIIIview._LStatus_12
        iIIIview.LStatus(13) = iIIIview._LStatus_13
        iIIIview.LStatus(14) = iIIIview._LStatus_14
        iIIIview.LStatus(15) = iIIIview._LStatus_15
        ReDim iIIIview.LDigitalIn(7)
        iIIIview.LDigitalIn(0) = iIIIview._LDigitalIn_0
        iIIIview.LDigitalIn(1) = iIIIview._LDigitalIn_1
        iIIIview.LDigitalIn(2) = iIIIview._LDigitalIn_2
        iIIIview.LDigitalIn(3) = iIIIview._LDigitalIn_3
        iIIIview.LDigitalIn(4) = iIIIview._LDigitalIn_4
        iIIIview.LDigitalIn(5) = iIIIview._LDigitalIn_5
        iIIIview.LDigitalIn(6) = iIIIview._LDigitalIn_6
        iIIIview.LDigitalIn(7) = iIIIview._LDigitalIn_7
        ReDim iIIIview.LDigitalOut(3)
        iIIIview.LDigitalOut(0) = iIIIview._LDigitalOut_0
        iIIIview.LDigitalOut(1) = iIIIview._LDigitalOut_1
        iIIIview.LDigitalOut(2) = iIIIview._LDigitalOut_2
        iIIIview.LDigitalOut(3) = iIIIview._LDigitalOut_3
        ' Lmoni and LmoniDT both have bound 6, so index n exists in both arrays for n from 0 to 6.
        ReDim iIIIview.Lmoni(6)
        iIIIview.Lmoni(0) = iIIIview._LMoni_0
        iIIIview.Lmoni(1) = iIIIview._LMoni_1
        iIIIview.Lmoni(2) = iIIIview._LMoni_2
        iIIIview.Lmoni(3) = iIIIview._LMoni_3
        iIIIview.Lmoni(4) = iIIIview._LMoni_4
        iIIIview.Lmoni(5) = iIIIview._LMoni_5
        iIIIview.Lmoni(6) = iIIIview._LMoni_6
        ReDim iIIIview.LmoniDT(6)
        iIIIview.LmoniDT(0) = iIIIview._LMoniDt_0
        iIIIview.LmoniDT(1) = iIIIview._LMoniDt_1
        iIIIview.LmoniDT(2) = iIIIview._LMoniDt_2
        iIIIview.LmoniDT(3) = iIIIview._LMoniDt_3
        iIIIview.LmoniDT(4) = iIIIview._LMoniDt_4
        iIIIview.LmoniDT(5) = iIIIview._LMoniDt_5
        iIIIview.LmoniDT(6) = iIIIview._LMoniDt_6
        ' These four labels are also stored in LMain_P slots 5 to 8, so each one can be reached
        ' through two arrays. A change made through either array alters the same label.
        ReDim iIIIview.LSel_P(3)
        iIIIview.LSel_P(0) = iIIIview._LSel_P_0
        iIIIview.LSel_P(1) = iIIIview._LSel_P_1
        iIIIview.LSel_P(2) = iIIIview._LSel_P_2
        iIIIview.LSel_P(3) = iIIIview._LSel_P_3
        ' Boxes 5 to 8 have no _LMain_P_n label: their IDs stand in the _LSel_P_n labels beside
        ' them (32 UART, 33, 0 control mode, 1).
        ReDim iIIIview.LMain_P(10)
        ' Slots 0 to 4 take the label with the matching suffix.
        iIIIview.LMain_P(0) = iIIIview._LMain_P_0
        iIIIview.LMain_P(1) = iIIIview._LMain_P_1
        iIIIview.LMain_P(2) = iIIIview._LMain_P_2
        iIIIview.LMain_P(3) = iIIIview._LMain_P_3
        iIIIview.LMain_P(4) = iIIIview._LMain_P_4
        ' The borrowed labels go in reverse pairs. For example, LMain_P(7) and LSel_P(0) are the
        ' same control, and LMain_P(5) and LSel_P(3) are the same control.
        iIIIview.LMain_P(5) = iIIIview._LSel_P_3
        iIIIview.LMain_P(6) = iIIIview._LSel_P_2
        iIIIview.LMain_P(7) = iIIIview._LSel_P_0
        iIIIview.LMain_P(8) = iIIIview._LSel_P_1
        ' The direct naming resumes at 9 and 10, so only slots 5 to 8 are borrowed from LSel_P.
        iIIIview.LMain_P(9) = iIIIview._LMain_P_9
        iIIIview.LMain_P(10) = iIIIview._LMain_P_10
        ' Each L-prefixed main and demo array has the same bound as its T-prefixed counterpart
        ' further down. P is 10, PI is 12, VI is 7, M is 13, C is 11, D is 5, demo_S1 is 3 and
        ' demo_S2 is 6. So any index valid in one of a pair is also valid in the other.
        ReDim iIIIview.LMain_PI(12)
        iIIIview.LMain_PI(0) = iIIIview._LMain_PI_0
        iIIIview.LMain_PI(1) = iIIIview._LMain_PI_1
        iIIIview.LMain_PI(2) = iIIIview._LMain_PI_2
        iIIIview.LMain_PI(3) = iIIIview._LMain_PI_3
        iIIIview.LMain_PI(4) = iIIIview._LMain_PI_4
        iIIIview.LMain_PI(5) = iIIIview._LMain_PI_5
        iIIIview.LMain_PI(6) = iIIIview._LMain_PI_6
        iIIIview.LMain_PI(7) = iIIIview._LMain_PI_7
        iIIIview.LMain_PI(8) = iIIIview._LMain_PI_8
        iIIIview.LMain_PI(9) = iIIIview._LMain_PI_9
        iIIIview.LMain_PI(10) = iIIIview._LMain_PI_10
        iIIIview.LMain_PI(11) = iIIIview._LMain_PI_11
        iIIIview.LMain_PI(12) = iIIIview._LMain_PI_12
        ReDim iIIIview.LMain_VI(7)
        iIIIview.LMain_VI(0) = iIIIview._LMain_VI_0
        iIIIview.LMain_VI(1) = iIIIview._LMain_VI_1
        iIIIview.LMain_VI(2) = iIIIview._LMain_VI_2
        iIIIview.LMain_VI(3) = iIIIview._LMain_VI_3
        iIIIview.LMain_VI(4) = iIIIview._LMain_VI_4
        iIIIview.LMain_VI(5) = iIIIview._LMain_VI_5
        iIIIview.LMain_VI(6) = iIIIview._LMain_VI_6
        iIIIview.LMain_VI(7) = iIIIview._LMain_VI_7
        ReDim iIIIview.LMain_M(13)
        iIIIview.LMain_M(0) = iIIIview._LMain_M_0
        iIIIview.LMain_M(1) = iIIIview._LMain_M_1
        iIIIview.LMain_M(2) = iIIIview._LMain_M_2
        iIIIview.LMain_M(3) = iIIIview._LMain_M_3
        iIIIview.LMain_M(4) = iIIIview._LMain_M_4
        iIIIview.LMain_M(5) = iIIIview._LMain_M_5
        iIIIview.LMain_M(6) = iIIIview._LMain_M_6
        iIIIview.LMain_M(7) = iIIIview._LMain_M_7
        iIIIview.LMain_M(8) = iIIIview._LMain_M_8
        iIIIview.LMain_M(9) = iIIIview._LMain_M_9
        iIIIview.LMain_M(10) = iIIIview._LMain_M_10
        iIIIview.LMain_M(11) = iIIIview._LMain_M_11
        iIIIview.LMain_M(12) = iIIIview._LMain_M_12
        iIIIview.LMain_M(13) = iIIIview._LMain_M_13
        ReDim iIIIview.LMain_C(11)
        iIIIview.LMain_C(0) = iIIIview._LMain_C_0
        iIIIview.LMain_C(1) = iIIIview._LMain_C_1
        iIIIview.LMain_C(2) = iIIIview._LMain_C_2
        iIIIview.LMain_C(3) = iIIIview._LMain_C_3
        iIIIview.LMain_C(4) = iIIIview._LMain_C_4
        iIIIview.LMain_C(5) = iIIIview._LMain_C_5
        iIIIview.LMain_C(6) = iIIIview._LMain_C_6
        iIIIview.LMain_C(7) = iIIIview._LMain_C_7
        iIIIview.LMain_C(8) = iIIIview._LMain_C_8
        iIIIview.LMain_C(9) = iIIIview._LMain_C_9
        iIIIview.LMain_C(10) = iIIIview._LMain_C_10
        iIIIview.LMain_C(11) = iIIIview._LMain_C_11
        ReDim iIIIview.LMain_D(5)
        iIIIview.LMain_D(0) = iIIIview._LMain_D_0
        iIIIview.LMain_D(1) = iIIIview._LMain_D_1
        iIIIview.LMain_D(2) = iIIIview._LMain_D_2
        iIIIview.LMain_D(3) = iIIIview._LMain_D_3
        iIIIview.LMain_D(4) = iIIIview._LMain_D_4
        iIIIview.LMain_D(5) = iIIIview._LMain_D_5
        ' Four slots, 0 to 3, each taken directly from the label with the same suffix.
        ReDim iIIIview.Ldemo_S1(3)
        iIIIview.Ldemo_S1(0) = iIIIview._Ldemo_S1_0
        iIIIview.Ldemo_S1(1) = iIIIview._Ldemo_S1_1
        iIIIview.Ldemo_S1(2) = iIIIview._Ldemo_S1_2
        iIIIview.Ldemo_S1(3) = iIIIview._Ldemo_S1_3
        ' There is no _Ldemo_S2_6 or _Tdemo_S2_6, so slot 6 holds the _7 controls.
        ReDim iIIIview.Ldemo_S2(6)
        iIIIview.Ldemo_S2(0) = iIIIview._Ldemo_S2_0
        iIIIview.Ldemo_S2(1) = iIIIview._Ldemo_S2_1
        iIIIview.Ldemo_S2(2) = iIIIview._Ldemo_S2_2
        iIIIview.Ldemo_S2(3) = iIIIview._Ldemo_S2_3
        iIIIview.Ldemo_S2(4) = iIIIview._Ldemo_S2_4
        iIIIview.Ldemo_S2(5) = iIIIview._Ldemo_S2_5
        iIIIview.Ldemo_S2(6) = iIIIview._Ldemo_S2_7
        ' Sixteen combo boxes, 0 to 15. Each one gets three handlers in the loop below.
        ReDim iIIIview.CSel_P(15)
        iIIIview.CSel_P(0) = iIIIview._CSel_P_0
        iIIIview.CSel_P(1) = iIIIview._CSel_P_1
        iIIIview.CSel_P(2) = iIIIview._CSel_P_2
        iIIIview.CSel_P(3) = iIIIview._CSel_P_3
        iIIIview.CSel_P(4) = iIIIview._CSel_P_4
        iIIIview.CSel_P(5) = iIIIview._CSel_P_5
        iIIIview.CSel_P(6) = iIIIview._CSel_P_6
        iIIIview.CSel_P(7) = iIIIview._CSel_P_7
        iIIIview.CSel_P(8) = iIIIview._CSel_P_8
        iIIIview.CSel_P(9) = iIIIview._CSel_P_9
        iIIIview.CSel_P(10) = iIIIview._CSel_P_10
        iIIIview.CSel_P(11) = iIIIview._CSel_P_11
        iIIIview.CSel_P(12) = iIIIview._CSel_P_12
        iIIIview.CSel_P(13) = iIIIview._CSel_P_13
        iIIIview.CSel_P(14) = iIIIview._CSel_P_14
        iIIIview.CSel_P(15) = iIIIview._CSel_P_15
        ' Four slots, 0 to 3. This method attaches no handler to UART_G.
        ReDim iIIIview.UART_G(3)
        iIIIview.UART_G(0) = iIIIview._UART_G_0
        iIIIview.UART_G(1) = iIIIview._UART_G_1
        iIIIview.UART_G(2) = iIIIview._UART_G_2
        iIIIview.UART_G(3) = iIIIview._UART_G_3
        ' Eight check boxes, 0 to 7. Each one is wired to CAlarmMask_CheckedChanged below.
        ReDim iIIIview.CAlarmMask(7)
        iIIIview.CAlarmMask(0) = iIIIview._CAlarmMask_0
        iIIIview.CAlarmMask(1) = iIIIview._CAlarmMask_1
        iIIIview.CAlarmMask(2) = iIIIview._CAlarmMask_2
        iIIIview.CAlarmMask(3) = iIIIview._CAlarmMask_3
        iIIIview.CAlarmMask(4) = iIIIview._CAlarmMask_4
        iIIIview.CAlarmMask(5) = iIIIview._CAlarmMask_5
        iIIIview.CAlarmMask(6) = iIIIview._CAlarmMask_6
        iIIIview.CAlarmMask(7) = iIIIview._CAlarmMask_7
        ' Tid, Tidc, Tid10 and Tid16 each have eight slots. TidL has six. Only Tid, Tid10 and
        ' Tid16 get KeyPress handlers, and they get them inside the Bid loop.
        ReDim iIIIview.Tid(7)
        iIIIview.Tid(0) = iIIIview._Tid_0
        iIIIview.Tid(1) = iIIIview._Tid_1
        iIIIview.Tid(2) = iIIIview._Tid_2
        iIIIview.Tid(3) = iIIIview._Tid_3
        iIIIview.Tid(4) = iIIIview._Tid_4
        iIIIview.Tid(5) = iIIIview._Tid_5
        iIIIview.Tid(6) = iIIIview._Tid_6
        iIIIview.Tid(7) = iIIIview._Tid_7
        ReDim iIIIview.Tidc(7)
        iIIIview.Tidc(0) = iIIIview._Tidc_0
        iIIIview.Tidc(1) = iIIIview._Tidc_1
        iIIIview.Tidc(2) = iIIIview._Tidc_2
        iIIIview.Tidc(3) = iIIIview._Tidc_3
        iIIIview.Tidc(4) = iIIIview._Tidc_4
        iIIIview.Tidc(5) = iIIIview._Tidc_5
        iIIIview.Tidc(6) = iIIIview._Tidc_6
        iIIIview.Tidc(7) = iIIIview._Tidc_7
        ReDim iIIIview.TidL(5)
        iIIIview.TidL(0) = iIIIview._TidL_0
        iIIIview.TidL(1) = iIIIview._TidL_1
        iIIIview.TidL(2) = iIIIview._TidL_2
        iIIIview.TidL(3) = iIIIview._TidL_3
        iIIIview.TidL(4) = iIIIview._TidL_4
        iIIIview.TidL(5) = iIIIview._TidL_5
        ReDim iIIIview.Tid10(7)
        iIIIview.Tid10(0) = iIIIview._Tid10_0
        iIIIview.Tid10(1) = iIIIview._Tid10_1
        iIIIview.Tid10(2) = iIIIview._Tid10_2
        iIIIview.Tid10(3) = iIIIview._Tid10_3
        iIIIview.Tid10(4) = iIIIview._Tid10_4
        iIIIview.Tid10(5) = iIIIview._Tid10_5
        iIIIview.Tid10(6) = iIIIview._Tid10_6
        iIIIview.Tid10(7) = iIIIview._Tid10_7
        ReDim iIIIview.Tid16(7)
        iIIIview.Tid16(0) = iIIIview._Tid16_0
        iIIIview.Tid16(1) = iIIIview._Tid16_1
        iIIIview.Tid16(2) = iIIIview._Tid16_2
        iIIIview.Tid16(3) = iIIIview._Tid16_3
        iIIIview.Tid16(4) = iIIIview._Tid16_4
        iIIIview.Tid16(5) = iIIIview._Tid16_5
        iIIIview.Tid16(6) = iIIIview._Tid16_6
        iIIIview.Tid16(7) = iIIIview._Tid16_7
        ' Eleven text boxes, 0 to 10. Unlike LMain_P, every slot here takes the control whose
        ' suffix matches its index.
        ReDim iIIIview.TMain_P(10)
        iIIIview.TMain_P(0) = iIIIview._TMain_P_0
        iIIIview.TMain_P(1) = iIIIview._TMain_P_1
        iIIIview.TMain_P(2) = iIIIview._TMain_P_2
        iIIIview.TMain_P(3) = iIIIview._TMain_P_3
        iIIIview.TMain_P(4) = iIIIview._TMain_P_4
        iIIIview.TMain_P(5) = iIIIview._TMain_P_5
        iIIIview.TMain_P(6) = iIIIview._TMain_P_6
        iIIIview.TMain_P(7) = iIIIview._TMain_P_7
        iIIIview.TMain_P(8) = iIIIview._TMain_P_8
        iIIIview.TMain_P(9) = iIIIview._TMain_P_9
        iIIIview.TMain_P(10) = iIIIview._TMain_P_10
        ' Thirteen text boxes, 0 to 12, each wired to Tmain_PI_KeyPress.
        ReDim iIIIview.TMain_PI(12)
        iIIIview.TMain_PI(0) = iIIIview._TMain_PI_0
        iIIIview.TMain_PI(1) = iIIIview._TMain_PI_1
        iIIIview.TMain_PI(2) = iIIIview._TMain_PI_2
        iIIIview.TMain_PI(3) = iIIIview._TMain_PI_3
        iIIIview.TMain_PI(4) = iIIIview._TMain_PI_4
        iIIIview.TMain_PI(5) = iIIIview._TMain_PI_5
        iIIIview.TMain_PI(6) = iIIIview._TMain_PI_6
        iIIIview.TMain_PI(7) = iIIIview._TMain_PI_7
        iIIIview.TMain_PI(8) = iIIIview._TMain_PI_8
        iIIIview.TMain_PI(9) = iIIIview._TMain_PI_9
        iIIIview.TMain_PI(10) = iIIIview._TMain_PI_10
        iIIIview.TMain_PI(11) = iIIIview._TMain_PI_11
        iIIIview.TMain_PI(12) = iIIIview._TMain_PI_12
        ReDim iIIIview.TMain_VI(7)
        iIIIview.TMain_VI(0) = iIIIview._TMain_VI_0
        iIIIview.TMain_VI(1) = iIIIview._TMain_VI_1
        iIIIview.TMain_VI(2) = iIIIview._TMain_VI_2
        iIIIview.TMain_VI(3) = iIIIview._TMain_VI_3
        iIIIview.TMain_VI(4) = iIIIview._TMain_VI_4
        iIIIview.TMain_VI(5) = iIIIview._TMain_VI_5
        iIIIview.TMain_VI(6) = iIIIview._TMain_VI_6
        iIIIview.TMain_VI(7) = iIIIview._TMain_VI_7
        ' Fourteen text boxes, 0 to 13. All of them share Tmain_M_KeyPress.
        ReDim iIIIview.TMain_M(13)
        iIIIview.TMain_M(0) = iIIIview._TMain_M_0
        iIIIview.TMain_M(1) = iIIIview._TMain_M_1
        iIIIview.TMain_M(2) = iIIIview._TMain_M_2
        iIIIview.TMain_M(3) = iIIIview._TMain_M_3
        iIIIview.TMain_M(4) = iIIIview._TMain_M_4
        iIIIview.TMain_M(5) = iIIIview._TMain_M_5
        iIIIview.TMain_M(6) = iIIIview._TMain_M_6
        iIIIview.TMain_M(7) = iIIIview._TMain_M_7
        iIIIview.TMain_M(8) = iIIIview._TMain_M_8
        iIIIview.TMain_M(9) = iIIIview._TMain_M_9
        iIIIview.TMain_M(10) = iIIIview._TMain_M_10
        iIIIview.TMain_M(11) = iIIIview._TMain_M_11
        iIIIview.TMain_M(12) = iIIIview._TMain_M_12
        iIIIview.TMain_M(13) = iIIIview._TMain_M_13
        ReDim iIIIview.TMain_C(11)
        iIIIview.TMain_C(0) = iIIIview._TMain_C_0
        iIIIview.TMain_C(1) = iIIIview._TMain_C_1
        iIIIview.TMain_C(2) = iIIIview._TMain_C_2
        iIIIview.TMain_C(3) = iIIIview._TMain_C_3
        iIIIview.TMain_C(4) = iIIIview._TMain_C_4
        iIIIview.TMain_C(5) = iIIIview._TMain_C_5
        iIIIview.TMain_C(6) = iIIIview._TMain_C_6
        iIIIview.TMain_C(7) = iIIIview._TMain_C_7
        iIIIview.TMain_C(8) = iIIIview._TMain_C_8
        iIIIview.TMain_C(9) = iIIIview._TMain_C_9
        iIIIview.TMain_C(10) = iIIIview._TMain_C_10
        iIIIview.TMain_C(11) = iIIIview._TMain_C_11
        ' Six text boxes, 0 to 5, each wired to Tmain_D_KeyPress.
        ReDim iIIIview.TMain_D(5)
        iIIIview.TMain_D(0) = iIIIview._TMain_D_0
        iIIIview.TMain_D(1) = iIIIview._TMain_D_1
        iIIIview.TMain_D(2) = iIIIview._TMain_D_2
        iIIIview.TMain_D(3) = iIIIview._TMain_D_3
        iIIIview.TMain_D(4) = iIIIview._TMain_D_4
        iIIIview.TMain_D(5) = iIIIview._TMain_D_5
        ' Four text boxes, 0 to 3. The demo_S2 text boxes that follow fill slot 6 from the _7
        ' control, the same way the label array does.
        ReDim iIIIview.Tdemo_S1(3)
        iIIIview.Tdemo_S1(0) = iIIIview._Tdemo_S1_0
        iIIIview.Tdemo_S1(1) = iIIIview._Tdemo_S1_1
        iIIIview.Tdemo_S1(2) = iIIIview._Tdemo_S1_2
        iIIIview.Tdemo_S1(3) = iIIIview._Tdemo_S1_3
        ReDim iIIIview.Tdemo_S2(6)
        iIIIview.Tdemo_S2(0) = iIIIview._Tdemo_S2_0
        iIIIview.Tdemo_S2(1) = iIIIview._Tdemo_S2_1
        iIIIview.Tdemo_S2(2) = iIIIview._Tdemo_S2_2
        iIIIview.Tdemo_S2(3) = iIIIview._Tdemo_S2_3
        iIIIview.Tdemo_S2(4) = iIIIview._Tdemo_S2_4
        iIIIview.Tdemo_S2(5) = iIIIview._Tdemo_S2_5
        iIIIview.Tdemo_S2(6) = iIIIview._Tdemo_S2_7
        ' TP_ID, TP_ID10 and TP_ID16 each have eight slots. They are only filled here, and no
        ' handler is attached to them.
        ReDim iIIIview.TP_ID(7)
        iIIIview.TP_ID(0) = iIIIview._TP_ID_0
        iIIIview.TP_ID(1) = iIIIview._TP_ID_1
        iIIIview.TP_ID(2) = iIIIview._TP_ID_2
        iIIIview.TP_ID(3) = iIIIview._TP_ID_3
        iIIIview.TP_ID(4) = iIIIview._TP_ID_4
        iIIIview.TP_ID(5) = iIIIview._TP_ID_5
        iIIIview.TP_ID(6) = iIIIview._TP_ID_6
        iIIIview.TP_ID(7) = iIIIview._TP_ID_7
        ReDim iIIIview.TP_ID10(7)
        iIIIview.TP_ID10(0) = iIIIview._TP_ID10_0
        iIIIview.TP_ID10(1) = iIIIview._TP_ID10_1
        iIIIview.TP_ID10(2) = iIIIview._TP_ID10_2
        iIIIview.TP_ID10(3) = iIIIview._TP_ID10_3
        iIIIview.TP_ID10(4) = iIIIview._TP_ID10_4
        iIIIview.TP_ID10(5) = iIIIview._TP_ID10_5
        iIIIview.TP_ID10(6) = iIIIview._TP_ID10_6
        iIIIview.TP_ID10(7) = iIIIview._TP_ID10_7
        ReDim iIIIview.TP_ID16(7)
        iIIIview.TP_ID16(0) = iIIIview._TP_ID16_0
        iIIIview.TP_ID16(1) = iIIIview._TP_ID16_1
        iIIIview.TP_ID16(2) = iIIIview._TP_ID16_2
        iIIIview.TP_ID16(3) = iIIIview._TP_ID16_3
        iIIIview.TP_ID16(4) = iIIIview._TP_ID16_4
        iIIIview.TP_ID16(5) = iIIIview._TP_ID16_5
        iIIIview.TP_ID16(6) = iIIIview._TP_ID16_6
        iIIIview.TP_ID16(7) = iIIIview._TP_ID16_7

        ' The array controls have no Handles clause, so their handlers are attached here, once.
        Dim i As Integer
        ' Each loop takes its bound from the array's own Length, so a slot added to an array is
        ' wired without touching the loop. Calling CtrlArray a second time would run AddHandler
        ' again, and each event would then invoke its handler twice.
        For i = 0 To iIIIview.CsvCmd.Length - 1
            ' All sixteen buttons share CSvCmd_Click, so the handler gets the clicked button only
            ' as its sender.
            AddHandler iIIIview.CsvCmd(i).Click, AddressOf iIIIview.CSvCmd_Click
        Next
        For i = 0 To iIIIview.Bid.Length - 1
            ' The bound comes from Bid alone. Tid, Tid10 and Tid16 are indexed 0 to 7 here, so
            ' shrinking any of them below eight slots makes this loop throw
            ' IndexOutOfRangeException.
            AddHandler iIIIview.Bid(i).Click, AddressOf iIIIview.Bid_Click
            AddHandler iIIIview.Tid(i).KeyPress, AddressOf iIIIview.Tid_KeyPress
            AddHandler iIIIview.Tid10(i).KeyPress, AddressOf iIIIview.Tid10_KeyPress
            AddHandler iIIIview.Tid16(i).KeyPress, AddressOf iIIIview.Tid16_KeyPress
        Next
        For i = 0 To iIIIview.RCOM.Length - 1
            ' Each of the three RCOM controls gets the same click handler.
            AddHandler iIIIview.RCOM(i).Click, AddressOf iIIIview.RCOM_click
        Next
        For i = 0 To iIIIview.TMain_P.Length - 1
            ' The TMain text box groups each have their own KeyPress handler, one handler per
            ' group rather than one per box.
            AddHandler iIIIview.TMain_P(i).KeyPress, AddressOf iIIIview.Tmain_P_KeyPress
        Next
        For i = 0 To iIIIview.TMain_PI.Length - 1
            AddHandler iIIIview.TMain_PI(i).KeyPress, AddressOf iIIIview.Tmain_PI_KeyPress
        Next
        ' TMain_VI has eight boxes, and each one is wired to Tmain_VI_KeyPress.
        For i = 0 To iIIIview.TMain_VI.Length - 1
            AddHandler iIIIview.TMain_VI(i).KeyPress, AddressOf iIIIview.Tmain_VI_KeyPress
        Next
        For i = 0 To iIIIview.TMain_M.Length - 1
            AddHandler iIIIview.TMain_M(i).KeyPress, AddressOf iIIIview.Tmain_M_KeyPress
        Next
        ' All twelve TMain_C boxes share Tmain_C_KeyPress.
        For i = 0 To iIIIview.TMain_C.Length - 1
            AddHandler iIIIview.TMain_C(i).KeyPress, AddressOf iIIIview.Tmain_C_KeyPress
        Next
        For i = 0 To iIIIview.TMain_D.Length - 1
            AddHandler iIIIview.TMain_D(i).KeyPress, AddressOf iIIIview.Tmain_D_KeyPress
        Next
        ' Tdemo_S1 and Tdemo_S2 each get their own KeyPress handler. The loop over Tdemo_S2
        ' includes slot 6, which holds the _7 box.
        For i = 0 To iIIIview.Tdemo_S1.Length - 1
            AddHandler iIIIview.Tdemo_S1(i).KeyPress, AddressOf iIIIview.Tdemo_S1_KeyPress
        Next
        For i = 0 To iIIIview.Tdemo_S2.Length - 1
            AddHandler iIIIview.Tdemo_S2(i).KeyPress, AddressOf iIIIview.Tdemo_S2_KeyPress
        Next
        For i = 0 To iIIIview.CSel_P.Length - 1
            ' Click fires when the box is clicked, before the list opens. The other two events
            ' follow the user's choice.
            AddHandler iIIIview.CSel_P(i).Click, AddressOf iIIIview.CSel_P_Clicked
            ' DropDownClosed fires whenever the list closes, even if the selection did not change.
            AddHandler iIIIview.CSel_P(i).DropDownClosed, AddressOf iIIIview.CSel_P_DropDownClosed
            ' In WinForms, SelectionChangeCommitted fires only when the user commits a choice.
            ' Setting SelectedIndex from code does not raise it, so programmatic updates do not
            ' reach this handler.
            AddHandler iIIIview.CSel_P(i).SelectionChangeCommitted, AddressOf iIIIview.CSel_P_SelectionChangeCommitted
        Next
        For i = 0 To iIIIview.CAlarmMask.Length - 1
            ' CheckedChanged fires for changes made by code as well as by the user, so setting
            ' Checked on any of these boxes from code also runs CAlarmMask_CheckedChanged.
            AddHandler iIIIview.CAlarmMask(i).CheckedChanged, AddressOf iIIIview.CAlarmMask_CheckedChanged
        Next
    End Sub
End Class

''' <summary>
''' Fills the L2-prefixed label arrays and Lname, none of which CtrlArray touches. It attaches no
''' handlers, so unlike CtrlArray it can run more than once without doubling any events.
''' </summary>
Public Class ControlArr_e
    ''' <summary>
    ''' iIIIviewのラベルインデックス設定
    ''' </summary>
    Public Shared Sub CtrlArray_e()
        ' ReDim takes the upper bound, not the count: (5) gives six slots, 0 to 5. Each bound must
        ' equal the last index assigned below, or that assignment throws IndexOutOfRangeException.
        ReDim iIIIview.L2Main_P(5)
        ' ReDim drops any earlier contents, so calling this again rebuilds every array from the
        ' named labels instead of adding to them.
        iIIIview.L2Main_P(0) = iIIIview._L2Main_P_0
        iIIIview.L2Main_P(1) = iIIIview._L2Main_P_1
        iIIIview.L2Main_P(2) = iIIIview._L2Main_P_2
        iIIIview.L2Main_P(3) = iIIIview._L2Main_P_3
        iIIIview.L2Main_P(4) = iIIIview._L2Main_P_4
        iIIIview.L2Main_P(5) = iIIIview._L2Main_P_5
        ' Eight labels, 0 to 7, each taken from the label with the matching suffix.
        ReDim iIIIview.L2Main_VI(7)
        iIIIview.L2Main_VI(0) = iIIIview._L2Main_VI_0
        iIIIview.L2Main_VI(1) = iIIIview._L2Main_VI_1
        iIIIview.L2Main_VI(2) = iIIIview._L2Main_VI_2
        iIIIview.L2Main_VI(3) = iIIIview._L2Main_VI_3
        iIIIview.L2Main_VI(4) = iIIIview._L2Main_VI_4
        iIIIview.L2Main_VI(5) = iIIIview._L2Main_VI_5
        iIIIview.L2Main_VI(6) = iIIIview._L2Main_VI_6
        iIIIview.L2Main_VI(7) = iIIIview._L2Main_VI_7
        ' Bound 12 means thirteen labels, indices 0 to 12. The display code can then loop over
        ' them with For i = 0 To UBound.
        ReDim iIIIview.L2Main_PI(12)
        iIIIview.L2Main_PI(0) = iIIIview._L2Main_PI_0
        iIIIview.L2Main_PI(1) = iIIIview._L2Main_PI_1
        iIIIview.L2Main_PI(2) = iIIIview._L2Main_PI_2
        iIIIview.L2Main_PI(3) = iIIIview._L2Main_PI_3
        iIIIview.L2Main_PI(4) = iIIIview._L2Main_PI_4
        iIIIview.L2Main_PI(5) = iIIIview._L2Main_PI_5
        iIIIview.L2Main_PI(6) = iIIIview._L2Main_PI_6
        iIIIview.L2Main_PI(7) = iIIIview._L2Main_PI_7
        iIIIview.L2Main_PI(8) = iIIIview._L2Main_PI_8
        iIIIview.L2Main_PI(9) = iIIIview._L2Main_PI_9
        iIIIview.L2Main_PI(10) = iIIIview._L2Main_PI_10
        iIIIview.L2Main_PI(11) = iIIIview._L2Main_PI_11
        iIIIview.L2Main_PI(12) = iIIIview._L2Main_PI_12
        ' Fourteen labels, 0 to 13. Adding a label to the view means raising this bound and adding
        ' its assignment.
        ReDim iIIIview.L2Main_M(13)
        iIIIview.L2Main_M(0) = iIIIview._L2Main_M_0
        iIIIview.L2Main_M(1) = iIIIview._L2Main_M_1
        iIIIview.L2Main_M(2) = iIIIview._L2Main_M_2
        iIIIview.L2Main_M(3) = iIIIview._L2Main_M_3
        iIIIview.L2Main_M(4) = iIIIview._L2Main_M_4
        iIIIview.L2Main_M(5) = iIIIview._L2Main_M_5
        iIIIview.L2Main_M(6) = iIIIview._L2Main_M_6
        iIIIview.L2Main_M(7) = iIIIview._L2Main_M_7
        iIIIview.L2Main_M(8) = iIIIview._L2Main_M_8
        iIIIview.L2Main_M(9) = iIIIview._L2Main_M_9
        iIIIview.L2Main_M(10) = iIIIview._L2Main_M_10
        iIIIview.L2Main_M(11) = iIIIview._L2Main_M_11
        iIIIview.L2Main_M(12) = iIIIview._L2Main_M_12
        iIIIview.L2Main_M(13) = iIIIview._L2Main_M_13
        ' Four labels, 0 to 3, each taken from the label with the same suffix.
        ReDim iIIIview.L2demo_S1(3)
        iIIIview.L2demo_S1(0) = iIIIview._L2demo_S1_0
        iIIIview.L2demo_S1(1) = iIIIview._L2demo_S1_1
        iIIIview.L2demo_S1(2) = iIIIview._L2demo_S1_2
        iIIIview.L2demo_S1(3) = iIIIview._L2demo_S1_3
        ' Bound 9 gives ten labels, 0 to 9. Here slot 6 takes _L2demo_S2_6, unlike the seven-slot
        ' Ldemo_S2 array in CtrlArray.
        ReDim iIIIview.L2demo_S2(9)
        iIIIview.L2demo_S2(0) = iIIIview._L2demo_S2_0
        iIIIview.L2demo_S2(1) = iIIIview._L2demo_S2_1
        iIIIview.L2demo_S2(2) = iIIIview._L2demo_S2_2
        iIIIview.L2demo_S2(3) = iIIIview._L2demo_S2_3
        iIIIview.L2demo_S2(4) = iIIIview._L2demo_S2_4
        iIIIview.L2demo_S2(5) = iIIIview._L2demo_S2_5
        iIIIview.L2demo_S2(6) = iIIIview._L2demo_S2_6
        iIIIview.L2demo_S2(7) = iIIIview._L2demo_S2_7
        iIIIview.L2demo_S2(8) = iIIIview._L2demo_S2_8
        iIIIview.L2demo_S2(9) = iIIIview._L2demo_S2_9
        ' Bound 13 gives fourteen slots, 0 to 13.
        ReDim iIIIview.L2Sel_P(13)

        iIIIview.L2Sel_P(0) = iIIIview._L2Sel_P_0
        iIIIview.L2Sel_P(1) = iIIIview._L2Sel_P_1
        iIIIview.L2Sel_P(2) = iIIIview._L2Sel_P_2
        iIIIview.L2Sel_P(3) = iIIIview._L2Sel_P_3
        iIIIview.L2Sel_P(4) = iIIIview._L2Sel_P_2
        iIIIview.L2Sel_P(5) = iIIIview._L2Sel_P_3
        iIIIview.L2Sel_P(6) = iIIIview._L2Sel_P_6
        iIIIview.L2Sel_P(7) = iIIIview._L2Sel_P_7
        iIIIview.L2Sel_P(8) = iIIIview._L2Sel_P_8
        iIIIview.L2Sel_P(9) = iIIIview._L2Sel_P_9
        iIIIview.L2Sel_P(10) = iIIIview._L2Sel_P_10
        iIIIview.L2Sel_P(11) = iIIIview._L2Sel_P_11
        iIIIview.L2Sel_P(12) = iIIIview._L2Sel_P_12
        iIIIview.L2Sel_P(13) = iIIIview._L2Sel_P_13
        ' Twelve labels, 0 to 11.
        ReDim iIIIview.L2Main_C(11)
        iIIIview.L2Main_C(0) = iIIIview._L2Main_C_0
        iIIIview.L2Main_C(1) = iIIIview._L2Main_C_1
        iIIIview.L2Main_C(2) = iIIIview._L2Main_C_2
        iIIIview.L2Main_C(3) = iIIIview._L2Main_C_3
        iIIIview.L2Main_C(4) = iIIIview._L2Main_C_4
        iIIIview.L2Main_C(5) = iIIIview._L2Main_C_5
        iIIIview.L2Main_C(6) = iIIIview._L2Main_C_6
        iIIIview.L2Main_C(7) = iIIIview._L2Main_C_7
        iIIIview.L2Main_C(8) = iIIIview._L2Main_C_8
        iIIIview.L2Main_C(9) = iIIIview._L2Main_C_9
        iIIIview.L2Main_C(10) = iIIIview._L2Main_C_10
        iIIIview.L2Main_C(11) = iIIIview._L2Main_C_11
        ' Six labels, 0 to 5. Lname is the last array this method fills, and it is filled directly
        ' by suffix.
        ReDim iIIIview.Lname(5)
        iIIIview.Lname(0) = iIIIview._Lname_0
        iIIIview.Lname(1) = iIIIview._Lname_1
        iIIIview.Lname(2) = iIIIview._Lname_2
        iIIIview.Lname(3) = iIIIview._Lname_3
        iIIIview.Lname(4) = iIIIview._Lname_4
        iIIIview.Lname(5) = iIIIview._Lname_5

    End Sub
End Class
