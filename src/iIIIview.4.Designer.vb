Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'T_DemoS_S
        '
        Me.T_DemoS_S.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.T_DemoS_S.Location = New System.Drawing.Point(66, 13)
        Me.T_DemoS_S.Name = "T_DemoS_S"
        Me.T_DemoS_S.Size = New System.Drawing.Size(106, 23)
        Me.T_DemoS_S.TabIndex = 154
        Me.T_DemoS_S.Text = "100"
        Me.T_DemoS_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(184, 14)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(51, 20)
        Me.Label63.TabIndex = 158
        Me.Label63.Text = "[rpm]"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Tdemo_S2_5
        '
        Me._Tdemo_S2_5.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S2_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S2_5.Location = New System.Drawing.Point(653, 141)
        Me._Tdemo_S2_5.Name = "_Tdemo_S2_5"
        Me._Tdemo_S2_5.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S2_5.TabIndex = 162
        Me._Tdemo_S2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(763, 142)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(97, 20)
        Me.Label23.TabIndex = 662
        Me.Label23.Text = "[rpm/sec]"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lname_3
        '
        Me._Lname_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Lname_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lname_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lname_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lname_3.Location = New System.Drawing.Point(763, 108)
        Me._Lname_3.Name = "_Lname_3"
        Me._Lname_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lname_3.Size = New System.Drawing.Size(110, 18)
        Me._Lname_3.TabIndex = 661
        Me._Lname_3.Text = "[%/定格電流]"
        Me._Lname_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Trial_Start
        '
        Me.Trial_Start.BackColor = System.Drawing.Color.Beige
        Me.Trial_Start.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Trial_Start.Location = New System.Drawing.Point(600, 15)
        Me.Trial_Start.Name = "Trial_Start"
        Me.Trial_Start.Size = New System.Drawing.Size(128, 85)
        Me.Trial_Start.TabIndex = 595
        Me.Trial_Start.Text = "Start"
        Me.Trial_Start.UseVisualStyleBackColor = False
        '
        '_Lname_2
        '
        Me._Lname_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Lname_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lname_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lname_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lname_2.Location = New System.Drawing.Point(331, 108)
        Me._Lname_2.Name = "_Lname_2"
        Me._Lname_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lname_2.Size = New System.Drawing.Size(115, 18)
        Me._Lname_2.TabIndex = 660
        Me._Lname_2.Text = "[%/定格電流]"
        Me._Lname_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Tdemo_S2_4
        '
        Me._Tdemo_S2_4.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S2_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S2_4.Location = New System.Drawing.Point(223, 141)
        Me._Tdemo_S2_4.Name = "_Tdemo_S2_4"
        Me._Tdemo_S2_4.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S2_4.TabIndex = 161
        Me._Tdemo_S2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label168.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label168.Location = New System.Drawing.Point(331, 142)
        Me.Label168.Name = "Label168"
        Me.Label168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label168.Size = New System.Drawing.Size(104, 20)
        Me.Label168.TabIndex = 158
        Me.Label168.Text = "[rpm/sec]"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Tdemo_S2_3
        '
        Me._Tdemo_S2_3.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S2_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S2_3.Location = New System.Drawing.Point(653, 106)
        Me._Tdemo_S2_3.Name = "_Tdemo_S2_3"
        Me._Tdemo_S2_3.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S2_3.TabIndex = 161
        Me._Tdemo_S2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'trial_Stop
        '
        Me.trial_Stop.BackColor = System.Drawing.Color.Beige
        Me.trial_Stop.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.trial_Stop.Location = New System.Drawing.Point(739, 15)
        Me.trial_Stop.Name = "trial_Stop"
        Me.trial_Stop.Size = New System.Drawing.Size(128, 85)
        Me.trial_Stop.TabIndex = 595
        Me.trial_Stop.Text = "Stop"
        Me.trial_Stop.UseVisualStyleBackColor = False
        '
        '_Ldemo_S2_4
        '
        Me._Ldemo_S2_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S2_4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S2_4.Location = New System.Drawing.Point(4, 143)
        Me._Ldemo_S2_4.Name = "_Ldemo_S2_4"
        Me._Ldemo_S2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S2_4.Size = New System.Drawing.Size(27, 18)
        Me._Ldemo_S2_4.TabIndex = 160
        Me._Ldemo_S2_4.Text = "12"
        Me._Ldemo_S2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2demo_S2_4
        '
        Me._L2demo_S2_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_4.Location = New System.Drawing.Point(33, 143)
        Me._L2demo_S2_4.Name = "_L2demo_S2_4"
        Me._L2demo_S2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_4.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_4.TabIndex = 163
        Me._L2demo_S2_4.Text = "加速度   "
        Me._L2demo_S2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Ldemo_S2_3
        '
        Me._Ldemo_S2_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S2_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S2_3.Location = New System.Drawing.Point(441, 108)
        Me._Ldemo_S2_3.Name = "_Ldemo_S2_3"
        Me._Ldemo_S2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S2_3.Size = New System.Drawing.Size(22, 18)
        Me._Ldemo_S2_3.TabIndex = 160
        Me._Ldemo_S2_3.Text = "4"
        Me._Ldemo_S2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ldemo_S2_2
        '
        Me._Ldemo_S2_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S2_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S2_2.Location = New System.Drawing.Point(9, 108)
        Me._Ldemo_S2_2.Name = "_Ldemo_S2_2"
        Me._Ldemo_S2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S2_2.Size = New System.Drawing.Size(22, 18)
        Me._Ldemo_S2_2.TabIndex = 139
        Me._Ldemo_S2_2.Text = "3"
        Me._Ldemo_S2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Tdemo_S2_2
        '
        Me._Tdemo_S2_2.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S2_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S2_2.Location = New System.Drawing.Point(223, 106)
        Me._Tdemo_S2_2.Name = "_Tdemo_S2_2"
        Me._Tdemo_S2_2.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S2_2.TabIndex = 143
        Me._Tdemo_S2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_L2demo_S2_5
        '
        Me._L2demo_S2_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_5.Location = New System.Drawing.Point(465, 143)
        Me._L2demo_S2_5.Name = "_L2demo_S2_5"
        Me._L2demo_S2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_5.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_5.TabIndex = 163
        Me._L2demo_S2_5.Text = "減速度 "
        Me._L2demo_S2_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S2_3
        '
        Me._L2demo_S2_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_3.Location = New System.Drawing.Point(463, 108)
        Me._L2demo_S2_3.Name = "_L2demo_S2_3"
        Me._L2demo_S2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_3.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_3.TabIndex = 164
        Me._L2demo_S2_3.Text = "停止時モータ電流"
        Me._L2demo_S2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S2_2
        '
        Me._L2demo_S2_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_2.Location = New System.Drawing.Point(33, 108)
        Me._L2demo_S2_2.Name = "_L2demo_S2_2"
        Me._L2demo_S2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_2.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_2.TabIndex = 131
        Me._L2demo_S2_2.Text = "回転時モータ電流"
        Me._L2demo_S2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Ldemo_S2_5
        '
        Me._Ldemo_S2_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S2_5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S2_5.Location = New System.Drawing.Point(428, 143)
        Me._Ldemo_S2_5.Name = "_Ldemo_S2_5"
        Me._Ldemo_S2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S2_5.Size = New System.Drawing.Size(35, 18)
        Me._Ldemo_S2_5.TabIndex = 159
        Me._Ldemo_S2_5.Text = "13"
        Me._Ldemo_S2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me._Tdemo_S2_1)
        Me.GroupBox14.Controls.Add(Me._Tdemo_S2_7)
        Me.GroupBox14.Controls.Add(Me._Tdemo_S2_0)
        Me.GroupBox14.Controls.Add(Me.Label172)
        Me.GroupBox14.Controls.Add(Me._L2demo_S2_1)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.Label167)
        Me.GroupBox14.Controls.Add(Me.OriginSearchStop)
        Me.GroupBox14.Controls.Add(Me._Ldemo_S2_7)
        Me.GroupBox14.Controls.Add(Me._Ldemo_S2_1)
        Me.GroupBox14.Controls.Add(Me._Ldemo_S2_0)
        Me.GroupBox14.Controls.Add(Me.OriginSearch)
        Me.GroupBox14.Controls.Add(Me.L_OriginStop)
        Me.GroupBox14.Controls.Add(Me._L2demo_S2_6)
        Me.GroupBox14.Controls.Add(Me._L2demo_S2_0)
        Me.GroupBox14.Controls.Add(Me._CSel_P_15)
        Me.GroupBox14.Controls.Add(Me.homing_L2)
        Me.GroupBox14.Controls.Add(Me._L2demo_S2_7)
        Me.GroupBox14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(3, 178)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(879, 223)
        Me.GroupBox14.TabIndex = 155
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Origin Search trial"
        '
        '_Tdemo_S2_1
        '
        Me._Tdemo_S2_1.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S2_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S2_1.Location = New System.Drawing.Point(654, 146)
        Me._Tdemo_S2_1.Name = "_Tdemo_S2_1"
        Me._Tdemo_S2_1.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S2_1.TabIndex = 161
        Me._Tdemo_S2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Tdemo_S2_7
        '
        Me._Tdemo_S2_7.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S2_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S2_7.Location = New System.Drawing.Point(223, 189)
        Me._Tdemo_S2_7.Name = "_Tdemo_S2_7"
        Me._Tdemo_S2_7.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S2_7.TabIndex = 162
        Me._Tdemo_S2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Tdemo_S2_0
        '
        Me._Tdemo_S2_0.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S2_0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S2_0.Location = New System.Drawing.Point(223, 146)
        Me._Tdemo_S2_0.Name = "_Tdemo_S2_0"
        Me._Tdemo_S2_0.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S2_0.TabIndex = 162
        Me._Tdemo_S2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label172.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label172.Location = New System.Drawing.Point(764, 147)
        Me.Label172.Name = "Label172"
        Me.Label172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label172.Size = New System.Drawing.Size(66, 20)
        Me.Label172.TabIndex = 158
        Me.Label172.Text = "[rpm]"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S2_1
        '
        Me._L2demo_S2_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_1.Location = New System.Drawing.Point(464, 148)
        Me._L2demo_S2_1.Name = "_L2demo_S2_1"
        Me._L2demo_S2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_1.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_1.TabIndex = 598
        Me._L2demo_S2_1.Text = "最小移動速度"
        Me._L2demo_S2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(333, 190)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(52, 20)
        Me.Label31.TabIndex = 158
        Me.Label31.Text = "[ms]"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label167.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label167.Location = New System.Drawing.Point(333, 147)
        Me.Label167.Name = "Label167"
        Me.Label167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label167.Size = New System.Drawing.Size(52, 20)
        Me.Label167.TabIndex = 158
        Me.Label167.Text = "[rpm]"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OriginSearchStop
        '
        Me.OriginSearchStop.BackColor = System.Drawing.Color.Beige
        Me.OriginSearchStop.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!)
        Me.OriginSearchStop.Location = New System.Drawing.Point(739, 15)
        Me.OriginSearchStop.Name = "OriginSearchStop"
        Me.OriginSearchStop.Size = New System.Drawing.Size(128, 85)
        Me.OriginSearchStop.TabIndex = 595
        Me.OriginSearchStop.Text = "Stop"
        Me.OriginSearchStop.UseVisualStyleBackColor = False
        '
        '_Ldemo_S2_7
        '
        Me._Ldemo_S2_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S2_7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S2_7.Location = New System.Drawing.Point(9, 191)
        Me._Ldemo_S2_7.Name = "_Ldemo_S2_7"
        Me._Ldemo_S2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S2_7.Size = New System.Drawing.Size(27, 18)
        Me._Ldemo_S2_7.TabIndex = 159
        Me._Ldemo_S2_7.Text = "18"
        Me._Ldemo_S2_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ldemo_S2_1
        '
        Me._Ldemo_S2_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S2_1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S2_1.Location = New System.Drawing.Point(431, 148)
        Me._Ldemo_S2_1.Name = "_Ldemo_S2_1"
        Me._Ldemo_S2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S2_1.Size = New System.Drawing.Size(33, 18)
        Me._Ldemo_S2_1.TabIndex = 596
        Me._Ldemo_S2_1.Text = "10"
        Me._Ldemo_S2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ldemo_S2_0
        '
        Me._Ldemo_S2_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S2_0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S2_0.Location = New System.Drawing.Point(9, 148)
        Me._Ldemo_S2_0.Name = "_Ldemo_S2_0"
        Me._Ldemo_S2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S2_0.Size = New System.Drawing.Size(27, 18)
        Me._Ldemo_S2_0.TabIndex = 159
        Me._Ldemo_S2_0.Text = "17"
        Me._Ldemo_S2_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OriginSearch
        '
        Me.OriginSearch.BackColor = System.Drawing.Color.Beige
        Me.OriginSearch.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!)
        Me.OriginSearch.Location = New System.Drawing.Point(600, 15)
        Me.OriginSearch.Name = "OriginSearch"
        Me.OriginSearch.Size = New System.Drawing.Size(128, 85)
        Me.OriginSearch.TabIndex = 595
        Me.OriginSearch.Text = "Start"
        Me.OriginSearch.UseVisualStyleBackColor = False
        '
        'L_OriginStop
        '
        Me.L_OriginStop.BackColor = System.Drawing.Color.LightSteelBlue
        Me.L_OriginStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.L_OriginStop.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_OriginStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_OriginStop.Location = New System.Drawing.Point(42, 191)
        Me.L_OriginStop.Name = "L_OriginStop"
        Me.L_OriginStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_OriginStop.Size = New System.Drawing.Size(195, 18)
        Me.L_OriginStop.TabIndex = 163
        Me.L_OriginStop.Text = "原点停止時間"
        Me.L_OriginStop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S2_6
        '
        Me._L2demo_S2_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_6.Location = New System.Drawing.Point(42, 169)
        Me._L2demo_S2_6.Name = "_L2demo_S2_6"
        Me._L2demo_S2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_6.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_6.TabIndex = 163
        Me._L2demo_S2_6.Text = "(原点出し開始速度)"
        Me._L2demo_S2_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S2_0
        '
        Me._L2demo_S2_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_0.Location = New System.Drawing.Point(42, 148)
        Me._L2demo_S2_0.Name = "_L2demo_S2_0"
        Me._L2demo_S2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_0.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_0.TabIndex = 163
        Me._L2demo_S2_0.Text = "移動速度-3 "
        Me._L2demo_S2_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_CSel_P_15
        '
        Me._CSel_P_15.BackColor = System.Drawing.Color.Beige
        Me._CSel_P_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._CSel_P_15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CSel_P_15.FormattingEnabled = True
        Me._CSel_P_15.Location = New System.Drawing.Point(604, 115)
        Me._CSel_P_15.Name = "_CSel_P_15"
        Me._CSel_P_15.Size = New System.Drawing.Size(256, 24)
        Me._CSel_P_15.TabIndex = 566
        Me._CSel_P_15.Visible = False
        '
        'homing_L2
        '
        Me.homing_L2.Controls.Add(Me.PIOSet2)
        Me.homing_L2.Controls.Add(Me.PIOCancel2)
        Me.homing_L2.Controls.Add(Me._L2Sel_P_10)
        Me.homing_L2.Controls.Add(Me._L2Sel_P_12)
        Me.homing_L2.Controls.Add(Me._L2Sel_P_11)
        Me.homing_L2.Controls.Add(Me._CSel_P_11)
        Me.homing_L2.Controls.Add(Me._CSel_P_12)
        Me.homing_L2.Controls.Add(Me._CSel_P_10)
        Me.homing_L2.Controls.Add(Me._CSel_P_13)
        Me.homing_L2.Controls.Add(Me._L2Sel_P_13)
        Me.homing_L2.Location = New System.Drawing.Point(12, 16)
        Me.homing_L2.Name = "homing_L2"
        Me.homing_L2.Size = New System.Drawing.Size(573, 123)
        Me.homing_L2.TabIndex = 600
        Me.homing_L2.TabStop = False
        Me.homing_L2.Text = "7　PIO Select"
        '
        'PIOSet2
        '
        Me.PIOSet2.BackColor = System.Drawing.Color.Beige
        Me.PIOSet2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIOSet2.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!)
        Me.PIOSet2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIOSet2.Location = New System.Drawing.Point(466, 19)
        Me.PIOSet2.Margin = New System.Windows.Forms.Padding(2)
        Me.PIOSet2.Name = "PIOSet2"
        Me.PIOSet2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIOSet2.Size = New System.Drawing.Size(88, 44)
        Me.PIOSet2.TabIndex = 576
        Me.PIOSet2.Text = "Set"
        Me.PIOSet2.UseVisualStyleBackColor = False
        '
        'PIOCancel2
        '
        Me.PIOCancel2.BackColor = System.Drawing.Color.Beige
        Me.PIOCancel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIOCancel2.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 14.25!)
        Me.PIOCancel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIOCancel2.Location = New System.Drawing.Point(466, 69)
        Me.PIOCancel2.Margin = New System.Windows.Forms.Padding(2)
        Me.PIOCancel2.Name = "PIOCancel2"
        Me.PIOCancel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIOCancel2.Size = New System.Drawing.Size(88, 44)
        Me.PIOCancel2.TabIndex = 577
        Me.PIOCancel2.Text = "Cancel"
        Me.PIOCancel2.UseVisualStyleBackColor = False
        '
        '_L2Sel_P_10
        '
        Me._L2Sel_P_10.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Sel_P_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Sel_P_10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Sel_P_10.ForeColor = System.Drawing.Color.Black
        Me._L2Sel_P_10.Location = New System.Drawing.Point(21, 22)
        Me._L2Sel_P_10.Name = "_L2Sel_P_10"
        Me._L2Sel_P_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Sel_P_10.Size = New System.Drawing.Size(212, 18)
        Me._L2Sel_P_10.TabIndex = 568
        Me._L2Sel_P_10.Text = "原点出し方法"
        Me._L2Sel_P_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Sel_P_12
        '
        Me._L2Sel_P_12.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Sel_P_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Sel_P_12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Sel_P_12.ForeColor = System.Drawing.Color.Black
        Me._L2Sel_P_12.Location = New System.Drawing.Point(21, 70)
        Me._L2Sel_P_12.Name = "_L2Sel_P_12"
        Me._L2Sel_P_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Sel_P_12.Size = New System.Drawing.Size(140, 18)
        Me._L2Sel_P_12.TabIndex = 571
        Me._L2Sel_P_12.Text = "開始方向"
        Me._L2Sel_P_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Sel_P_11
        '
        Me._L2Sel_P_11.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Sel_P_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Sel_P_11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Sel_P_11.ForeColor = System.Drawing.Color.Black
        Me._L2Sel_P_11.Location = New System.Drawing.Point(245, 22)
        Me._L2Sel_P_11.Name = "_L2Sel_P_11"
        Me._L2Sel_P_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Sel_P_11.Size = New System.Drawing.Size(140, 18)
        Me._L2Sel_P_11.TabIndex = 574
        Me._L2Sel_P_11.Text = "極性"
        Me._L2Sel_P_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_CSel_P_11
        '
        Me._CSel_P_11.BackColor = System.Drawing.Color.Beige
        Me._CSel_P_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._CSel_P_11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CSel_P_11.FormattingEnabled = True
        Me._CSel_P_11.Location = New System.Drawing.Point(243, 41)
        Me._CSel_P_11.Name = "_CSel_P_11"
        Me._CSel_P_11.Size = New System.Drawing.Size(132, 23)
        Me._CSel_P_11.TabIndex = 573
        '
        '_CSel_P_12
        '
        Me._CSel_P_12.BackColor = System.Drawing.Color.Beige
        Me._CSel_P_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._CSel_P_12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CSel_P_12.FormattingEnabled = True
        Me._CSel_P_12.Location = New System.Drawing.Point(21, 89)
        Me._CSel_P_12.Name = "_CSel_P_12"
        Me._CSel_P_12.Size = New System.Drawing.Size(161, 23)
        Me._CSel_P_12.TabIndex = 570
        '
        '_CSel_P_10
        '
        Me._CSel_P_10.BackColor = System.Drawing.Color.Beige
        Me._CSel_P_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._CSel_P_10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CSel_P_10.FormattingEnabled = True
        Me._CSel_P_10.Location = New System.Drawing.Point(21, 41)
        Me._CSel_P_10.Name = "_CSel_P_10"
        Me._CSel_P_10.Size = New System.Drawing.Size(212, 23)
        Me._CSel_P_10.TabIndex = 567
        '
        '_CSel_P_13
        '
        Me._CSel_P_13.BackColor = System.Drawing.Color.Beige
        Me._CSel_P_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._CSel_P_13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CSel_P_13.FormattingEnabled = True
        Me._CSel_P_13.Location = New System.Drawing.Point(188, 89)
        Me._CSel_P_13.Name = "_CSel_P_13"
        Me._CSel_P_13.Size = New System.Drawing.Size(267, 23)
        Me._CSel_P_13.TabIndex = 566
        '
        '_L2Sel_P_13
        '
        Me._L2Sel_P_13.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Sel_P_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Sel_P_13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Sel_P_13.ForeColor = System.Drawing.Color.Black
        Me._L2Sel_P_13.Location = New System.Drawing.Point(186, 70)
        Me._L2Sel_P_13.Name = "_L2Sel_P_13"
        Me._L2Sel_P_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Sel_P_13.Size = New System.Drawing.Size(195, 18)
        Me._L2Sel_P_13.TabIndex = 572
        Me._L2Sel_P_13.Text = "駆動許可信号論理"
        Me._L2Sel_P_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S2_7
        '
        Me._L2demo_S2_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_7.Location = New System.Drawing.Point(464, 169)
        Me._L2demo_S2_7.Name = "_L2demo_S2_7"
        Me._L2demo_S2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_7.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_7.TabIndex = 599
        Me._L2demo_S2_7.Text = "(クリープ速度) "
        Me._L2demo_S2_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Communication
        '
        Me.Communication.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Communication.Controls.Add(Me.GroupBox7)
        Me.Communication.Controls.Add(Me._L2Main_C_10)
        Me.Communication.Controls.Add(Me._L2Main_C_11)
        Me.Communication.Controls.Add(Me.Label158)
        Me.Communication.Controls.Add(Me.Label26)
        Me.Communication.Controls.Add(Me.Label157)
        Me.Communication.Controls.Add(Me.Label156)
        Me.Communication.Controls.Add(Me._TMain_C_11)
        Me.Communication.Controls.Add(Me._TMain_C_10)
        Me.Communication.Controls.Add(Me._LMain_C_11)
        Me.Communication.Controls.Add(Me._LMain_C_10)
        Me.Communication.Controls.Add(Me.Label137)
        Me.Communication.Controls.Add(Me.Label111)
        Me.Communication.Controls.Add(Me._TMain_C_9)
        Me.Communication.Controls.Add(Me._TMain_C_7)
        Me.Communication.Controls.Add(Me._TMain_C_8)
        Me.Communication.Controls.Add(Me._TMain_C_6)
        Me.Communication.Controls.Add(Me._TMain_C_3)
        Me.Communication.Controls.Add(Me._TMain_C_5)
        Me.Communication.Controls.Add(Me._TMain_C_4)
        Me.Communication.Controls.Add(Me._TMain_C_2)
        Me.Communication.Controls.Add(Me._LMain_C_3)
        Me.Communication.Controls.Add(Me._LMain_C_5)
        Me.Communication.Controls.Add(Me._LMain_C_9)
        Me.Communication.Controls.Add(Me._LMain_C_7)
        Me.Communication.Controls.Add(Me._LMain_C_8)
        Me.Communication.Controls.Add(Me._LMain_C_6)
        Me.Communication.Controls.Add(Me._LMain_C_2)
        Me.Communication.Controls.Add(Me._L2Main_C_3)
        Me.Communication.Controls.Add(Me._LMain_C_4)
        Me.Communication.Controls.Add(Me._L2Main_C_9)
        Me.Communication.Controls.Add(Me._L2Main_C_5)
        Me.Communication.Controls.Add(Me._L2Main_C_7)
        Me.Communication.Controls.Add(Me._L2Main_C_8)
        Me.Communication.Controls.Add(Me._L2Main_C_6)
        Me.Communication.Controls.Add(Me._L2Main_C_4)
        Me.Communication.Controls.Add(Me._L2Main_C_2)
        Me.Communication.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Communication.Location = New System.Drawing.Point(4, 24)
        Me.Communication.Name = "Communication"
        Me.Communication.Size = New System.Drawing.Size(893, 408)
        Me.Communication.TabIndex = 7
        Me.Communication.Text = "Comminucation Parameters"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label155)
        Me.GroupBox7.Controls.Add(Me._TMain_C_1)
        Me.GroupBox7.Controls.Add(Me._TMain_C_0)
        Me.GroupBox7.Controls.Add(Me._LMain_C_1)
        Me.GroupBox7.Controls.Add(Me._LMain_C_0)
        Me.GroupBox7.Controls.Add(Me._L2Main_C_0)
        Me.GroupBox7.Controls.Add(Me._L2Main_C_1)
        Me.GroupBox7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(5, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(860, 83)
        Me.GroupBox7.TabIndex = 661
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Communication Parameters"
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label155.Location = New System.Drawing.Point(760, 52)
        Me.Label155.Name = "Label155"
        Me.Label155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label155.Size = New System.Drawing.Size(88, 18)
        Me.Label155.TabIndex = 659
        Me.Label155.Text = "[kHz]"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_TMain_C_1
        '
        Me._TMain_C_1.BackColor = System.Drawing.Color.Beige
        Me._TMain_C_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_C_1.Location = New System.Drawing.Point(637, 50)
        Me._TMain_C_1.Name = "_TMain_C_1"
        Me._TMain_C_1.Size = New System.Drawing.Size(106, 23)
        Me._TMain_C_1.TabIndex = 130
        Me._TMain_C_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_C_0
        '
        Me._TMain_C_0.BackColor = System.Drawing.Color.Beige
        Me._TMain_C_0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_C_0.Location = New System.Drawing.Point(227, 50)
        Me._TMain_C_0.Name = "_TMain_C_0"
        Me._TMain_C_0.Size = New System.Drawing.Size(106, 23)
        Me._TMain_C_0.TabIndex = 129
        Me._TMain_C_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LMain_C_1
        '
        Me._LMain_C_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_C_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_C_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_C_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_C_1.Location = New System.Drawing.Point(425, 52)
        Me._LMain_C_1.Name = "_LMain_C_1"
        Me._LMain_C_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_C_1.Size = New System.Drawing.Size(22, 18)
        Me._LMain_C_1.TabIndex = 121
        Me._LMain_C_1.Text = "31"
        Me._LMain_C_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_C_0
        '
        Me._LMain_C_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_C_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_C_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_C_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_C_0.Location = New System.Drawing.Point(15, 52)
        Me._LMain_C_0.Name = "_LMain_C_0"
        Me._LMain_C_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_C_0.Size = New System.Drawing.Size(22, 18)
        Me._LMain_C_0.TabIndex = 120
        Me._LMain_C_0.Text = "30"
        Me._LMain_C_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_C_0
        '
        Me._L2Main_C_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_C_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_C_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_C_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_C_0.Location = New System.Drawing.Point(36, 52)
        Me._L2Main_C_0.Name = "_L2Main_C_0"
        Me._L2Main_C_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_C_0.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_C_0.TabIndex = 138
        Me._L2Main_C_0.Text = "Devise ID"
        Me._L2Main_C_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_C_1
        '
        Me._L2Main_C_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_C_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_C_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_C_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_C_1.Location = New System.Drawing.Point(445, 52)
        Me._L2Main_C_1.Name = "_L2Main_C_1"
        Me._L2Main_C_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_C_1.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_C_1.TabIndex = 139
        Me._L2Main_C_1.Text = "シリアル通信周波数"
        Me._L2Main_C_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_C_10
        '
        Me._L2Main_C_10.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_C_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_C_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_C_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_C_10.Location = New System.Drawing.Point(37, 214)
        Me._L2Main_C_10.Name = "_L2Main_C_10"
        Me._L2Main_C_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_C_10.Size = New System.Drawing.Size(235, 18)
        Me._L2Main_C_10.TabIndex = 660
        Me._L2Main_C_10.Text = "Kpi:電流制御比例ゲイン"
        Me._L2Main_C_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_C_11
        '
        Me._L2Main_C_11.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_C_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_C_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_C_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_C_11.Location = New System.Drawing.Point(34, 244)
        Me._L2Main_C_11.Name = "_L2Main_C_11"
        Me._L2Main_C_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_C_11.Size = New System.Drawing.Size(235, 18)
        Me._L2Main_C_11.TabIndex = 660
        Me._L2Main_C_11.Text = "Kci:電流制御積分ゲイン"
        Me._L2Main_C_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label158.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label158.Location = New System.Drawing.Point(758, 184)
        Me.Label158.Name = "Label158"
        Me.Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label158.Size = New System.Drawing.Size(88, 18)
        Me.Label158.TabIndex = 659
        Me.Label158.Text = "[rpm/sec]"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(337, 184)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(88, 18)
        Me.Label26.TabIndex = 659
        Me.Label26.Text = "[rpm/sec]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label157.Location = New System.Drawing.Point(758, 154)
        Me.Label157.Name = "Label157"
        Me.Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label157.Size = New System.Drawing.Size(88, 18)
        Me.Label157.TabIndex = 659
        Me.Label157.Text = "[rpm]"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label156.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label156.Location = New System.Drawing.Point(758, 94)
        Me.Label156.Name = "Label156"
        Me.Label156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label156.Size = New System.Drawing.Size(88, 18)
        Me.Label156.TabIndex = 659
        Me.Label156.Text = "[ms]"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_TMain_C_11
        '
        Me._TMain_C_11.BackColor = System.Drawing.Color.Beige
        Me._TMain_C_11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_C_11.Location = New System.Drawing.Point(276, 242)
        Me._TMain_C_11.Name = "_TMain_C_11"
        Me._TMain_C_11.Size = New System.Drawing.Size(106, 23)
        Me._TMain_C_11.TabIndex = 142
        Me._TMain_C_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_C_10
        '
        Me._TMain_C_10.BackColor = System.Drawing.Color.Beige
        Me._TMain_C_10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_C_10.Location = New System.Drawing.Point(276, 212)
        Me._TMain_C_10.Name = "_TMain_C_10"
        Me._TMain_C_10.Size = New System.Drawing.Size(106, 23)
        Me._TMain_C_10.TabIndex = 143
    End Sub

End Class
