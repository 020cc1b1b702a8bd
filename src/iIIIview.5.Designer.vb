Partial Class iIIIview
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        '_LStatus_7
        '
        Me._LStatus_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LStatus_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LStatus_7.Location = New System.Drawing.Point(6, 75)
        Me._LStatus_7.Name = "_LStatus_7"
        Me._LStatus_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LStatus_7.Size = New System.Drawing.Size(90, 17)
        Me._LStatus_7.TabIndex = 38
        Me._LStatus_7.Text = "Velocity Limit"
        Me._LStatus_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LStatus_13
        '
        Me._LStatus_13.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LStatus_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LStatus_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._LStatus_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LStatus_13.Location = New System.Drawing.Point(6, 117)
        Me._LStatus_13.Name = "_LStatus_13"
        Me._LStatus_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LStatus_13.Size = New System.Drawing.Size(90, 17)
        Me._LStatus_13.TabIndex = 32
        Me._LStatus_13.Text = "Sensor Error"
        Me._LStatus_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LDigitalIn_7
        '
        Me._LDigitalIn_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LDigitalIn_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LDigitalIn_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LDigitalIn_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LDigitalIn_7.Location = New System.Drawing.Point(22, 61)
        Me._LDigitalIn_7.Name = "_LDigitalIn_7"
        Me._LDigitalIn_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LDigitalIn_7.Size = New System.Drawing.Size(100, 17)
        Me._LDigitalIn_7.TabIndex = 28
        Me._LDigitalIn_7.Text = "IN 8"
        Me._LDigitalIn_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LDigitalIn_6
        '
        Me._LDigitalIn_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LDigitalIn_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LDigitalIn_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LDigitalIn_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LDigitalIn_6.Location = New System.Drawing.Point(22, 39)
        Me._LDigitalIn_6.Name = "_LDigitalIn_6"
        Me._LDigitalIn_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LDigitalIn_6.Size = New System.Drawing.Size(100, 16)
        Me._LDigitalIn_6.TabIndex = 27
        Me._LDigitalIn_6.Text = "IN 7"
        Me._LDigitalIn_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LDigitalIn_5
        '
        Me._LDigitalIn_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LDigitalIn_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LDigitalIn_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LDigitalIn_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LDigitalIn_5.Location = New System.Drawing.Point(22, 17)
        Me._LDigitalIn_5.Name = "_LDigitalIn_5"
        Me._LDigitalIn_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LDigitalIn_5.Size = New System.Drawing.Size(100, 16)
        Me._LDigitalIn_5.TabIndex = 26
        Me._LDigitalIn_5.Text = "IN 6"
        Me._LDigitalIn_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.Location = New System.Drawing.Point(6, 61)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(17, 17)
        Me._Label1_7.TabIndex = 22
        Me._Label1_7.Text = "8"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_6.Location = New System.Drawing.Point(6, 39)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(17, 17)
        Me._Label1_6.TabIndex = 21
        Me._Label1_6.Text = "7"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_5.Location = New System.Drawing.Point(6, 17)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(17, 17)
        Me._Label1_5.TabIndex = 20
        Me._Label1_5.Text = "6"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LDigitalOut_3
        '
        Me._LDigitalOut_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LDigitalOut_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LDigitalOut_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LDigitalOut_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LDigitalOut_3.Location = New System.Drawing.Point(22, 129)
        Me._LDigitalOut_3.Name = "_LDigitalOut_3"
        Me._LDigitalOut_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LDigitalOut_3.Size = New System.Drawing.Size(100, 16)
        Me._LDigitalOut_3.TabIndex = 10
        Me._LDigitalOut_3.Text = "OUT 4"
        Me._LDigitalOut_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LDigitalOut_2
        '
        Me._LDigitalOut_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LDigitalOut_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LDigitalOut_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LDigitalOut_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LDigitalOut_2.Location = New System.Drawing.Point(22, 111)
        Me._LDigitalOut_2.Name = "_LDigitalOut_2"
        Me._LDigitalOut_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LDigitalOut_2.Size = New System.Drawing.Size(100, 16)
        Me._LDigitalOut_2.TabIndex = 9
        Me._LDigitalOut_2.Text = "OUT 3"
        Me._LDigitalOut_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LDigitalOut_1
        '
        Me._LDigitalOut_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LDigitalOut_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LDigitalOut_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LDigitalOut_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LDigitalOut_1.Location = New System.Drawing.Point(22, 93)
        Me._LDigitalOut_1.Name = "_LDigitalOut_1"
        Me._LDigitalOut_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LDigitalOut_1.Size = New System.Drawing.Size(100, 16)
        Me._LDigitalOut_1.TabIndex = 8
        Me._LDigitalOut_1.Text = "OUT 2"
        Me._LDigitalOut_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_11.Location = New System.Drawing.Point(6, 129)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(17, 17)
        Me._Label1_11.TabIndex = 5
        Me._Label1_11.Text = "4"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_10.Location = New System.Drawing.Point(6, 111)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(17, 17)
        Me._Label1_10.TabIndex = 4
        Me._Label1_10.Text = "3"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_9.Location = New System.Drawing.Point(6, 93)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(17, 17)
        Me._Label1_9.TabIndex = 3
        Me._Label1_9.Text = "2"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ctrl_List
        '
        Me.Ctrl_List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ctrl_List.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ctrl_List.FormattingEnabled = True
        Me.Ctrl_List.Location = New System.Drawing.Point(205, 2)
        Me.Ctrl_List.Name = "Ctrl_List"
        Me.Ctrl_List.Size = New System.Drawing.Size(130, 24)
        Me.Ctrl_List.TabIndex = 573
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Ctrl_List)
        Me.Panel5.Controls.Add(Me.Label_ctrl)
        Me.Panel5.Location = New System.Drawing.Point(905, 817)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(350, 31)
        Me.Panel5.TabIndex = 574
        Me.Panel5.Visible = False
        '
        'MotorInfo
        '
        Me.MotorInfo.Appearance = System.Windows.Forms.Appearance.Button
        Me.MotorInfo.BackColor = System.Drawing.Color.Beige
        Me.MotorInfo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MotorInfo.Location = New System.Drawing.Point(12, 54)
        Me.MotorInfo.Name = "MotorInfo"
        Me.MotorInfo.Size = New System.Drawing.Size(91, 34)
        Me.MotorInfo.TabIndex = 575
        Me.MotorInfo.Text = "モータ情報表示"
        Me.MotorInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MotorInfo.UseVisualStyleBackColor = False
        '
        'DataDownload
        '
        Me.DataDownload.FileName = "OpenFileDialog1"
        '
        'Debug_View
        '
        Me.Debug_View.Controls.Add(Me._TidL_5)
        Me.Debug_View.Controls.Add(Me._Tid_bit_7)
        Me.Debug_View.Controls.Add(Me._Tid_bit_0)
        Me.Debug_View.Controls.Add(Me.HistoryLoad)
        Me.Debug_View.Controls.Add(Me._Tid_bit_6)
        Me.Debug_View.Controls.Add(Me.HistorySave)
        Me.Debug_View.Controls.Add(Me._Tid_bit_1)
        Me.Debug_View.Controls.Add(Me._Tid_bit_5)
        Me.Debug_View.Controls.Add(Me._Tid_bit_2)
        Me.Debug_View.Controls.Add(Me._Tid_bit_4)
        Me.Debug_View.Controls.Add(Me._Tid_bit_3)
        Me.Debug_View.Controls.Add(Me.LoadButtun)
        Me.Debug_View.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Debug_View.ForeColor = System.Drawing.Color.Black
        Me.Debug_View.Location = New System.Drawing.Point(1345, 540)
        Me.Debug_View.Name = "Debug_View"
        Me.Debug_View.Size = New System.Drawing.Size(623, 312)
        Me.Debug_View.TabIndex = 635
        Me.Debug_View.TabStop = False
        Me.Debug_View.Text = "Debug"
        Me.Debug_View.Visible = False
        '
        '_TidL_5
        '
        Me._TidL_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._TidL_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TidL_5.Location = New System.Drawing.Point(345, 28)
        Me._TidL_5.Multiline = True
        Me._TidL_5.Name = "_TidL_5"
        Me._TidL_5.ReadOnly = True
        Me._TidL_5.Size = New System.Drawing.Size(76, 48)
        Me._TidL_5.TabIndex = 686
        Me._TidL_5.Text = "16 bit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "32 bit"
        Me._TidL_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._TidL_5.Visible = False
        '
        '_Tid_bit_7
        '
        Me._Tid_bit_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_7.Location = New System.Drawing.Point(345, 258)
        Me._Tid_bit_7.Multiline = True
        Me._Tid_bit_7.Name = "_Tid_bit_7"
        Me._Tid_bit_7.ReadOnly = True
        Me._Tid_bit_7.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_7.TabIndex = 694
        Me._Tid_bit_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_7.Visible = False
        '
        '_Tid_bit_0
        '
        Me._Tid_bit_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_0.Location = New System.Drawing.Point(345, 76)
        Me._Tid_bit_0.Multiline = True
        Me._Tid_bit_0.Name = "_Tid_bit_0"
        Me._Tid_bit_0.ReadOnly = True
        Me._Tid_bit_0.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_0.TabIndex = 687
        Me._Tid_bit_0.TabStop = False
        Me._Tid_bit_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_0.Visible = False
        Me._Tid_bit_0.WordWrap = False
        '
        'HistoryLoad
        '
        Me.HistoryLoad.BackColor = System.Drawing.Color.Beige
        Me.HistoryLoad.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HistoryLoad.Location = New System.Drawing.Point(171, 24)
        Me.HistoryLoad.Name = "HistoryLoad"
        Me.HistoryLoad.Size = New System.Drawing.Size(120, 36)
        Me.HistoryLoad.TabIndex = 595
        Me.HistoryLoad.Text = "Alarm History Load"
        Me.HistoryLoad.UseVisualStyleBackColor = False
        Me.HistoryLoad.Visible = False
        '
        '_Tid_bit_6
        '
        Me._Tid_bit_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_6.Location = New System.Drawing.Point(345, 232)
        Me._Tid_bit_6.Multiline = True
        Me._Tid_bit_6.Name = "_Tid_bit_6"
        Me._Tid_bit_6.ReadOnly = True
        Me._Tid_bit_6.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_6.TabIndex = 693
        Me._Tid_bit_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_6.Visible = False
        '
        'HistorySave
        '
        Me.HistorySave.BackColor = System.Drawing.Color.Beige
        Me.HistorySave.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HistorySave.Location = New System.Drawing.Point(33, 24)
        Me.HistorySave.Name = "HistorySave"
        Me.HistorySave.Size = New System.Drawing.Size(120, 36)
        Me.HistorySave.TabIndex = 595
        Me.HistorySave.Text = "Alarm History Save"
        Me.HistorySave.UseVisualStyleBackColor = False
        Me.HistorySave.Visible = False
        '
        '_Tid_bit_1
        '
        Me._Tid_bit_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_1.Location = New System.Drawing.Point(345, 102)
        Me._Tid_bit_1.Multiline = True
        Me._Tid_bit_1.Name = "_Tid_bit_1"
        Me._Tid_bit_1.ReadOnly = True
        Me._Tid_bit_1.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_1.TabIndex = 688
        Me._Tid_bit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_1.Visible = False
        '
        '_Tid_bit_5
        '
        Me._Tid_bit_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_5.Location = New System.Drawing.Point(345, 206)
        Me._Tid_bit_5.Multiline = True
        Me._Tid_bit_5.Name = "_Tid_bit_5"
        Me._Tid_bit_5.ReadOnly = True
        Me._Tid_bit_5.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_5.TabIndex = 692
        Me._Tid_bit_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_5.Visible = False
        '
        '_Tid_bit_2
        '
        Me._Tid_bit_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_2.Location = New System.Drawing.Point(345, 128)
        Me._Tid_bit_2.Multiline = True
        Me._Tid_bit_2.Name = "_Tid_bit_2"
        Me._Tid_bit_2.ReadOnly = True
        Me._Tid_bit_2.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_2.TabIndex = 689
        Me._Tid_bit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_2.Visible = False
        '
        '_Tid_bit_4
        '
        Me._Tid_bit_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_4.Location = New System.Drawing.Point(345, 180)
        Me._Tid_bit_4.Multiline = True
        Me._Tid_bit_4.Name = "_Tid_bit_4"
        Me._Tid_bit_4.ReadOnly = True
        Me._Tid_bit_4.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_4.TabIndex = 691
        Me._Tid_bit_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_4.Visible = False
        '
        '_Tid_bit_3
        '
        Me._Tid_bit_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Tid_bit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tid_bit_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tid_bit_3.Location = New System.Drawing.Point(345, 154)
        Me._Tid_bit_3.Multiline = True
        Me._Tid_bit_3.Name = "_Tid_bit_3"
        Me._Tid_bit_3.ReadOnly = True
        Me._Tid_bit_3.Size = New System.Drawing.Size(76, 26)
        Me._Tid_bit_3.TabIndex = 690
        Me._Tid_bit_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Tid_bit_3.Visible = False
        '
        'LoadButtun
        '
        Me.LoadButtun.BackColor = System.Drawing.Color.Beige
        Me.LoadButtun.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LoadButtun.Location = New System.Drawing.Point(-55, 93)
        Me.LoadButtun.Name = "LoadButtun"
        Me.LoadButtun.Size = New System.Drawing.Size(104, 36)
        Me.LoadButtun.TabIndex = 595
        Me.LoadButtun.Text = "Parameters Read"
        Me.LoadButtun.UseVisualStyleBackColor = False
        Me.LoadButtun.Visible = False
        '
        'FsaveButton
        '
        Me.FsaveButton.BackColor = System.Drawing.Color.Beige
        Me.FsaveButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FsaveButton.Location = New System.Drawing.Point(6, 12)
        Me.FsaveButton.Name = "FsaveButton"
        Me.FsaveButton.Size = New System.Drawing.Size(144, 26)
        Me.FsaveButton.TabIndex = 636
        Me.FsaveButton.Text = "Driver -> PC"
        Me.FsaveButton.UseVisualStyleBackColor = False
        '
        'FLoadButton
        '
        Me.FLoadButton.BackColor = System.Drawing.Color.Beige
        Me.FLoadButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FLoadButton.Location = New System.Drawing.Point(6, 42)
        Me.FLoadButton.Name = "FLoadButton"
        Me.FLoadButton.Size = New System.Drawing.Size(144, 26)
        Me.FLoadButton.TabIndex = 637
        Me.FLoadButton.Text = "PC -> Driver"
        Me.FLoadButton.UseVisualStyleBackColor = False
        '
        'PortOpen
        '
        Me.PortOpen.BackColor = System.Drawing.Color.Beige
        Me.PortOpen.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PortOpen.Location = New System.Drawing.Point(9, 38)
        Me.PortOpen.Name = "PortOpen"
        Me.PortOpen.Size = New System.Drawing.Size(85, 26)
        Me.PortOpen.TabIndex = 638
        Me.PortOpen.Text = "Port Search"
        Me.PortOpen.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.MotorInfo)
        Me.Panel9.Location = New System.Drawing.Point(905, 686)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(380, 125)
        Me.Panel9.TabIndex = 640
        Me.Panel9.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Cancel2)
        Me.GroupBox1.Controls.Add(Me.Panel10)
        Me.GroupBox1.Controls.Add(Me.ParaBox)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(1345, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(577, 302)
        Me.GroupBox1.TabIndex = 644
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parameter"
        Me.GroupBox1.Visible = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Beige
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(124, 19)
        Me.Label35.TabIndex = 684
        Me.Label35.Text = "Group"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cancel2
        '
        Me.Cancel2.BackColor = System.Drawing.Color.Beige
        Me.Cancel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cancel2.Location = New System.Drawing.Point(10, 269)
        Me.Cancel2.Name = "Cancel2"
        Me.Cancel2.Size = New System.Drawing.Size(124, 24)
        Me.Cancel2.TabIndex = 683
        Me.Cancel2.Text = "Cancel"
        Me.Cancel2.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TextBox5)
        Me.Panel10.Controls.Add(Me._TP_IDC2_7)
        Me.Panel10.Controls.Add(Me._TP_IDC2_4)
        Me.Panel10.Controls.Add(Me._TP_IDC2_6)
        Me.Panel10.Controls.Add(Me._TP_IDC2_3)
        Me.Panel10.Controls.Add(Me._TP_IDC2_5)
        Me.Panel10.Controls.Add(Me._TP_IDC2_2)
        Me.Panel10.Controls.Add(Me._TP_IDC2_1)
        Me.Panel10.Controls.Add(Me._TP_IDC2_0)
        Me.Panel10.Controls.Add(Me.TextBox1)
        Me.Panel10.Controls.Add(Me.TextBox2)
        Me.Panel10.Controls.Add(Me.TextBox3)
        Me.Panel10.Controls.Add(Me.TextBox4)
        Me.Panel10.Controls.Add(Me._TP_IDL_0)
        Me.Panel10.Controls.Add(Me._TP_ID16_7)
        Me.Panel10.Controls.Add(Me._TP_IDC_7)
        Me.Panel10.Controls.Add(Me._TP_ID16_4)
        Me.Panel10.Controls.Add(Me._TP_ID16_6)
        Me.Panel10.Controls.Add(Me._TP_IDC_6)
        Me.Panel10.Controls.Add(Me._TP_ID16_3)
        Me.Panel10.Controls.Add(Me._TP_ID16_5)
        Me.Panel10.Controls.Add(Me._TP_IDC_4)
        Me.Panel10.Controls.Add(Me._TP_ID16_2)
        Me.Panel10.Controls.Add(Me._TP_ID10_7)
        Me.Panel10.Controls.Add(Me._TP_IDC_5)
        Me.Panel10.Controls.Add(Me._TP_ID16_1)
        Me.Panel10.Controls.Add(Me._TP_ID10_4)
        Me.Panel10.Controls.Add(Me._TP_IDC_3)
        Me.Panel10.Controls.Add(Me._TP_ID10_6)
        Me.Panel10.Controls.Add(Me._TP_ID10_3)
        Me.Panel10.Controls.Add(Me._TP_IDC_2)
        Me.Panel10.Controls.Add(Me._TP_ID10_5)
        Me.Panel10.Controls.Add(Me._TP_ID16_0)
        Me.Panel10.Controls.Add(Me._TP_IDC_1)
        Me.Panel10.Controls.Add(Me._TP_ID10_2)
        Me.Panel10.Controls.Add(Me._TP_ID_7)
        Me.Panel10.Controls.Add(Me._TP_IDC_0)
        Me.Panel10.Controls.Add(Me._TP_ID_4)
        Me.Panel10.Controls.Add(Me._TP_ID_6)
        Me.Panel10.Controls.Add(Me._TP_ID10_1)
        Me.Panel10.Controls.Add(Me._TP_ID_3)
        Me.Panel10.Controls.Add(Me._TP_ID_5)
        Me.Panel10.Controls.Add(Me._TP_ID_2)
        Me.Panel10.Controls.Add(Me._TP_ID10_0)
        Me.Panel10.Controls.Add(Me._TP_ID_1)
        Me.Panel10.Controls.Add(Me._TP_ID_0)
        Me.Panel10.Location = New System.Drawing.Point(140, 16)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(419, 274)
        Me.Panel10.TabIndex = 681
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Beige
        Me.TextBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(57, 4)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(167, 50)
        Me.TextBox5.TabIndex = 689
        Me.TextBox5.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Content"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_IDC2_7
        '
        Me._TP_IDC2_7.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_7.Location = New System.Drawing.Point(57, 236)
        Me._TP_IDC2_7.Multiline = True
        Me._TP_IDC2_7.Name = "_TP_IDC2_7"
        Me._TP_IDC2_7.ReadOnly = True
        Me._TP_IDC2_7.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_7.TabIndex = 683
        '
        '_TP_IDC2_4
        '
        Me._TP_IDC2_4.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_4.Location = New System.Drawing.Point(57, 158)
        Me._TP_IDC2_4.Multiline = True
        Me._TP_IDC2_4.Name = "_TP_IDC2_4"
        Me._TP_IDC2_4.ReadOnly = True
        Me._TP_IDC2_4.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_4.TabIndex = 684
        '
        '_TP_IDC2_6
        '
        Me._TP_IDC2_6.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_6.Location = New System.Drawing.Point(57, 210)
        Me._TP_IDC2_6.Multiline = True
        Me._TP_IDC2_6.Name = "_TP_IDC2_6"
        Me._TP_IDC2_6.ReadOnly = True
        Me._TP_IDC2_6.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_6.TabIndex = 681
        '
        '_TP_IDC2_3
        '
        Me._TP_IDC2_3.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_3.Location = New System.Drawing.Point(57, 132)
        Me._TP_IDC2_3.Multiline = True
        Me._TP_IDC2_3.Name = "_TP_IDC2_3"
        Me._TP_IDC2_3.ReadOnly = True
        Me._TP_IDC2_3.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_3.TabIndex = 682
        '
        '_TP_IDC2_5
        '
        Me._TP_IDC2_5.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_5.Location = New System.Drawing.Point(57, 184)
        Me._TP_IDC2_5.Multiline = True
        Me._TP_IDC2_5.Name = "_TP_IDC2_5"
        Me._TP_IDC2_5.ReadOnly = True
        Me._TP_IDC2_5.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_5.TabIndex = 685
        '
        '_TP_IDC2_2
        '
        Me._TP_IDC2_2.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_2.Location = New System.Drawing.Point(57, 106)
        Me._TP_IDC2_2.Multiline = True
        Me._TP_IDC2_2.Name = "_TP_IDC2_2"
        Me._TP_IDC2_2.ReadOnly = True
        Me._TP_IDC2_2.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_2.TabIndex = 688
        '
        '_TP_IDC2_1
        '
        Me._TP_IDC2_1.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_1.Location = New System.Drawing.Point(57, 80)
        Me._TP_IDC2_1.Multiline = True
        Me._TP_IDC2_1.Name = "_TP_IDC2_1"
        Me._TP_IDC2_1.ReadOnly = True
        Me._TP_IDC2_1.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_1.TabIndex = 686
        '
        '_TP_IDC2_0
        '
        Me._TP_IDC2_0.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC2_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC2_0.Location = New System.Drawing.Point(57, 54)
        Me._TP_IDC2_0.Multiline = True
        Me._TP_IDC2_0.Name = "_TP_IDC2_0"
        Me._TP_IDC2_0.ReadOnly = True
        Me._TP_IDC2_0.Size = New System.Drawing.Size(167, 26)
        Me._TP_IDC2_0.TabIndex = 687
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Beige
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(332, 29)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(80, 25)
        Me.TextBox1.TabIndex = 680
        Me.TextBox1.Text = "HEX"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Beige
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(225, 29)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(106, 25)
        Me.TextBox2.TabIndex = 679
        Me.TextBox2.Text = "DEC"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Beige
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(225, 4)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(187, 25)
        Me.TextBox3.TabIndex = 678
        Me.TextBox3.Text = "Data"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Beige
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(423, 4)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(160, 40)
        Me.TextBox4.TabIndex = 677
        Me.TextBox4.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cntents"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Visible = False
        '
        '_TP_IDL_0
        '
        Me._TP_IDL_0.BackColor = System.Drawing.Color.Beige
        Me._TP_IDL_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDL_0.Location = New System.Drawing.Point(6, 4)
        Me._TP_IDL_0.Multiline = True
        Me._TP_IDL_0.Name = "_TP_IDL_0"
        Me._TP_IDL_0.ReadOnly = True
        Me._TP_IDL_0.Size = New System.Drawing.Size(50, 50)
        Me._TP_IDL_0.TabIndex = 676
        Me._TP_IDL_0.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me._TP_IDL_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_ID16_7
        '
        Me._TP_ID16_7.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_7.Location = New System.Drawing.Point(332, 236)
        Me._TP_ID16_7.Multiline = True
        Me._TP_ID16_7.Name = "_TP_ID16_7"
        Me._TP_ID16_7.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_7.TabIndex = 664
        Me._TP_ID16_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_IDC_7
        '
        Me._TP_IDC_7.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_7.Location = New System.Drawing.Point(423, 226)
        Me._TP_IDC_7.Multiline = True
        Me._TP_IDC_7.Name = "_TP_IDC_7"
        Me._TP_IDC_7.ReadOnly = True
        Me._TP_IDC_7.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_7.TabIndex = 671
        Me._TP_IDC_7.Visible = False
        '
        '_TP_ID16_4
        '
        Me._TP_ID16_4.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_4.Location = New System.Drawing.Point(332, 158)
        Me._TP_ID16_4.Multiline = True
        Me._TP_ID16_4.Name = "_TP_ID16_4"
        Me._TP_ID16_4.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_4.TabIndex = 663
        Me._TP_ID16_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID16_6
        '
        Me._TP_ID16_6.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_6.Location = New System.Drawing.Point(332, 210)
        Me._TP_ID16_6.Multiline = True
        Me._TP_ID16_6.Name = "_TP_ID16_6"
        Me._TP_ID16_6.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_6.TabIndex = 665
        Me._TP_ID16_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_IDC_6
        '
        Me._TP_IDC_6.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_6.Location = New System.Drawing.Point(423, 200)
        Me._TP_IDC_6.Multiline = True
        Me._TP_IDC_6.Name = "_TP_IDC_6"
        Me._TP_IDC_6.ReadOnly = True
        Me._TP_IDC_6.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_6.TabIndex = 670
        Me._TP_IDC_6.Visible = False
        '
        '_TP_ID16_3
        '
        Me._TP_ID16_3.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_3.Location = New System.Drawing.Point(332, 132)
        Me._TP_ID16_3.Multiline = True
        Me._TP_ID16_3.Name = "_TP_ID16_3"
        Me._TP_ID16_3.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_3.TabIndex = 667
        Me._TP_ID16_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID16_5
        '
        Me._TP_ID16_5.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_5.Location = New System.Drawing.Point(332, 184)
        Me._TP_ID16_5.Multiline = True
        Me._TP_ID16_5.Name = "_TP_ID16_5"
        Me._TP_ID16_5.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_5.TabIndex = 666
        Me._TP_ID16_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_IDC_4
        '
        Me._TP_IDC_4.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_4.Location = New System.Drawing.Point(423, 148)
        Me._TP_IDC_4.Multiline = True
        Me._TP_IDC_4.Name = "_TP_IDC_4"
        Me._TP_IDC_4.ReadOnly = True
        Me._TP_IDC_4.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_4.TabIndex = 669
        Me._TP_IDC_4.Visible = False
        '
        '_TP_ID16_2
        '
        Me._TP_ID16_2.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_2.Location = New System.Drawing.Point(332, 106)
        Me._TP_ID16_2.Multiline = True
        Me._TP_ID16_2.Name = "_TP_ID16_2"
        Me._TP_ID16_2.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_2.TabIndex = 662
        Me._TP_ID16_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID10_7
        '
        Me._TP_ID10_7.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_7.Location = New System.Drawing.Point(225, 236)
        Me._TP_ID10_7.Multiline = True
        Me._TP_ID10_7.Name = "_TP_ID10_7"
        Me._TP_ID10_7.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_7.TabIndex = 658
        Me._TP_ID10_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_IDC_5
        '
        Me._TP_IDC_5.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_5.Location = New System.Drawing.Point(423, 174)
        Me._TP_IDC_5.Multiline = True
        Me._TP_IDC_5.Name = "_TP_IDC_5"
        Me._TP_IDC_5.ReadOnly = True
        Me._TP_IDC_5.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_5.TabIndex = 672
        Me._TP_IDC_5.Visible = False
        '
        '_TP_ID16_1
        '
        Me._TP_ID16_1.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_1.Location = New System.Drawing.Point(332, 80)
        Me._TP_ID16_1.Multiline = True
        Me._TP_ID16_1.Name = "_TP_ID16_1"
        Me._TP_ID16_1.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_1.TabIndex = 661
        Me._TP_ID16_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID10_4
        '
        Me._TP_ID10_4.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_4.Location = New System.Drawing.Point(225, 158)
        Me._TP_ID10_4.Multiline = True
        Me._TP_ID10_4.Name = "_TP_ID10_4"
        Me._TP_ID10_4.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_4.TabIndex = 654
        Me._TP_ID10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_IDC_3
        '
        Me._TP_IDC_3.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_3.Location = New System.Drawing.Point(423, 122)
        Me._TP_IDC_3.Multiline = True
        Me._TP_IDC_3.Name = "_TP_IDC_3"
        Me._TP_IDC_3.ReadOnly = True
        Me._TP_IDC_3.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_3.TabIndex = 675
        Me._TP_IDC_3.Visible = False
        '
        '_TP_ID10_6
        '
        Me._TP_ID10_6.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_6.Location = New System.Drawing.Point(225, 210)
        Me._TP_ID10_6.Multiline = True
        Me._TP_ID10_6.Name = "_TP_ID10_6"
        Me._TP_ID10_6.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_6.TabIndex = 655
        Me._TP_ID10_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID10_3
        '
        Me._TP_ID10_3.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_3.Location = New System.Drawing.Point(225, 132)
        Me._TP_ID10_3.Multiline = True
        Me._TP_ID10_3.Name = "_TP_ID10_3"
        Me._TP_ID10_3.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_3.TabIndex = 652
        Me._TP_ID10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_IDC_2
        '
        Me._TP_IDC_2.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_2.Location = New System.Drawing.Point(423, 96)
        Me._TP_IDC_2.Multiline = True
        Me._TP_IDC_2.Name = "_TP_IDC_2"
        Me._TP_IDC_2.ReadOnly = True
        Me._TP_IDC_2.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_2.TabIndex = 674
        Me._TP_IDC_2.Visible = False
        '
        '_TP_ID10_5
        '
        Me._TP_ID10_5.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_5.Location = New System.Drawing.Point(225, 184)
        Me._TP_ID10_5.Multiline = True
        Me._TP_ID10_5.Name = "_TP_ID10_5"
        Me._TP_ID10_5.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_5.TabIndex = 653
        Me._TP_ID10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID16_0
        '
        Me._TP_ID16_0.BackColor = System.Drawing.Color.Beige
        Me._TP_ID16_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID16_0.Location = New System.Drawing.Point(332, 54)
        Me._TP_ID16_0.Multiline = True
        Me._TP_ID16_0.Name = "_TP_ID16_0"
        Me._TP_ID16_0.Size = New System.Drawing.Size(80, 26)
        Me._TP_ID16_0.TabIndex = 660
        Me._TP_ID16_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_IDC_1
        '
        Me._TP_IDC_1.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_1.Location = New System.Drawing.Point(423, 70)
        Me._TP_IDC_1.Multiline = True
        Me._TP_IDC_1.Name = "_TP_IDC_1"
        Me._TP_IDC_1.ReadOnly = True
        Me._TP_IDC_1.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_1.TabIndex = 673
        Me._TP_IDC_1.Visible = False
        '
        '_TP_ID10_2
        '
        Me._TP_ID10_2.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_2.Location = New System.Drawing.Point(225, 106)
        Me._TP_ID10_2.Multiline = True
        Me._TP_ID10_2.Name = "_TP_ID10_2"
        Me._TP_ID10_2.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_2.TabIndex = 659
        Me._TP_ID10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID_7
        '
        Me._TP_ID_7.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_7.Location = New System.Drawing.Point(6, 236)
        Me._TP_ID_7.Multiline = True
        Me._TP_ID_7.Name = "_TP_ID_7"
        Me._TP_ID_7.ReadOnly = True
        Me._TP_ID_7.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_7.TabIndex = 646
        Me._TP_ID_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_IDC_0
        '
        Me._TP_IDC_0.BackColor = System.Drawing.Color.Beige
        Me._TP_IDC_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_IDC_0.Location = New System.Drawing.Point(423, 44)
        Me._TP_IDC_0.Multiline = True
        Me._TP_IDC_0.Name = "_TP_IDC_0"
        Me._TP_IDC_0.ReadOnly = True
        Me._TP_IDC_0.Size = New System.Drawing.Size(160, 26)
        Me._TP_IDC_0.TabIndex = 668
        Me._TP_IDC_0.Visible = False
        '
        '_TP_ID_4
        '
        Me._TP_ID_4.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_4.Location = New System.Drawing.Point(6, 158)
        Me._TP_ID_4.Multiline = True
    End Sub

End Class
