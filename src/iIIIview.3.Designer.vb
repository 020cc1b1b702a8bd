Partial Class iIIIview
  Inherits System.Windows.Forms.Form

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart5()
    '
    '_LMain_P_3
    '
    Me._LMain_P_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me._LMain_P_3.Location = New System.Drawing.Point(9, 171)
    Me._LMain_P_3.Name = "_LMain_P_3"
    Me._LMain_P_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._LMain_P_3.Size = New System.Drawing.Size(22, 18)
    Me._LMain_P_3.TabIndex = 116
    Me._LMain_P_3.Text = "17"
    Me._LMain_P_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'GroupBox19
    '
    Me.GroupBox19.Controls.Add(Me._TMain_P_9)
    Me.GroupBox19.Controls.Add(Me._L2Sel_P_8)
    Me.GroupBox19.Controls.Add(Me.homing_L)
    Me.GroupBox19.Controls.Add(Me.PIOCancel)
    Me.GroupBox19.Controls.Add(Me._LMain_P_9)
    Me.GroupBox19.Controls.Add(Me._L2Sel_P_9)
    Me.GroupBox19.Controls.Add(Me.PIOSet)
    Me.GroupBox19.Controls.Add(Me._CSel_P_8)
    Me.GroupBox19.Controls.Add(Me._CSel_P_7)
    Me.GroupBox19.Controls.Add(Me._L2Sel_P_7)
    Me.GroupBox19.Controls.Add(Me._L2Sel_P_6)
    Me.GroupBox19.Controls.Add(Me._CSel_P_14)
    Me.GroupBox19.Controls.Add(Me._CSel_P_9)
    Me.GroupBox19.Controls.Add(Me._CSel_P_6)
    Me.GroupBox19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GroupBox19.Location = New System.Drawing.Point(3, 5)
    Me.GroupBox19.Name = "GroupBox19"
    Me.GroupBox19.Size = New System.Drawing.Size(851, 151)
    Me.GroupBox19.TabIndex = 566
    Me.GroupBox19.TabStop = False
    Me.GroupBox19.Text = "PIO Select"
    '
    '_TMain_P_9
    '
    Me._TMain_P_9.BackColor = System.Drawing.Color.Beige
    Me._TMain_P_9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._TMain_P_9.Location = New System.Drawing.Point(222, 18)
    Me._TMain_P_9.Name = "_TMain_P_9"
    Me._TMain_P_9.Size = New System.Drawing.Size(106, 23)
    Me._TMain_P_9.TabIndex = 566
    Me._TMain_P_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_L2Sel_P_8
    '
    Me._L2Sel_P_8.BackColor = System.Drawing.Color.LightSteelBlue
    Me._L2Sel_P_8.Cursor = System.Windows.Forms.Cursors.Default
    Me._L2Sel_P_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._L2Sel_P_8.ForeColor = System.Drawing.Color.Black
    Me._L2Sel_P_8.Location = New System.Drawing.Point(423, 51)
    Me._L2Sel_P_8.Name = "_L2Sel_P_8"
    Me._L2Sel_P_8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._L2Sel_P_8.Size = New System.Drawing.Size(140, 18)
    Me._L2Sel_P_8.TabIndex = 132
    Me._L2Sel_P_8.Text = "開始方向"
    Me._L2Sel_P_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'homing_L
    '
    Me.homing_L.BackColor = System.Drawing.Color.LightSteelBlue
    Me.homing_L.Cursor = System.Windows.Forms.Cursors.Default
    Me.homing_L.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.homing_L.ForeColor = System.Drawing.Color.Black
    Me.homing_L.Location = New System.Drawing.Point(30, 20)
    Me.homing_L.Name = "homing_L"
    Me.homing_L.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.homing_L.Size = New System.Drawing.Size(195, 18)
    Me.homing_L.TabIndex = 153
    Me.homing_L.Text = "PIO選択"
    Me.homing_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'PIOCancel
    '
    Me.PIOCancel.BackColor = System.Drawing.Color.Beige
    Me.PIOCancel.Cursor = System.Windows.Forms.Cursors.Default
    Me.PIOCancel.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!)
    Me.PIOCancel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.PIOCancel.Location = New System.Drawing.Point(671, 102)
    Me.PIOCancel.Margin = New System.Windows.Forms.Padding(2)
    Me.PIOCancel.Name = "PIOCancel"
    Me.PIOCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PIOCancel.Size = New System.Drawing.Size(130, 40)
    Me.PIOCancel.TabIndex = 565
    Me.PIOCancel.Text = "Cancel"
    Me.PIOCancel.UseVisualStyleBackColor = False
    '
    '_LMain_P_9
    '
    Me._LMain_P_9.BackColor = System.Drawing.Color.LightSteelBlue
    Me._LMain_P_9.Cursor = System.Windows.Forms.Cursors.Default
    Me._LMain_P_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._LMain_P_9.ForeColor = System.Drawing.SystemColors.ControlText
    Me._LMain_P_9.Location = New System.Drawing.Point(6, 20)
    Me._LMain_P_9.Name = "_LMain_P_9"
    Me._LMain_P_9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._LMain_P_9.Size = New System.Drawing.Size(22, 18)
    Me._LMain_P_9.TabIndex = 567
    Me._LMain_P_9.Text = "7"
    Me._LMain_P_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    '_L2Sel_P_9
    '
    Me._L2Sel_P_9.BackColor = System.Drawing.Color.LightSteelBlue
    Me._L2Sel_P_9.Cursor = System.Windows.Forms.Cursors.Default
    Me._L2Sel_P_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._L2Sel_P_9.ForeColor = System.Drawing.Color.Black
    Me._L2Sel_P_9.Location = New System.Drawing.Point(578, 51)
    Me._L2Sel_P_9.Name = "_L2Sel_P_9"
    Me._L2Sel_P_9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._L2Sel_P_9.Size = New System.Drawing.Size(195, 18)
    Me._L2Sel_P_9.TabIndex = 132
    Me._L2Sel_P_9.Text = "駆動許可信号論理"
    Me._L2Sel_P_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'PIOSet
    '
    Me.PIOSet.BackColor = System.Drawing.Color.Beige
    Me.PIOSet.Cursor = System.Windows.Forms.Cursors.Default
    Me.PIOSet.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.PIOSet.ForeColor = System.Drawing.SystemColors.ControlText
    Me.PIOSet.Location = New System.Drawing.Point(530, 102)
    Me.PIOSet.Margin = New System.Windows.Forms.Padding(2)
    Me.PIOSet.Name = "PIOSet"
    Me.PIOSet.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PIOSet.Size = New System.Drawing.Size(130, 40)
    Me.PIOSet.TabIndex = 565
    Me.PIOSet.Text = "Set"
    Me.PIOSet.UseVisualStyleBackColor = False
    '
    '_CSel_P_8
    '
    Me._CSel_P_8.BackColor = System.Drawing.Color.Beige
    Me._CSel_P_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._CSel_P_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._CSel_P_8.FormattingEnabled = True
    Me._CSel_P_8.Location = New System.Drawing.Point(423, 70)
    Me._CSel_P_8.Name = "_CSel_P_8"
    Me._CSel_P_8.Size = New System.Drawing.Size(151, 21)
    Me._CSel_P_8.TabIndex = 122
    '
    '_CSel_P_7
    '
    Me._CSel_P_7.BackColor = System.Drawing.Color.Beige
    Me._CSel_P_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._CSel_P_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._CSel_P_7.FormattingEnabled = True
    Me._CSel_P_7.Location = New System.Drawing.Point(278, 70)
    Me._CSel_P_7.Name = "_CSel_P_7"
    Me._CSel_P_7.Size = New System.Drawing.Size(139, 21)
    Me._CSel_P_7.TabIndex = 149
    '
    '_L2Sel_P_7
    '
    Me._L2Sel_P_7.BackColor = System.Drawing.Color.LightSteelBlue
    Me._L2Sel_P_7.Cursor = System.Windows.Forms.Cursors.Default
    Me._L2Sel_P_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._L2Sel_P_7.ForeColor = System.Drawing.Color.Black
    Me._L2Sel_P_7.Location = New System.Drawing.Point(280, 51)
    Me._L2Sel_P_7.Name = "_L2Sel_P_7"
    Me._L2Sel_P_7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._L2Sel_P_7.Size = New System.Drawing.Size(140, 18)
    Me._L2Sel_P_7.TabIndex = 150
    Me._L2Sel_P_7.Text = "極性"
    Me._L2Sel_P_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    '_L2Sel_P_6
    '
    Me._L2Sel_P_6.BackColor = System.Drawing.Color.LightSteelBlue
    Me._L2Sel_P_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._L2Sel_P_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._L2Sel_P_6.ForeColor = System.Drawing.Color.Black
    Me._L2Sel_P_6.Location = New System.Drawing.Point(56, 51)
    Me._L2Sel_P_6.Name = "_L2Sel_P_6"
    Me._L2Sel_P_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._L2Sel_P_6.Size = New System.Drawing.Size(212, 18)
    Me._L2Sel_P_6.TabIndex = 108
    Me._L2Sel_P_6.Text = "原点出し方法"
    Me._L2Sel_P_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    '_CSel_P_14
    '
    Me._CSel_P_14.BackColor = System.Drawing.Color.Beige
    Me._CSel_P_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._CSel_P_14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._CSel_P_14.FormattingEnabled = True
    Me._CSel_P_14.Location = New System.Drawing.Point(580, 70)
    Me._CSel_P_14.Name = "_CSel_P_14"
    Me._CSel_P_14.Size = New System.Drawing.Size(220, 21)
    Me._CSel_P_14.TabIndex = 73
    Me._CSel_P_14.Visible = False
    '
    '_CSel_P_9
    '
    Me._CSel_P_9.BackColor = System.Drawing.Color.Beige
    Me._CSel_P_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._CSel_P_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._CSel_P_9.FormattingEnabled = True
    Me._CSel_P_9.Location = New System.Drawing.Point(580, 70)
    Me._CSel_P_9.Name = "_CSel_P_9"
    Me._CSel_P_9.Size = New System.Drawing.Size(220, 21)
    Me._CSel_P_9.TabIndex = 73
    '
    '_CSel_P_6
    '
    Me._CSel_P_6.BackColor = System.Drawing.Color.Beige
    Me._CSel_P_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._CSel_P_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._CSel_P_6.FormattingEnabled = True
    Me._CSel_P_6.Location = New System.Drawing.Point(56, 70)
    Me._CSel_P_6.Name = "_CSel_P_6"
    Me._CSel_P_6.Size = New System.Drawing.Size(212, 21)
    Me._CSel_P_6.TabIndex = 73
    '
    '_LMain_P_4
    '
    Me._LMain_P_4.BackColor = System.Drawing.Color.LightSteelBlue
    Me._LMain_P_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._LMain_P_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._LMain_P_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me._LMain_P_4.Location = New System.Drawing.Point(448, 171)
    Me._LMain_P_4.Name = "_LMain_P_4"
    Me._LMain_P_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._LMain_P_4.Size = New System.Drawing.Size(22, 18)
    Me._LMain_P_4.TabIndex = 567
    Me._LMain_P_4.Text = "10"
    Me._LMain_P_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    '_L2Main_P_5
    '
    Me._L2Main_P_5.BackColor = System.Drawing.Color.LightSteelBlue
    Me._L2Main_P_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._L2Main_P_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._L2Main_P_5.ForeColor = System.Drawing.Color.Black
    Me._L2Main_P_5.Location = New System.Drawing.Point(33, 229)
    Me._L2Main_P_5.Name = "_L2Main_P_5"
    Me._L2Main_P_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._L2Main_P_5.Size = New System.Drawing.Size(195, 18)
    Me._L2Main_P_5.TabIndex = 568
    Me._L2Main_P_5.Text = "原点停止時間"
    Me._L2Main_P_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    '_L2Main_P_4
    '
    Me._L2Main_P_4.BackColor = System.Drawing.Color.LightSteelBlue
    Me._L2Main_P_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._L2Main_P_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._L2Main_P_4.ForeColor = System.Drawing.Color.Black
    Me._L2Main_P_4.Location = New System.Drawing.Point(472, 171)
    Me._L2Main_P_4.Name = "_L2Main_P_4"
    Me._L2Main_P_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._L2Main_P_4.Size = New System.Drawing.Size(195, 18)
    Me._L2Main_P_4.TabIndex = 568
    Me._L2Main_P_4.Text = "最小移動速度"
    Me._L2Main_P_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    '_L2Main_P_3
    '
    Me._L2Main_P_3.BackColor = System.Drawing.Color.LightSteelBlue
    Me._L2Main_P_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._L2Main_P_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._L2Main_P_3.ForeColor = System.Drawing.Color.Black
    Me._L2Main_P_3.Location = New System.Drawing.Point(33, 171)
    Me._L2Main_P_3.Name = "_L2Main_P_3"
    Me._L2Main_P_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._L2Main_P_3.Size = New System.Drawing.Size(195, 18)
    Me._L2Main_P_3.TabIndex = 568
    Me._L2Main_P_3.Text = "移動速度-3 "
    Me._L2Main_P_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'InitButtun
    '
    Me.InitButtun.BackColor = System.Drawing.Color.Beige
    Me.InitButtun.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.InitButtun.Location = New System.Drawing.Point(682, 82)
    Me.InitButtun.Name = "InitButtun"
    Me.InitButtun.Size = New System.Drawing.Size(170, 30)
    Me.InitButtun.TabIndex = 595
    Me.InitButtun.Text = "Initialize Parameters "
    Me.InitButtun.UseVisualStyleBackColor = False
    '
    'SaveButtun
    '
    Me.SaveButtun.BackColor = System.Drawing.Color.Beige
    Me.SaveButtun.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 15.75!)
    Me.SaveButtun.Location = New System.Drawing.Point(682, 8)
    Me.SaveButtun.Name = "SaveButtun"
    Me.SaveButtun.Size = New System.Drawing.Size(170, 70)
    Me.SaveButtun.TabIndex = 595
    Me.SaveButtun.Text = "Save Parameters "
    Me.SaveButtun.UseVisualStyleBackColor = False
    '
    'debug
    '
    Me.debug.BackColor = System.Drawing.Color.LightSteelBlue
    Me.debug.Controls.Add(Me.Panel2)
    Me.debug.Location = New System.Drawing.Point(4, 24)
    Me.debug.Name = "debug"
    Me.debug.Size = New System.Drawing.Size(893, 408)
    Me.debug.TabIndex = 5
    Me.debug.Text = "Debug"
    '
    'Panel2
    '
    Me.Panel2.Controls.Add(Me.Cancel1)
    Me.Panel2.Controls.Add(Me._Bid_7)
    Me.Panel2.Controls.Add(Me._Bid_0)
    Me.Panel2.Controls.Add(Me._Bid_1)
    Me.Panel2.Controls.Add(Me._Bid_2)
    Me.Panel2.Controls.Add(Me._Bid_4)
    Me.Panel2.Controls.Add(Me._Bid_5)
    Me.Panel2.Controls.Add(Me._Bid_6)
    Me.Panel2.Controls.Add(Me._Bid_3)
    Me.Panel2.Controls.Add(Me._TidL_4)
    Me.Panel2.Controls.Add(Me._TidL_3)
    Me.Panel2.Controls.Add(Me._TidL_2)
    Me.Panel2.Controls.Add(Me._TidL_1)
    Me.Panel2.Controls.Add(Me._TidL_0)
    Me.Panel2.Controls.Add(Me._Tid16_7)
    Me.Panel2.Controls.Add(Me._Tidc_7)
    Me.Panel2.Controls.Add(Me._Tid16_4)
    Me.Panel2.Controls.Add(Me._Tid16_6)
    Me.Panel2.Controls.Add(Me._Tidc_6)
    Me.Panel2.Controls.Add(Me._Tid16_3)
    Me.Panel2.Controls.Add(Me._Tid16_5)
    Me.Panel2.Controls.Add(Me._Tidc_4)
    Me.Panel2.Controls.Add(Me._Tid16_2)
    Me.Panel2.Controls.Add(Me._Tid10_7)
    Me.Panel2.Controls.Add(Me._Tidc_5)
    Me.Panel2.Controls.Add(Me._Tid16_1)
    Me.Panel2.Controls.Add(Me._Tidc_3)
    Me.Panel2.Controls.Add(Me._Tid10_4)
    Me.Panel2.Controls.Add(Me._Tid10_6)
    Me.Panel2.Controls.Add(Me._Tidc_2)
    Me.Panel2.Controls.Add(Me._Tid10_3)
    Me.Panel2.Controls.Add(Me._Tid10_5)
    Me.Panel2.Controls.Add(Me._Tidc_1)
    Me.Panel2.Controls.Add(Me._Tid16_0)
    Me.Panel2.Controls.Add(Me._Tid10_2)
    Me.Panel2.Controls.Add(Me._Tidc_0)
    Me.Panel2.Controls.Add(Me._Tid_7)
    Me.Panel2.Controls.Add(Me._Tid_4)
    Me.Panel2.Controls.Add(Me._Tid_6)
    Me.Panel2.Controls.Add(Me._Tid10_1)
    Me.Panel2.Controls.Add(Me._Tid_3)
    Me.Panel2.Controls.Add(Me._Tid_5)
    Me.Panel2.Controls.Add(Me._Tid_2)
    Me.Panel2.Controls.Add(Me._Tid10_0)
    Me.Panel2.Controls.Add(Me._Tid_1)
    Me.Panel2.Controls.Add(Me._Tid_0)
    Me.Panel2.Location = New System.Drawing.Point(10, 3)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(878, 396)
    Me.Panel2.TabIndex = 695
    '
    'Cancel1
    '
    Me.Cancel1.BackColor = System.Drawing.Color.Beige
    Me.Cancel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Cancel1.Location = New System.Drawing.Point(753, 305)
    Me.Cancel1.Name = "Cancel1"
    Me.Cancel1.Size = New System.Drawing.Size(106, 37)
    Me.Cancel1.TabIndex = 684
    Me.Cancel1.Text = "Cancel"
    Me.Cancel1.UseVisualStyleBackColor = False
    '
    '_Bid_7
    '
    Me._Bid_7.BackColor = System.Drawing.Color.Beige
    Me._Bid_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_7.Location = New System.Drawing.Point(12, 272)
    Me._Bid_7.Name = "_Bid_7"
    Me._Bid_7.Size = New System.Drawing.Size(50, 24)
    Me._Bid_7.TabIndex = 0
    Me._Bid_7.Text = "ID Ref"
    Me._Bid_7.UseVisualStyleBackColor = False
    '
    '_Bid_0
    '
    Me._Bid_0.BackColor = System.Drawing.Color.Beige
    Me._Bid_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_0.Location = New System.Drawing.Point(12, 62)
    Me._Bid_0.Name = "_Bid_0"
    Me._Bid_0.Size = New System.Drawing.Size(50, 24)
    Me._Bid_0.TabIndex = 0
    Me._Bid_0.Text = "ID Ref"
    Me._Bid_0.UseVisualStyleBackColor = False
    '
    '_Bid_1
    '
    Me._Bid_1.BackColor = System.Drawing.Color.Beige
    Me._Bid_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_1.Location = New System.Drawing.Point(12, 92)
    Me._Bid_1.Name = "_Bid_1"
    Me._Bid_1.Size = New System.Drawing.Size(50, 24)
    Me._Bid_1.TabIndex = 0
    Me._Bid_1.Text = "ID Ref"
    Me._Bid_1.UseVisualStyleBackColor = False
    '
    '_Bid_2
    '
    Me._Bid_2.BackColor = System.Drawing.Color.Beige
    Me._Bid_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_2.Location = New System.Drawing.Point(12, 122)
    Me._Bid_2.Name = "_Bid_2"
    Me._Bid_2.Size = New System.Drawing.Size(50, 24)
    Me._Bid_2.TabIndex = 0
    Me._Bid_2.Text = "ID Ref"
    Me._Bid_2.UseVisualStyleBackColor = False
    '
    '_Bid_4
    '
    Me._Bid_4.BackColor = System.Drawing.Color.Beige
    Me._Bid_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_4.Location = New System.Drawing.Point(12, 182)
    Me._Bid_4.Name = "_Bid_4"
    Me._Bid_4.Size = New System.Drawing.Size(50, 24)
    Me._Bid_4.TabIndex = 0
    Me._Bid_4.Text = "ID Ref"
    Me._Bid_4.UseVisualStyleBackColor = False
    '
    '_Bid_5
    '
    Me._Bid_5.BackColor = System.Drawing.Color.Beige
    Me._Bid_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_5.Location = New System.Drawing.Point(12, 212)
    Me._Bid_5.Name = "_Bid_5"
    Me._Bid_5.Size = New System.Drawing.Size(50, 24)
    Me._Bid_5.TabIndex = 0
    Me._Bid_5.Text = "ID Ref"
    Me._Bid_5.UseVisualStyleBackColor = False
    '
    '_Bid_6
    '
    Me._Bid_6.BackColor = System.Drawing.Color.Beige
    Me._Bid_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_6.Location = New System.Drawing.Point(12, 242)
    Me._Bid_6.Name = "_Bid_6"
    Me._Bid_6.Size = New System.Drawing.Size(50, 24)
    Me._Bid_6.TabIndex = 0
    Me._Bid_6.Text = "ID Ref"
    Me._Bid_6.UseVisualStyleBackColor = False
    '
    '_Bid_3
    '
    Me._Bid_3.BackColor = System.Drawing.Color.Beige
    Me._Bid_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Bid_3.Location = New System.Drawing.Point(12, 152)
    Me._Bid_3.Name = "_Bid_3"
    Me._Bid_3.Size = New System.Drawing.Size(50, 24)
    Me._Bid_3.TabIndex = 0
    Me._Bid_3.Text = "ID Ref"
    Me._Bid_3.UseVisualStyleBackColor = False
    '
    '_TidL_4
    '
    Me._TidL_4.BackColor = System.Drawing.Color.LightSteelBlue
    Me._TidL_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._TidL_4.Location = New System.Drawing.Point(739, 35)
    Me._TidL_4.Multiline = True
    Me._TidL_4.Name = "_TidL_4"
    Me._TidL_4.ReadOnly = True
    Me._TidL_4.Size = New System.Drawing.Size(120, 24)
    Me._TidL_4.TabIndex = 607
    Me._TidL_4.Text = "Hexadecimal"
    Me._TidL_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_TidL_3
    '
    Me._TidL_3.BackColor = System.Drawing.Color.LightSteelBlue
    Me._TidL_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._TidL_3.Location = New System.Drawing.Point(589, 35)
    Me._TidL_3.Multiline = True
    Me._TidL_3.Name = "_TidL_3"
    Me._TidL_3.ReadOnly = True
    Me._TidL_3.Size = New System.Drawing.Size(150, 24)
    Me._TidL_3.TabIndex = 606
    Me._TidL_3.Text = "Decimal"
    Me._TidL_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_TidL_2
    '
    Me._TidL_2.BackColor = System.Drawing.Color.LightSteelBlue
    Me._TidL_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._TidL_2.Location = New System.Drawing.Point(589, 11)
    Me._TidL_2.Multiline = True
    Me._TidL_2.Name = "_TidL_2"
    Me._TidL_2.ReadOnly = True
    Me._TidL_2.Size = New System.Drawing.Size(270, 24)
    Me._TidL_2.TabIndex = 605
    Me._TidL_2.Text = "Data"
    Me._TidL_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_TidL_1
    '
    Me._TidL_1.BackColor = System.Drawing.Color.LightSteelBlue
    Me._TidL_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._TidL_1.Location = New System.Drawing.Point(118, 11)
    Me._TidL_1.Multiline = True
    Me._TidL_1.Name = "_TidL_1"
    Me._TidL_1.ReadOnly = True
    Me._TidL_1.Size = New System.Drawing.Size(471, 48)
    Me._TidL_1.TabIndex = 604
    Me._TidL_1.Text = vbCrLf & "Contents"
    Me._TidL_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_TidL_0
    '
    Me._TidL_0.BackColor = System.Drawing.Color.LightSteelBlue
    Me._TidL_0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._TidL_0.Location = New System.Drawing.Point(68, 11)
    Me._TidL_0.Multiline = True
    Me._TidL_0.Name = "_TidL_0"
    Me._TidL_0.ReadOnly = True
    Me._TidL_0.Size = New System.Drawing.Size(50, 48)
    Me._TidL_0.TabIndex = 603
    Me._TidL_0.Text = vbCrLf & "ID"
    Me._TidL_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid16_7
    '
    Me._Tid16_7.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_7.Location = New System.Drawing.Point(739, 269)
    Me._Tid16_7.Multiline = True
    Me._Tid16_7.Name = "_Tid16_7"
    Me._Tid16_7.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_7.TabIndex = 33
    Me._Tid16_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_7
    '
    Me._Tidc_7.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_7.Location = New System.Drawing.Point(118, 269)
    Me._Tidc_7.Multiline = True
    Me._Tidc_7.Name = "_Tidc_7"
    Me._Tidc_7.ReadOnly = True
    Me._Tidc_7.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_7.TabIndex = 602
    '
    '_Tid16_4
    '
    Me._Tid16_4.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_4.Location = New System.Drawing.Point(739, 179)
    Me._Tid16_4.Multiline = True
    Me._Tid16_4.Name = "_Tid16_4"
    Me._Tid16_4.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_4.TabIndex = 24
    Me._Tid16_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid16_6
    '
    Me._Tid16_6.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_6.Location = New System.Drawing.Point(739, 239)
    Me._Tid16_6.Multiline = True
    Me._Tid16_6.Name = "_Tid16_6"
    Me._Tid16_6.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_6.TabIndex = 30
    Me._Tid16_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_6
    '
    Me._Tidc_6.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_6.Location = New System.Drawing.Point(118, 239)
    Me._Tidc_6.Multiline = True
    Me._Tidc_6.Name = "_Tidc_6"
    Me._Tidc_6.ReadOnly = True
    Me._Tidc_6.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_6.TabIndex = 602
    '
    '_Tid16_3
    '
    Me._Tid16_3.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_3.Location = New System.Drawing.Point(739, 149)
    Me._Tid16_3.Multiline = True
    Me._Tid16_3.Name = "_Tid16_3"
    Me._Tid16_3.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_3.TabIndex = 21
    Me._Tid16_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid16_5
    '
    Me._Tid16_5.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_5.Location = New System.Drawing.Point(739, 209)
    Me._Tid16_5.Multiline = True
    Me._Tid16_5.Name = "_Tid16_5"
    Me._Tid16_5.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_5.TabIndex = 27
    Me._Tid16_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_4
    '
    Me._Tidc_4.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_4.Location = New System.Drawing.Point(118, 179)
    Me._Tidc_4.Multiline = True
    Me._Tidc_4.Name = "_Tidc_4"
    Me._Tidc_4.ReadOnly = True
    Me._Tidc_4.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_4.TabIndex = 602
    '
    '_Tid16_2
    '
    Me._Tid16_2.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_2.Location = New System.Drawing.Point(739, 119)
    Me._Tid16_2.Multiline = True
    Me._Tid16_2.Name = "_Tid16_2"
    Me._Tid16_2.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_2.TabIndex = 18
    Me._Tid16_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid10_7
    '
    Me._Tid10_7.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_7.Location = New System.Drawing.Point(589, 269)
    Me._Tid10_7.Multiline = True
    Me._Tid10_7.Name = "_Tid10_7"
    Me._Tid10_7.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_7.TabIndex = 32
    Me._Tid10_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_5
    '
    Me._Tidc_5.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_5.Location = New System.Drawing.Point(118, 209)
    Me._Tidc_5.Multiline = True
    Me._Tidc_5.Name = "_Tidc_5"
    Me._Tidc_5.ReadOnly = True
    Me._Tidc_5.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_5.TabIndex = 602
    '
    '_Tid16_1
    '
    Me._Tid16_1.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_1.Location = New System.Drawing.Point(739, 89)
    Me._Tid16_1.Multiline = True
    Me._Tid16_1.Name = "_Tid16_1"
    Me._Tid16_1.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_1.TabIndex = 15
    Me._Tid16_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_3
    '
    Me._Tidc_3.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_3.Location = New System.Drawing.Point(118, 149)
    Me._Tidc_3.Multiline = True
    Me._Tidc_3.Name = "_Tidc_3"
    Me._Tidc_3.ReadOnly = True
    Me._Tidc_3.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_3.TabIndex = 602
    '
    '_Tid10_4
    '
    Me._Tid10_4.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_4.Location = New System.Drawing.Point(589, 179)
    Me._Tid10_4.Multiline = True
    Me._Tid10_4.Name = "_Tid10_4"
    Me._Tid10_4.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_4.TabIndex = 23
    Me._Tid10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid10_6
    '
    Me._Tid10_6.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_6.Location = New System.Drawing.Point(589, 239)
    Me._Tid10_6.Multiline = True
    Me._Tid10_6.Name = "_Tid10_6"
    Me._Tid10_6.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_6.TabIndex = 29
    Me._Tid10_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_2
    '
    Me._Tidc_2.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_2.Location = New System.Drawing.Point(118, 119)
    Me._Tidc_2.Multiline = True
    Me._Tidc_2.Name = "_Tidc_2"
    Me._Tidc_2.ReadOnly = True
    Me._Tidc_2.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_2.TabIndex = 602
    '
    '_Tid10_3
    '
    Me._Tid10_3.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_3.Location = New System.Drawing.Point(589, 149)
    Me._Tid10_3.Multiline = True
    Me._Tid10_3.Name = "_Tid10_3"
    Me._Tid10_3.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_3.TabIndex = 20
    Me._Tid10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid10_5
    '
    Me._Tid10_5.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_5.Location = New System.Drawing.Point(589, 209)
    Me._Tid10_5.Multiline = True
    Me._Tid10_5.Name = "_Tid10_5"
    Me._Tid10_5.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_5.TabIndex = 26
    Me._Tid10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_1
    '
    Me._Tidc_1.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_1.Location = New System.Drawing.Point(118, 89)
    Me._Tidc_1.Multiline = True
    Me._Tidc_1.Name = "_Tidc_1"
    Me._Tidc_1.ReadOnly = True
    Me._Tidc_1.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_1.TabIndex = 602
    '
    '_Tid16_0
    '
    Me._Tid16_0.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid16_0.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid16_0.Location = New System.Drawing.Point(739, 59)
    Me._Tid16_0.Multiline = True
    Me._Tid16_0.Name = "_Tid16_0"
    Me._Tid16_0.Size = New System.Drawing.Size(120, 30)
    Me._Tid16_0.TabIndex = 12
    Me._Tid16_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid10_2
    '
    Me._Tid10_2.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_2.Location = New System.Drawing.Point(589, 119)
    Me._Tid10_2.Multiline = True
    Me._Tid10_2.Name = "_Tid10_2"
    Me._Tid10_2.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_2.TabIndex = 17
    Me._Tid10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tidc_0
    '
    Me._Tidc_0.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tidc_0.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tidc_0.Location = New System.Drawing.Point(118, 59)
    Me._Tidc_0.Multiline = True
    Me._Tidc_0.Name = "_Tidc_0"
    Me._Tidc_0.ReadOnly = True
    Me._Tidc_0.Size = New System.Drawing.Size(471, 30)
    Me._Tidc_0.TabIndex = 601
    '
    '_Tid_7
    '
    Me._Tid_7.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_7.Location = New System.Drawing.Point(68, 269)
    Me._Tid_7.Multiline = True
    Me._Tid_7.Name = "_Tid_7"
    Me._Tid_7.Size = New System.Drawing.Size(50, 30)
    Me._Tid_7.TabIndex = 31
    Me._Tid_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid_4
    '
    Me._Tid_4.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_4.Location = New System.Drawing.Point(68, 179)
    Me._Tid_4.Multiline = True
    Me._Tid_4.Name = "_Tid_4"
    Me._Tid_4.Size = New System.Drawing.Size(50, 30)
    Me._Tid_4.TabIndex = 22
    Me._Tid_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid_6
    '
    Me._Tid_6.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_6.Location = New System.Drawing.Point(68, 239)
    Me._Tid_6.Multiline = True
    Me._Tid_6.Name = "_Tid_6"
    Me._Tid_6.Size = New System.Drawing.Size(50, 30)
    Me._Tid_6.TabIndex = 28
    Me._Tid_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid10_1
    '
    Me._Tid10_1.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_1.Location = New System.Drawing.Point(589, 89)
    Me._Tid10_1.Multiline = True
    Me._Tid10_1.Name = "_Tid10_1"
    Me._Tid10_1.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_1.TabIndex = 14
    Me._Tid10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid_3
    '
    Me._Tid_3.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_3.Location = New System.Drawing.Point(68, 149)
    Me._Tid_3.Multiline = True
    Me._Tid_3.Name = "_Tid_3"
    Me._Tid_3.Size = New System.Drawing.Size(50, 30)
    Me._Tid_3.TabIndex = 19
    Me._Tid_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid_5
    '
    Me._Tid_5.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_5.Location = New System.Drawing.Point(68, 209)
    Me._Tid_5.Multiline = True
    Me._Tid_5.Name = "_Tid_5"
    Me._Tid_5.Size = New System.Drawing.Size(50, 30)
    Me._Tid_5.TabIndex = 25
    Me._Tid_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid_2
    '
    Me._Tid_2.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_2.Location = New System.Drawing.Point(68, 119)
    Me._Tid_2.Multiline = True
    Me._Tid_2.Name = "_Tid_2"
    Me._Tid_2.Size = New System.Drawing.Size(50, 30)
    Me._Tid_2.TabIndex = 16
    Me._Tid_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid10_0
    '
    Me._Tid10_0.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid10_0.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid10_0.Location = New System.Drawing.Point(589, 59)
    Me._Tid10_0.Multiline = True
    Me._Tid10_0.Name = "_Tid10_0"
    Me._Tid10_0.Size = New System.Drawing.Size(150, 30)
    Me._Tid10_0.TabIndex = 11
    Me._Tid10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Tid_1
    '
    Me._Tid_1.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_1.Location = New System.Drawing.Point(68, 89)
    Me._Tid_1.Multiline = True
    Me._Tid_1.Name = "_Tid_1"
    Me._Tid_1.Size = New System.Drawing.Size(50, 30)
    Me._Tid_1.TabIndex = 13
    Me._Tid_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    '_Tid_0
    '
    Me._Tid_0.BackColor = System.Drawing.Color.LightSteelBlue
    Me._Tid_0.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
    Me._Tid_0.Location = New System.Drawing.Point(68, 59)
    Me._Tid_0.Multiline = True
    Me._Tid_0.Name = "_Tid_0"
    Me._Tid_0.Size = New System.Drawing.Size(50, 30)
    Me._Tid_0.TabIndex = 10
    Me._Tid_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'DemoControl
    '
    Me.DemoControl.AutoScroll = True
    Me.DemoControl.BackColor = System.Drawing.Color.LightSteelBlue
    Me.DemoControl.Controls.Add(Me.Panel3)
    Me.DemoControl.Location = New System.Drawing.Point(4, 24)
    Me.DemoControl.Name = "DemoControl"
    Me.DemoControl.Size = New System.Drawing.Size(893, 408)
    Me.DemoControl.TabIndex = 6
    Me.DemoControl.Text = "Trial Operation"
    '
    'Panel3
    '
    Me.Panel3.Controls.Add(Me.demo_step2)
    Me.Panel3.Controls.Add(Me.GroupBox14)
    Me.Panel3.Location = New System.Drawing.Point(3, 1)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(885, 404)
    Me.Panel3.TabIndex = 599
    '
    'demo_step2
    '
    Me.demo_step2.Controls.Add(Me.GroupBox22)
    Me.demo_step2.Controls.Add(Me.GroupBox21)
    Me.demo_step2.Controls.Add(Me.GroupBox20)
    Me.demo_step2.Controls.Add(Me._Tdemo_S2_5)
    Me.demo_step2.Controls.Add(Me.Label23)
    Me.demo_step2.Controls.Add(Me._Lname_3)
    Me.demo_step2.Controls.Add(Me.Trial_Start)
    Me.demo_step2.Controls.Add(Me._Lname_2)
    Me.demo_step2.Controls.Add(Me._Tdemo_S2_4)
    Me.demo_step2.Controls.Add(Me.Label168)
    Me.demo_step2.Controls.Add(Me._Tdemo_S2_3)
    Me.demo_step2.Controls.Add(Me.trial_Stop)
    Me.demo_step2.Controls.Add(Me._Ldemo_S2_4)
    Me.demo_step2.Controls.Add(Me._L2demo_S2_4)
    Me.demo_step2.Controls.Add(Me._Ldemo_S2_3)
    Me.demo_step2.Controls.Add(Me._Ldemo_S2_2)
    Me.demo_step2.Controls.Add(Me._Tdemo_S2_2)
    Me.demo_step2.Controls.Add(Me._L2demo_S2_5)
    Me.demo_step2.Controls.Add(Me._L2demo_S2_3)
    Me.demo_step2.Controls.Add(Me._L2demo_S2_2)
    Me.demo_step2.Controls.Add(Me._Ldemo_S2_5)
    Me.demo_step2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.demo_step2.Location = New System.Drawing.Point(3, 2)
    Me.demo_step2.Name = "demo_step2"
    Me.demo_step2.Size = New System.Drawing.Size(879, 172)
    Me.demo_step2.TabIndex = 154
    Me.demo_step2.TabStop = False
    Me.demo_step2.Text = "Trial Operation"
    '
    'GroupBox22
    '
    Me.GroupBox22.Controls.Add(Me.Mode1)
    Me.GroupBox22.Controls.Add(Me.Mode2)
    Me.GroupBox22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GroupBox22.Location = New System.Drawing.Point(75, 15)
    Me.GroupBox22.Name = "GroupBox22"
    Me.GroupBox22.Size = New System.Drawing.Size(218, 85)
    Me.GroupBox22.TabIndex = 665
    Me.GroupBox22.TabStop = False
    Me.GroupBox22.Text = "Mode"
    '
    'Mode1
    '
    Me.Mode1.Appearance = System.Windows.Forms.Appearance.Button
    Me.Mode1.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!)
    Me.Mode1.Location = New System.Drawing.Point(46, 17)
    Me.Mode1.Name = "Mode1"
    Me.Mode1.Size = New System.Drawing.Size(162, 30)
    Me.Mode1.TabIndex = 0
    Me.Mode1.TabStop = True
    Me.Mode1.Text = "Position"
    Me.Mode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Mode1.UseVisualStyleBackColor = True
    '
    'Mode2
    '
    Me.Mode2.Appearance = System.Windows.Forms.Appearance.Button
    Me.Mode2.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!)
    Me.Mode2.Location = New System.Drawing.Point(46, 49)
    Me.Mode2.Name = "Mode2"
    Me.Mode2.Size = New System.Drawing.Size(162, 30)
    Me.Mode2.TabIndex = 0
    Me.Mode2.TabStop = True
    Me.Mode2.Text = "Speed"
    Me.Mode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Mode2.UseVisualStyleBackColor = True
    '
    'GroupBox21
    '
    Me.GroupBox21.Controls.Add(Me.T_DemoP_P)
    Me.GroupBox21.Controls.Add(Me.Label28)
    Me.GroupBox21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GroupBox21.Location = New System.Drawing.Point(306, 58)
    Me.GroupBox21.Name = "GroupBox21"
    Me.GroupBox21.Size = New System.Drawing.Size(250, 42)
    Me.GroupBox21.TabIndex = 664
    Me.GroupBox21.TabStop = False
    Me.GroupBox21.Text = "Distance"
    '
    'T_DemoP_P
    '
    Me.T_DemoP_P.BackColor = System.Drawing.Color.Beige
    Me.T_DemoP_P.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.T_DemoP_P.Location = New System.Drawing.Point(66, 13)
    Me.T_DemoP_P.Name = "T_DemoP_P"
    Me.T_DemoP_P.Size = New System.Drawing.Size(106, 23)
    Me.T_DemoP_P.TabIndex = 147
    Me.T_DemoP_P.Text = "1"
    Me.T_DemoP_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label28
    '
    Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
    Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label28.Location = New System.Drawing.Point(185, 14)
    Me.Label28.Name = "Label28"
    Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label28.Size = New System.Drawing.Size(51, 20)
    Me.Label28.TabIndex = 158
    Me.Label28.Text = "[rev.]"
    Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'GroupBox20
    '
    Me.GroupBox20.Controls.Add(Me.T_DemoS_S)
    Me.GroupBox20.Controls.Add(Me.Label63)
    Me.GroupBox20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GroupBox20.Location = New System.Drawing.Point(306, 13)
    Me.GroupBox20.Name = "GroupBox20"
    Me.GroupBox20.Size = New System.Drawing.Size(250, 42)
    Me.GroupBox20.TabIndex = 663
    Me.GroupBox20.TabStop = False
    Me.GroupBox20.Text = "Speed"
    '
    'T_DemoS_S
    '
    Me.T_DemoS_S.BackColor = System.Drawing.Color.Beige
  End Sub
End Class
