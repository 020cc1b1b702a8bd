Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form

#Region "Windows Forms Designer Generated Code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        '_L2Main_PI_3
        '
        _L2Main_PI_3.Text = "移動指令-3 「011」"
        _L2Main_PI_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2posi_6
        '
        _L2posi_6.BackColor = System.Drawing.Color.LightSteelBlue
        _L2posi_6.Cursor = System.Windows.Forms.Cursors.Default
        _L2posi_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2posi_6.ForeColor = System.Drawing.SystemColors.ControlText
        _L2posi_6.Location = New System.Drawing.Point(770, 80)
        _L2posi_6.Name = "_L2posi_6"
        _L2posi_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2posi_6.Size = New System.Drawing.Size(74, 18)
        _L2posi_6.TabIndex = 151
        _L2posi_6.Text = "[Pulse]"
        _L2posi_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox16
        '
        GroupBox16.Controls.Add(_TMain_PI_12)
        GroupBox16.Controls.Add(_TMain_PI_10)
        GroupBox16.Controls.Add(_TMain_PI_11)
        GroupBox16.Controls.Add(_TMain_PI_9)
        GroupBox16.Controls.Add(Label15)
        GroupBox16.Controls.Add(Label7)
        GroupBox16.Controls.Add(Label17)
        GroupBox16.Controls.Add(_L2Main_PI_12)
        GroupBox16.Controls.Add(_LMain_PI_9)
        GroupBox16.Controls.Add(_LMain_PI_12)
        GroupBox16.Controls.Add(_L2Main_PI_9)
        GroupBox16.Controls.Add(_L2Main_PI_11)
        GroupBox16.Controls.Add(_LMain_PI_11)
        GroupBox16.Controls.Add(Label20)
        GroupBox16.Controls.Add(_LMain_PI_10)
        GroupBox16.Controls.Add(_L2Main_PI_10)
        GroupBox16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GroupBox16.Location = New System.Drawing.Point(3, 5)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New System.Drawing.Size(856, 82)
        GroupBox16.TabIndex = 152
        GroupBox16.TabStop = False
        GroupBox16.Text = "PIO Control Parameters (Velscity)"
        '
        '_TMain_PI_12
        '
        _TMain_PI_12.BackColor = System.Drawing.Color.Beige
        _TMain_PI_12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_PI_12.Location = New System.Drawing.Point(660, 48)
        _TMain_PI_12.Name = "_TMain_PI_12"
        _TMain_PI_12.Size = New System.Drawing.Size(106, 23)
        _TMain_PI_12.TabIndex = 131
        _TMain_PI_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_10
        '
        _TMain_PI_10.BackColor = System.Drawing.Color.Beige
        _TMain_PI_10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_PI_10.Location = New System.Drawing.Point(222, 48)
        _TMain_PI_10.Name = "_TMain_PI_10"
        _TMain_PI_10.Size = New System.Drawing.Size(106, 23)
        _TMain_PI_10.TabIndex = 131
        _TMain_PI_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_11
        '
        _TMain_PI_11.BackColor = System.Drawing.Color.Beige
        _TMain_PI_11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_PI_11.Location = New System.Drawing.Point(660, 18)
        _TMain_PI_11.Name = "_TMain_PI_11"
        _TMain_PI_11.Size = New System.Drawing.Size(106, 23)
        _TMain_PI_11.TabIndex = 131
        _TMain_PI_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_9
        '
        _TMain_PI_9.BackColor = System.Drawing.Color.Beige
        _TMain_PI_9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_PI_9.Location = New System.Drawing.Point(220, 18)
        _TMain_PI_9.Name = "_TMain_PI_9"
        _TMain_PI_9.Size = New System.Drawing.Size(106, 23)
        _TMain_PI_9.TabIndex = 133
        _TMain_PI_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Label15.Location = New System.Drawing.Point(770, 20)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(74, 18)
        Label15.TabIndex = 151
        Label15.Text = "[rpm]"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Label7.Cursor = System.Windows.Forms.Cursors.Default
        Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Label7.Location = New System.Drawing.Point(770, 50)
        Label7.Name = "Label7"
        Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label7.Size = New System.Drawing.Size(60, 18)
        Label7.TabIndex = 151
        Label7.Text = "[rpm]"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Label17.Cursor = System.Windows.Forms.Cursors.Default
        Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Label17.Location = New System.Drawing.Point(332, 50)
        Label17.Name = "Label17"
        Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label17.Size = New System.Drawing.Size(63, 18)
        Label17.TabIndex = 151
        Label17.Text = "[rpm]"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_PI_12
        '
        _L2Main_PI_12.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_PI_12.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_PI_12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_PI_12.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Main_PI_12.Location = New System.Drawing.Point(470, 50)
        _L2Main_PI_12.Name = "_L2Main_PI_12"
        _L2Main_PI_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_PI_12.Size = New System.Drawing.Size(195, 18)
        _L2Main_PI_12.TabIndex = 143
        _L2Main_PI_12.Text = "移動速度-3「11」"
        _L2Main_PI_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_9
        '
        _LMain_PI_9.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_PI_9.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_PI_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_PI_9.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_PI_9.Location = New System.Drawing.Point(6, 20)
        _LMain_PI_9.Name = "_LMain_PI_9"
        _LMain_PI_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_PI_9.Size = New System.Drawing.Size(22, 18)
        _LMain_PI_9.TabIndex = 122
        _LMain_PI_9.Text = "14"
        _LMain_PI_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_PI_12
        '
        _LMain_PI_12.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_PI_12.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_PI_12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_PI_12.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_PI_12.Location = New System.Drawing.Point(446, 50)
        _LMain_PI_12.Name = "_LMain_PI_12"
        _LMain_PI_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_PI_12.Size = New System.Drawing.Size(22, 18)
        _LMain_PI_12.TabIndex = 122
        _LMain_PI_12.Text = "17"
        _LMain_PI_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_PI_9
        '
        _L2Main_PI_9.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_PI_9.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_PI_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_PI_9.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Main_PI_9.Location = New System.Drawing.Point(30, 20)
        _L2Main_PI_9.Name = "_L2Main_PI_9"
        _L2Main_PI_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_PI_9.Size = New System.Drawing.Size(195, 18)
        _L2Main_PI_9.TabIndex = 143
        _L2Main_PI_9.Text = "移動速度-0「00」"
        _L2Main_PI_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_PI_11
        '
        _L2Main_PI_11.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_PI_11.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_PI_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_PI_11.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Main_PI_11.Location = New System.Drawing.Point(470, 20)
        _L2Main_PI_11.Name = "_L2Main_PI_11"
        _L2Main_PI_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_PI_11.Size = New System.Drawing.Size(195, 18)
        _L2Main_PI_11.TabIndex = 143
        _L2Main_PI_11.Text = "移動速度-2「10」"
        _L2Main_PI_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_11
        '
        _LMain_PI_11.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_PI_11.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_PI_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_PI_11.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_PI_11.Location = New System.Drawing.Point(446, 20)
        _LMain_PI_11.Name = "_LMain_PI_11"
        _LMain_PI_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_PI_11.Size = New System.Drawing.Size(22, 18)
        _LMain_PI_11.TabIndex = 122
        _LMain_PI_11.Text = "16"
        _LMain_PI_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Label20.BackColor = System.Drawing.Color.LightSteelBlue
        Label20.Cursor = System.Windows.Forms.Cursors.Default
        Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Label20.Location = New System.Drawing.Point(330, 19)
        Label20.Name = "Label20"
        Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label20.Size = New System.Drawing.Size(66, 20)
        Label20.TabIndex = 147
        Label20.Text = "[rpm]"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_10
        '
        _LMain_PI_10.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_PI_10.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_PI_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_PI_10.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_PI_10.Location = New System.Drawing.Point(6, 50)
        _LMain_PI_10.Name = "_LMain_PI_10"
        _LMain_PI_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_PI_10.Size = New System.Drawing.Size(22, 18)
        _LMain_PI_10.TabIndex = 122
        _LMain_PI_10.Text = "15"
        _LMain_PI_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_PI_10
        '
        _L2Main_PI_10.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_PI_10.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_PI_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_PI_10.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Main_PI_10.Location = New System.Drawing.Point(32, 50)
        _L2Main_PI_10.Name = "_L2Main_PI_10"
        _L2Main_PI_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_PI_10.Size = New System.Drawing.Size(195, 18)
        _L2Main_PI_10.TabIndex = 143
        _L2Main_PI_10.Text = "移動速度-1「01」"
        _L2Main_PI_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Comm
        '
        Comm.BackColor = System.Drawing.Color.LightSteelBlue
        Comm.Controls.Add(GroupBox17)
        Comm.Controls.Add(Label5)
        Comm.Location = New System.Drawing.Point(4, 22)
        Comm.Name = "Comm"
        Comm.Size = New System.Drawing.Size(867, 259)
        Comm.TabIndex = 7
        Comm.Text = "Communication"
        '
        'GroupBox17
        '
        GroupBox17.Controls.Add(Label24)
        GroupBox17.Controls.Add(_TMain_P_2)
        GroupBox17.Controls.Add(UART_Cancel)
        GroupBox17.Controls.Add(_TMain_P_6)
        GroupBox17.Controls.Add(UART_SET)
        GroupBox17.Controls.Add(_TMain_P_5)
        GroupBox17.Controls.Add(_UART_G_3)
        GroupBox17.Controls.Add(_UART_G_1)
        GroupBox17.Controls.Add(_LMain_P_1)
        GroupBox17.Controls.Add(_LSel_P_3)
        GroupBox17.Controls.Add(_TMain_P_1)
        GroupBox17.Controls.Add(_UART_G_2)
        GroupBox17.Controls.Add(_LSel_P_2)
        GroupBox17.Controls.Add(_LMain_P_2)
        GroupBox17.Controls.Add(_L2Sel_P_2)
        GroupBox17.Controls.Add(_CSel_P_2)
        GroupBox17.Controls.Add(_L2Main_P_2)
        GroupBox17.Controls.Add(_L2Main_P_1)
        GroupBox17.Controls.Add(_L2Sel_P_3)
        GroupBox17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GroupBox17.Location = New System.Drawing.Point(3, 5)
        GroupBox17.Name = "GroupBox17"
        GroupBox17.Size = New System.Drawing.Size(859, 253)
        GroupBox17.TabIndex = 157
        GroupBox17.TabStop = False
        GroupBox17.Text = "Communication Parameters"
        '
        'Label24
        '
        Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Label24.Cursor = System.Windows.Forms.Cursors.Default
        Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Label24.Location = New System.Drawing.Point(339, 49)
        Label24.Name = "Label24"
        Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24.Size = New System.Drawing.Size(66, 20)
        Label24.TabIndex = 567
        Label24.Text = "[ｋHz]"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_TMain_P_2
        '
        _TMain_P_2.BackColor = System.Drawing.Color.Beige
        _TMain_P_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_P_2.Location = New System.Drawing.Point(220, 48)
        _TMain_P_2.Name = "_TMain_P_2"
        _TMain_P_2.Size = New System.Drawing.Size(106, 23)
        _TMain_P_2.TabIndex = 76
        _TMain_P_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UART_Cancel
        '
        UART_Cancel.BackColor = System.Drawing.Color.Beige
        UART_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        UART_Cancel.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!)
        UART_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        UART_Cancel.Location = New System.Drawing.Point(707, 103)
        UART_Cancel.Margin = New System.Windows.Forms.Padding(2)
        UART_Cancel.Name = "UART_Cancel"
        UART_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        UART_Cancel.Size = New System.Drawing.Size(96, 44)
        UART_Cancel.TabIndex = 566
        UART_Cancel.Text = "Cancel"
        UART_Cancel.UseVisualStyleBackColor = False
        '
        '_TMain_P_6
        '
        _TMain_P_6.BackColor = System.Drawing.Color.Beige
        _TMain_P_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_P_6.Location = New System.Drawing.Point(220, 158)
        _TMain_P_6.Name = "_TMain_P_6"
        _TMain_P_6.Size = New System.Drawing.Size(106, 23)
        _TMain_P_6.TabIndex = 156
        _TMain_P_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UART_SET
        '
        UART_SET.BackColor = System.Drawing.Color.Beige
        UART_SET.Cursor = System.Windows.Forms.Cursors.Default
        UART_SET.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!)
        UART_SET.ForeColor = System.Drawing.SystemColors.ControlText
        UART_SET.Location = New System.Drawing.Point(600, 103)
        UART_SET.Margin = New System.Windows.Forms.Padding(2)
        UART_SET.Name = "UART_SET"
        UART_SET.RightToLeft = System.Windows.Forms.RightToLeft.No
        UART_SET.Size = New System.Drawing.Size(91, 44)
        UART_SET.TabIndex = 566
        UART_SET.Text = "Set"
        UART_SET.UseVisualStyleBackColor = False
        '
        '_TMain_P_5
        '
        _TMain_P_5.BackColor = System.Drawing.Color.Beige
        _TMain_P_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_P_5.Location = New System.Drawing.Point(220, 78)
        _TMain_P_5.Name = "_TMain_P_5"
        _TMain_P_5.Size = New System.Drawing.Size(106, 23)
        _TMain_P_5.TabIndex = 156
        _TMain_P_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_UART_G_3
        '
        _UART_G_3.Controls.Add(_CSel_P_5)
        _UART_G_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _UART_G_3.Location = New System.Drawing.Point(474, 103)
        _UART_G_3.Name = "_UART_G_3"
        _UART_G_3.Size = New System.Drawing.Size(109, 45)
        _UART_G_3.TabIndex = 154
        _UART_G_3.TabStop = False
        _UART_G_3.Text = "Length"
        '
        '_CSel_P_5
        '
        _CSel_P_5.BackColor = System.Drawing.Color.Beige
        _CSel_P_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _CSel_P_5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _CSel_P_5.FormattingEnabled = True
        _CSel_P_5.Location = New System.Drawing.Point(10, 16)
        _CSel_P_5.Name = "_CSel_P_5"
        _CSel_P_5.Size = New System.Drawing.Size(88, 23)
        _CSel_P_5.TabIndex = 152
        '
        '_UART_G_1
        '
        _UART_G_1.Controls.Add(_CSel_P_3)
        _UART_G_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _UART_G_1.Location = New System.Drawing.Point(220, 103)
        _UART_G_1.Name = "_UART_G_1"
        _UART_G_1.Size = New System.Drawing.Size(100, 45)
        _UART_G_1.TabIndex = 154
        _UART_G_1.TabStop = False
        _UART_G_1.Text = "StopBit"
        '
        '_CSel_P_3
        '
        _CSel_P_3.BackColor = System.Drawing.Color.Beige
        _CSel_P_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _CSel_P_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _CSel_P_3.FormattingEnabled = True
        _CSel_P_3.Location = New System.Drawing.Point(10, 16)
        _CSel_P_3.Name = "_CSel_P_3"
        _CSel_P_3.Size = New System.Drawing.Size(81, 23)
        _CSel_P_3.TabIndex = 153
        '
        '_LMain_P_1
        '
        _LMain_P_1.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_P_1.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_P_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_P_1.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_P_1.Location = New System.Drawing.Point(6, 20)
        _LMain_P_1.Name = "_LMain_P_1"
        _LMain_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_P_1.Size = New System.Drawing.Size(22, 18)
        _LMain_P_1.TabIndex = 71
        _LMain_P_1.Text = "30"
        _LMain_P_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LSel_P_3
        '
        _LSel_P_3.BackColor = System.Drawing.Color.LightSteelBlue
        _LSel_P_3.Cursor = System.Windows.Forms.Cursors.Default
        _LSel_P_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LSel_P_3.ForeColor = System.Drawing.SystemColors.ControlText
        _LSel_P_3.Location = New System.Drawing.Point(6, 80)
        _LSel_P_3.Name = "_LSel_P_3"
        _LSel_P_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LSel_P_3.Size = New System.Drawing.Size(22, 18)
        _LSel_P_3.TabIndex = 68
        _LSel_P_3.Text = "32"
        _LSel_P_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_TMain_P_1
        '
        _TMain_P_1.BackColor = System.Drawing.Color.Beige
        _TMain_P_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_P_1.Location = New System.Drawing.Point(220, 18)
        _TMain_P_1.Name = "_TMain_P_1"
        _TMain_P_1.Size = New System.Drawing.Size(106, 23)
        _TMain_P_1.TabIndex = 77
        _TMain_P_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_UART_G_2
        '
        _UART_G_2.Controls.Add(_CSel_P_4)
        _UART_G_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _UART_G_2.Location = New System.Drawing.Point(332, 103)
        _UART_G_2.Name = "_UART_G_2"
        _UART_G_2.Size = New System.Drawing.Size(130, 45)
        _UART_G_2.TabIndex = 155
        _UART_G_2.TabStop = False
        _UART_G_2.Text = "Parity"
        '
        '_CSel_P_4
        '
        _CSel_P_4.BackColor = System.Drawing.Color.Beige
        _CSel_P_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _CSel_P_4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _CSel_P_4.FormattingEnabled = True
        _CSel_P_4.Location = New System.Drawing.Point(10, 16)
        _CSel_P_4.Name = "_CSel_P_4"
        _CSel_P_4.Size = New System.Drawing.Size(103, 23)
        _CSel_P_4.TabIndex = 79
        '
        '_LSel_P_2
        '
        _LSel_P_2.BackColor = System.Drawing.Color.LightSteelBlue
        _LSel_P_2.Cursor = System.Windows.Forms.Cursors.Default
        _LSel_P_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LSel_P_2.ForeColor = System.Drawing.SystemColors.ControlText
        _LSel_P_2.Location = New System.Drawing.Point(6, 160)
        _LSel_P_2.Name = "_LSel_P_2"
        _LSel_P_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LSel_P_2.Size = New System.Drawing.Size(22, 18)
        _LSel_P_2.TabIndex = 81
        _LSel_P_2.Text = "33"
        _LSel_P_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_P_2
        '
        _LMain_P_2.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_P_2.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_P_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_P_2.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_P_2.Location = New System.Drawing.Point(6, 50)
        _LMain_P_2.Name = "_LMain_P_2"
        _LMain_P_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_P_2.Size = New System.Drawing.Size(22, 18)
        _LMain_P_2.TabIndex = 70
        _LMain_P_2.Text = "31"
        _LMain_P_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Sel_P_2
        '
        _L2Sel_P_2.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Sel_P_2.Cursor = System.Windows.Forms.Cursors.Default
        _L2Sel_P_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Sel_P_2.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Sel_P_2.Location = New System.Drawing.Point(30, 160)
        _L2Sel_P_2.Name = "_L2Sel_P_2"
        _L2Sel_P_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Sel_P_2.Size = New System.Drawing.Size(195, 18)
        _L2Sel_P_2.TabIndex = 73
        _L2Sel_P_2.Text = "通信プロトコルの選択"
        _L2Sel_P_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_CSel_P_2
        '
        _CSel_P_2.BackColor = System.Drawing.Color.Beige
        _CSel_P_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        _CSel_P_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _CSel_P_2.FormattingEnabled = True
        _CSel_P_2.Location = New System.Drawing.Point(220, 190)
        _CSel_P_2.Name = "_CSel_P_2"
        _CSel_P_2.Size = New System.Drawing.Size(143, 23)
        _CSel_P_2.TabIndex = 123
        '
        '_L2Main_P_2
        '
        _L2Main_P_2.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_P_2.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_P_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_P_2.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Main_P_2.Location = New System.Drawing.Point(30, 50)
        _L2Main_P_2.Name = "_L2Main_P_2"
        _L2Main_P_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_P_2.Size = New System.Drawing.Size(195, 18)
        _L2Main_P_2.TabIndex = 110
        _L2Main_P_2.Text = "シリアル通信周波数"
        _L2Main_P_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_P_1
        '
        _L2Main_P_1.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_P_1.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_P_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_P_1.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Main_P_1.Location = New System.Drawing.Point(30, 20)
        _L2Main_P_1.Name = "_L2Main_P_1"
        _L2Main_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_P_1.Size = New System.Drawing.Size(195, 18)
        _L2Main_P_1.TabIndex = 111
        _L2Main_P_1.Text = "Devise ID"
        _L2Main_P_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Sel_P_3
        '
        _L2Sel_P_3.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Sel_P_3.Cursor = System.Windows.Forms.Cursors.Default
        _L2Sel_P_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Sel_P_3.ForeColor = System.Drawing.SystemColors.ControlText
        _L2Sel_P_3.Location = New System.Drawing.Point(30, 80)
        _L2Sel_P_3.Name = "_L2Sel_P_3"
        _L2Sel_P_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Sel_P_3.Size = New System.Drawing.Size(195, 18)
        _L2Sel_P_3.TabIndex = 134
        _L2Sel_P_3.Text = "UARTの設定"
        _L2Sel_P_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Label5.Cursor = System.Windows.Forms.Cursors.Default
        Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.Location = New System.Drawing.Point(782, 23)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(54, 18)
        Label5.TabIndex = 112
        Label5.Text = "[kHz]"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'alarm
        '
        alarm.BackColor = System.Drawing.Color.LightSteelBlue
        alarm.Controls.Add(GroupBox8)
        alarm.Location = New System.Drawing.Point(4, 22)
        alarm.Name = "alarm"
        alarm.Size = New System.Drawing.Size(867, 259)
        alarm.TabIndex = 3
        alarm.Text = "Alarm"
        '
        'GroupBox8
        '
        GroupBox8.Controls.Add(Label162)
        GroupBox8.Controls.Add(Label27)
        GroupBox8.Controls.Add(Label161)
        GroupBox8.Controls.Add(_Lname_4)
        GroupBox8.Controls.Add(_CAlarmMask_7)
        GroupBox8.Controls.Add(_CAlarmMask_0)
        GroupBox8.Controls.Add(_CAlarmMask_3)
        GroupBox8.Controls.Add(_CAlarmMask_6)
        GroupBox8.Controls.Add(_CAlarmMask_5)
        GroupBox8.Controls.Add(_CAlarmMask_4)
        GroupBox8.Controls.Add(_CAlarmMask_2)
        GroupBox8.Controls.Add(_CAlarmMask_1)
        GroupBox8.Controls.Add(_TMain_M_3)
        GroupBox8.Controls.Add(_TMain_M_0)
        GroupBox8.Controls.Add(_TMain_M_1)
        GroupBox8.Controls.Add(_TMain_M_2)
        GroupBox8.Controls.Add(_LMain_M_0)
        GroupBox8.Controls.Add(_LMain_M_1)
        GroupBox8.Controls.Add(_LMain_M_2)
        GroupBox8.Controls.Add(AlarmMask)
        GroupBox8.Controls.Add(_LMain_M_3)
        GroupBox8.Controls.Add(Label30)
        GroupBox8.Controls.Add(_L2Main_M_3)
        GroupBox8.Controls.Add(_L2Main_M_2)
        GroupBox8.Controls.Add(_L2Main_M_1)
        GroupBox8.Controls.Add(_L2Main_M_0)
        GroupBox8.Location = New System.Drawing.Point(3, 5)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(858, 182)
        GroupBox8.TabIndex = 189
        GroupBox8.TabStop = False
        GroupBox8.Text = "Alarm Setting"
        '
        'Label162
        '
        Label162.BackColor = System.Drawing.Color.LightSteelBlue
        Label162.Cursor = System.Windows.Forms.Cursors.Default
        Label162.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label162.ForeColor = System.Drawing.SystemColors.ControlText
        Label162.Location = New System.Drawing.Point(330, 20)
        Label162.Name = "Label162"
        Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label162.Size = New System.Drawing.Size(80, 18)
        Label162.TabIndex = 660
        Label162.Text = "[V]"
        Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Label161.BackColor = System.Drawing.Color.LightSteelBlue
        Label161.Cursor = System.Windows.Forms.Cursors.Default
        Label161.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label161.ForeColor = System.Drawing.SystemColors.ControlText
        Label161.Location = New System.Drawing.Point(330, 50)
        Label161.Name = "Label161"
        Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label161.Size = New System.Drawing.Size(94, 18)
        Label161.TabIndex = 660
        Label161.Text = "[V]"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lname_4
        '
        _Lname_4.BackColor = System.Drawing.Color.LightSteelBlue
        _Lname_4.Cursor = System.Windows.Forms.Cursors.Default
        _Lname_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _Lname_4.ForeColor = System.Drawing.SystemColors.ControlText
        _Lname_4.Location = New System.Drawing.Point(330, 110)
        _Lname_4.Name = "_Lname_4"
        _Lname_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Lname_4.Size = New System.Drawing.Size(94, 18)
        _Lname_4.TabIndex = 660
        _Lname_4.Text = "[%/定格電流]"
        _Lname_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_CAlarmMask_7
        '
        _CAlarmMask_7.AutoSize = True
        _CAlarmMask_7.Location = New System.Drawing.Point(576, 111)
        _CAlarmMask_7.Name = "_CAlarmMask_7"
        _CAlarmMask_7.Size = New System.Drawing.Size(135, 16)
        _CAlarmMask_7.TabIndex = 188
        _CAlarmMask_7.Text = "電圧低下アラームマスク"
        _CAlarmMask_7.UseVisualStyleBackColor = True
        '
        '_CAlarmMask_0
        '
        _CAlarmMask_0.AutoSize = True
        _CAlarmMask_0.Location = New System.Drawing.Point(576, 141)
        _CAlarmMask_0.Name = "_CAlarmMask_0"
        _CAlarmMask_0.Size = New System.Drawing.Size(111, 16)
        _CAlarmMask_0.TabIndex = 182
        _CAlarmMask_0.Text = "脱調アラームマスク"
        _CAlarmMask_0.UseVisualStyleBackColor = True
        '
        '_CAlarmMask_3
        '
        _CAlarmMask_3.AutoSize = True
        _CAlarmMask_3.Location = New System.Drawing.Point(576, 51)
        _CAlarmMask_3.Name = "_CAlarmMask_3"
        _CAlarmMask_3.Size = New System.Drawing.Size(159, 16)
        _CAlarmMask_3.TabIndex = 184
        _CAlarmMask_3.Text = "電流制御異常アラームマスク"
        _CAlarmMask_3.UseVisualStyleBackColor = True
        '
        '_CAlarmMask_6
        '
        _CAlarmMask_6.AutoSize = True
        _CAlarmMask_6.Location = New System.Drawing.Point(449, 109)
        _CAlarmMask_6.Name = "_CAlarmMask_6"
        _CAlarmMask_6.Size = New System.Drawing.Size(93, 16)
        _CAlarmMask_6.TabIndex = 181
        _CAlarmMask_6.Text = "アラームマスク6"
        _CAlarmMask_6.UseVisualStyleBackColor = True
        _CAlarmMask_6.Visible = False
        '
        '_CAlarmMask_5
        '
        _CAlarmMask_5.AutoSize = True
        _CAlarmMask_5.Location = New System.Drawing.Point(576, 81)
        _CAlarmMask_5.Name = "_CAlarmMask_5"
        _CAlarmMask_5.Size = New System.Drawing.Size(111, 16)
        _CAlarmMask_5.TabIndex = 186
        _CAlarmMask_5.Text = "過熱アラームマスク"
        _CAlarmMask_5.UseVisualStyleBackColor = True
        '
        '_CAlarmMask_4
        '
        _CAlarmMask_4.AutoSize = True
        _CAlarmMask_4.Location = New System.Drawing.Point(449, 90)
        _CAlarmMask_4.Name = "_CAlarmMask_4"
        _CAlarmMask_4.Size = New System.Drawing.Size(93, 16)
        _CAlarmMask_4.TabIndex = 183
        _CAlarmMask_4.Text = "アラームマスク4"
        _CAlarmMask_4.UseVisualStyleBackColor = True
        _CAlarmMask_4.Visible = False
        '
        '_CAlarmMask_2
        '
        _CAlarmMask_2.AutoSize = True
        _CAlarmMask_2.Location = New System.Drawing.Point(576, 21)
        _CAlarmMask_2.Name = "_CAlarmMask_2"
        _CAlarmMask_2.Size = New System.Drawing.Size(123, 16)
        _CAlarmMask_2.TabIndex = 185
        _CAlarmMask_2.Text = "過負荷アラームマスク"
        _CAlarmMask_2.UseVisualStyleBackColor = True
        '
        '_CAlarmMask_1
        '
        _CAlarmMask_1.AutoSize = True
        _CAlarmMask_1.Location = New System.Drawing.Point(449, 67)
        _CAlarmMask_1.Name = "_CAlarmMask_1"
        _CAlarmMask_1.Size = New System.Drawing.Size(93, 16)
        _CAlarmMask_1.TabIndex = 187
        _CAlarmMask_1.Text = "アラームマスク1"
        _CAlarmMask_1.UseVisualStyleBackColor = True
        _CAlarmMask_1.Visible = False
        '
        '_TMain_M_3
        '
        _TMain_M_3.BackColor = System.Drawing.Color.Beige
        _TMain_M_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_M_3.Location = New System.Drawing.Point(220, 108)
        _TMain_M_3.Name = "_TMain_M_3"
        _TMain_M_3.Size = New System.Drawing.Size(106, 23)
        _TMain_M_3.TabIndex = 175
        _TMain_M_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_0
        '
        _TMain_M_0.BackColor = System.Drawing.Color.Beige
        _TMain_M_0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_M_0.Location = New System.Drawing.Point(220, 18)
        _TMain_M_0.Name = "_TMain_M_0"
        _TMain_M_0.Size = New System.Drawing.Size(106, 23)
        _TMain_M_0.TabIndex = 173
        _TMain_M_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_1
        '
        _TMain_M_1.BackColor = System.Drawing.Color.Beige
        _TMain_M_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_M_1.Location = New System.Drawing.Point(220, 48)
        _TMain_M_1.Name = "_TMain_M_1"
        _TMain_M_1.Size = New System.Drawing.Size(106, 23)
        _TMain_M_1.TabIndex = 174
        _TMain_M_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_2
        '
        _TMain_M_2.BackColor = System.Drawing.Color.Beige
        _TMain_M_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _TMain_M_2.Location = New System.Drawing.Point(220, 78)
        _TMain_M_2.Name = "_TMain_M_2"
        _TMain_M_2.Size = New System.Drawing.Size(106, 23)
        _TMain_M_2.TabIndex = 172
        _TMain_M_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LMain_M_0
        '
        _LMain_M_0.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_M_0.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_M_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_M_0.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_M_0.Location = New System.Drawing.Point(6, 20)
        _LMain_M_0.Name = "_LMain_M_0"
        _LMain_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_M_0.Size = New System.Drawing.Size(22, 18)
        _LMain_M_0.TabIndex = 169
        _LMain_M_0.Text = "36"
        _LMain_M_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_1
        '
        _LMain_M_1.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_M_1.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_M_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_M_1.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_M_1.Location = New System.Drawing.Point(6, 50)
        _LMain_M_1.Name = "_LMain_M_1"
        _LMain_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_M_1.Size = New System.Drawing.Size(22, 18)
        _LMain_M_1.TabIndex = 168
        _LMain_M_1.Text = "37"
        _LMain_M_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_2
        '
        _LMain_M_2.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_M_2.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_M_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_M_2.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_M_2.Location = New System.Drawing.Point(6, 80)
        _LMain_M_2.Name = "_LMain_M_2"
        _LMain_M_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_M_2.Size = New System.Drawing.Size(22, 18)
        _LMain_M_2.TabIndex = 167
        _LMain_M_2.Text = "38"
        _LMain_M_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AlarmMask
        '
        AlarmMask.BackColor = System.Drawing.Color.LightSteelBlue
        AlarmMask.Cursor = System.Windows.Forms.Cursors.Default
        AlarmMask.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AlarmMask.ForeColor = System.Drawing.SystemColors.ControlText
        AlarmMask.Location = New System.Drawing.Point(446, 20)
        AlarmMask.Name = "AlarmMask"
        AlarmMask.RightToLeft = System.Windows.Forms.RightToLeft.No
        AlarmMask.Size = New System.Drawing.Size(22, 18)
        AlarmMask.TabIndex = 171
        AlarmMask.Text = "35"
        AlarmMask.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_3
        '
        _LMain_M_3.BackColor = System.Drawing.Color.LightSteelBlue
        _LMain_M_3.Cursor = System.Windows.Forms.Cursors.Default
        _LMain_M_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _LMain_M_3.ForeColor = System.Drawing.SystemColors.ControlText
        _LMain_M_3.Location = New System.Drawing.Point(6, 110)
        _LMain_M_3.Name = "_LMain_M_3"
        _LMain_M_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _LMain_M_3.Size = New System.Drawing.Size(22, 18)
        _LMain_M_3.TabIndex = 170
        _LMain_M_3.Text = "39"
        _LMain_M_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Label30.BackColor = System.Drawing.Color.LightSteelBlue
        Label30.Cursor = System.Windows.Forms.Cursors.Default
        Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label30.ForeColor = System.Drawing.Color.Black
        Label30.Location = New System.Drawing.Point(470, 20)
        Label30.Name = "Label30"
        Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label30.Size = New System.Drawing.Size(195, 18)
        Label30.TabIndex = 180
        Label30.Text = "Alarm Mask"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_3
        '
        _L2Main_M_3.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_M_3.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_M_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_M_3.ForeColor = System.Drawing.Color.Black
        _L2Main_M_3.Location = New System.Drawing.Point(28, 110)
        _L2Main_M_3.Name = "_L2Main_M_3"
        _L2Main_M_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_M_3.Size = New System.Drawing.Size(195, 18)
        _L2Main_M_3.TabIndex = 179
        _L2Main_M_3.Text = "電流制御異常検出値 "
        _L2Main_M_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_2
        '
        _L2Main_M_2.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_M_2.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_M_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_M_2.ForeColor = System.Drawing.Color.Black
        _L2Main_M_2.Location = New System.Drawing.Point(28, 80)
        _L2Main_M_2.Name = "_L2Main_M_2"
        _L2Main_M_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_M_2.Size = New System.Drawing.Size(195, 18)
        _L2Main_M_2.TabIndex = 176
        _L2Main_M_2.Text = "過熱検出値"
        _L2Main_M_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_1
        '
        _L2Main_M_1.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_M_1.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_M_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_M_1.ForeColor = System.Drawing.Color.Black
        _L2Main_M_1.Location = New System.Drawing.Point(28, 50)
        _L2Main_M_1.Name = "_L2Main_M_1"
        _L2Main_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_M_1.Size = New System.Drawing.Size(195, 18)
        _L2Main_M_1.TabIndex = 177
        _L2Main_M_1.Text = "電圧低下検出値"
        _L2Main_M_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_0
        '
        _L2Main_M_0.BackColor = System.Drawing.Color.LightSteelBlue
        _L2Main_M_0.Cursor = System.Windows.Forms.Cursors.Default
        _L2Main_M_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _L2Main_M_0.ForeColor = System.Drawing.Color.Black
        _L2Main_M_0.Location = New System.Drawing.Point(28, 20)
        _L2Main_M_0.Name = "_L2Main_M_0"
        _L2Main_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _L2Main_M_0.Size = New System.Drawing.Size(195, 18)
        _L2Main_M_0.TabIndex = 178
        _L2Main_M_0.Text = "過電圧検出値 "
        _L2Main_M_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Motor
        '
        Motor.BackColor = System.Drawing.Color.LightSteelBlue
        Motor.Controls.Add(demo_step1)
        Motor.Controls.Add(SaveButtun2)
        Motor.Location = New System.Drawing.Point(4, 22)
        Motor.Name = "Motor"
        Motor.Size = New System.Drawing.Size(867, 259)
        Motor.TabIndex = 4
        Motor.Text = "Motor"
    End Sub
#End Region

End Class
