Partial Class iIIIview
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.demo_step1.Controls.Add(Me.Label18)
        Me.demo_step1.Controls.Add(Me.Label19)
        Me.demo_step1.Controls.Add(Me.Label21)
        Me.demo_step1.Controls.Add(Me.Label22)
        Me.demo_step1.Controls.Add(Me.BaseStepDeg2)
        Me.demo_step1.Controls.Add(Me._Tdemo_S1_3)
        Me.demo_step1.Controls.Add(Me._Tdemo_S1_2)
        Me.demo_step1.Controls.Add(Me._Tdemo_S1_1)
        Me.demo_step1.Controls.Add(Me._Tdemo_S1_0)
        Me.demo_step1.Controls.Add(Me._Ldemo_S1_3)
        Me.demo_step1.Controls.Add(Me._Ldemo_S1_2)
        Me.demo_step1.Controls.Add(Me._Ldemo_S1_1)
        Me.demo_step1.Controls.Add(Me._Ldemo_S1_0)
        Me.demo_step1.Controls.Add(Me._L2demo_S1_3)
        Me.demo_step1.Controls.Add(Me._Lname_5)
        Me.demo_step1.Controls.Add(Me._L2demo_S1_1)
        Me.demo_step1.Controls.Add(Me._L2demo_S1_0)
        Me.demo_step1.Controls.Add(Me._L2demo_S1_2)
        Me.demo_step1.Location = New System.Drawing.Point(3, 5)
        Me.demo_step1.Name = "demo_step1"
        Me.demo_step1.Size = New System.Drawing.Size(855, 118)
        Me.demo_step1.TabIndex = 153
        Me.demo_step1.TabStop = False
        Me.demo_step1.Text = "Motor Setting"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(330, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(48, 20)
        Me.Label18.TabIndex = 151
        Me.Label18.Text = "[Ω]"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(330, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(48, 20)
        Me.Label19.TabIndex = 152
        Me.Label19.Text = "[A]"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(770, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(48, 20)
        Me.Label21.TabIndex = 149
        Me.Label21.Text = "[dec]"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(330, 79)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(48, 20)
        Me.Label22.TabIndex = 150
        Me.Label22.Text = "[mH]"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BaseStepDeg2
        '
        Me.BaseStepDeg2.BackColor = System.Drawing.Color.Beige
        Me.BaseStepDeg2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BaseStepDeg2.Location = New System.Drawing.Point(660, 48)
        Me.BaseStepDeg2.Name = "BaseStepDeg2"
        Me.BaseStepDeg2.Size = New System.Drawing.Size(106, 23)
        Me.BaseStepDeg2.TabIndex = 148
        Me.BaseStepDeg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Tdemo_S1_3
        '
        Me._Tdemo_S1_3.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S1_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S1_3.Location = New System.Drawing.Point(660, 18)
        Me._Tdemo_S1_3.Name = "_Tdemo_S1_3"
        Me._Tdemo_S1_3.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S1_3.TabIndex = 146
        Me._Tdemo_S1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Tdemo_S1_2
        '
        Me._Tdemo_S1_2.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S1_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S1_2.Location = New System.Drawing.Point(220, 78)
        Me._Tdemo_S1_2.Name = "_Tdemo_S1_2"
        Me._Tdemo_S1_2.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S1_2.TabIndex = 145
        Me._Tdemo_S1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Tdemo_S1_1
        '
        Me._Tdemo_S1_1.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S1_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S1_1.Location = New System.Drawing.Point(220, 48)
        Me._Tdemo_S1_1.Name = "_Tdemo_S1_1"
        Me._Tdemo_S1_1.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S1_1.TabIndex = 143
        Me._Tdemo_S1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Tdemo_S1_0
        '
        Me._Tdemo_S1_0.BackColor = System.Drawing.Color.Beige
        Me._Tdemo_S1_0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Tdemo_S1_0.Location = New System.Drawing.Point(220, 18)
        Me._Tdemo_S1_0.Name = "_Tdemo_S1_0"
        Me._Tdemo_S1_0.Size = New System.Drawing.Size(106, 23)
        Me._Tdemo_S1_0.TabIndex = 144
        Me._Tdemo_S1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Ldemo_S1_3
        '
        Me._Ldemo_S1_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S1_3.Location = New System.Drawing.Point(446, 20)
        Me._Ldemo_S1_3.Name = "_Ldemo_S1_3"
        Me._Ldemo_S1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S1_3.Size = New System.Drawing.Size(24, 18)
        Me._Ldemo_S1_3.TabIndex = 142
        Me._Ldemo_S1_3.Text = "44"
        Me._Ldemo_S1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ldemo_S1_2
        '
        Me._Ldemo_S1_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S1_2.Location = New System.Drawing.Point(6, 80)
        Me._Ldemo_S1_2.Name = "_Ldemo_S1_2"
        Me._Ldemo_S1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S1_2.Size = New System.Drawing.Size(24, 18)
        Me._Ldemo_S1_2.TabIndex = 141
        Me._Ldemo_S1_2.Text = "42"
        Me._Ldemo_S1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ldemo_S1_1
        '
        Me._Ldemo_S1_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S1_1.Location = New System.Drawing.Point(6, 50)
        Me._Ldemo_S1_1.Name = "_Ldemo_S1_1"
        Me._Ldemo_S1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S1_1.Size = New System.Drawing.Size(24, 18)
        Me._Ldemo_S1_1.TabIndex = 139
        Me._Ldemo_S1_1.Text = "41"
        Me._Ldemo_S1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ldemo_S1_0
        '
        Me._Ldemo_S1_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Ldemo_S1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ldemo_S1_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Ldemo_S1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Ldemo_S1_0.Location = New System.Drawing.Point(6, 20)
        Me._Ldemo_S1_0.Name = "_Ldemo_S1_0"
        Me._Ldemo_S1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ldemo_S1_0.Size = New System.Drawing.Size(24, 18)
        Me._Ldemo_S1_0.TabIndex = 140
        Me._Ldemo_S1_0.Text = "40"
        Me._Ldemo_S1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2demo_S1_3
        '
        Me._L2demo_S1_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S1_3.Location = New System.Drawing.Point(470, 20)
        Me._L2demo_S1_3.Name = "_L2demo_S1_3"
        Me._L2demo_S1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S1_3.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S1_3.TabIndex = 135
        Me._L2demo_S1_3.Text = "基本ステップ数"
        Me._L2demo_S1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lname_5
        '
        Me._Lname_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Lname_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lname_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lname_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lname_5.Location = New System.Drawing.Point(470, 50)
        Me._Lname_5.Name = "_Lname_5"
        Me._Lname_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lname_5.Size = New System.Drawing.Size(195, 18)
        Me._Lname_5.TabIndex = 137
        Me._Lname_5.Text = "基本ステップ角度"
        Me._Lname_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S1_1
        '
        Me._L2demo_S1_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S1_1.Location = New System.Drawing.Point(30, 50)
        Me._L2demo_S1_1.Name = "_L2demo_S1_1"
        Me._L2demo_S1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S1_1.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S1_1.TabIndex = 131
        Me._L2demo_S1_1.Text = "巻線抵抗"
        Me._L2demo_S1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S1_0
        '
        Me._L2demo_S1_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S1_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S1_0.Location = New System.Drawing.Point(30, 20)
        Me._L2demo_S1_0.Name = "_L2demo_S1_0"
        Me._L2demo_S1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S1_0.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S1_0.TabIndex = 132
        Me._L2demo_S1_0.Text = "モータ定格電流"
        Me._L2demo_S1_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S1_2
        '
        Me._L2demo_S1_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S1_2.Location = New System.Drawing.Point(30, 80)
        Me._L2demo_S1_2.Name = "_L2demo_S1_2"
        Me._L2demo_S1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S1_2.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S1_2.TabIndex = 134
        Me._L2demo_S1_2.Text = "巻線インダクタンス"
        Me._L2demo_S1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaveButtun2
        '
        Me.SaveButtun2.BackColor = System.Drawing.Color.Beige
        Me.SaveButtun2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SaveButtun2.Location = New System.Drawing.Point(576, 151)
        Me.SaveButtun2.Name = "SaveButtun2"
        Me.SaveButtun2.Size = New System.Drawing.Size(245, 27)
        Me.SaveButtun2.TabIndex = 595
        Me.SaveButtun2.Text = "Parameters Save"
        Me.SaveButtun2.UseVisualStyleBackColor = False
        Me.SaveButtun2.Visible = False
        '
        'Driver
        '
        Me.Driver.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Driver.Controls.Add(Me.GroupBox24)
        Me.Driver.Controls.Add(Me.GroupBox9)
        Me.Driver.Location = New System.Drawing.Point(4, 22)
        Me.Driver.Name = "Driver"
        Me.Driver.Size = New System.Drawing.Size(867, 259)
        Me.Driver.TabIndex = 5
        Me.Driver.Text = "Driver"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me._TMain_M_13)
        Me.GroupBox24.Controls.Add(Me._LMain_M_13)
        Me.GroupBox24.Controls.Add(Me._L2Main_M_13)
        Me.GroupBox24.Controls.Add(Me._TMain_M_12)
        Me.GroupBox24.Controls.Add(Me._LMain_M_12)
        Me.GroupBox24.Controls.Add(Me._L2Main_M_12)
        Me.GroupBox24.Location = New System.Drawing.Point(5, 178)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(854, 78)
        Me.GroupBox24.TabIndex = 191
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Driver Parameters"
        '
        '_TMain_M_13
        '
        Me._TMain_M_13.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_13.Location = New System.Drawing.Point(327, 48)
        Me._TMain_M_13.Name = "_TMain_M_13"
        Me._TMain_M_13.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_13.TabIndex = 666
        Me._TMain_M_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LMain_M_13
        '
        Me._LMain_M_13.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_13.Location = New System.Drawing.Point(6, 50)
        Me._LMain_M_13.Name = "_LMain_M_13"
        Me._LMain_M_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_13.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_13.TabIndex = 665
        Me._LMain_M_13.Text = "49"
        Me._LMain_M_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_M_13
        '
        Me._L2Main_M_13.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_13.Location = New System.Drawing.Point(30, 50)
        Me._L2Main_M_13.Name = "_L2Main_M_13"
        Me._L2Main_M_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_13.Size = New System.Drawing.Size(273, 18)
        Me._L2Main_M_13.TabIndex = 664
        Me._L2Main_M_13.Text = "ドライバタイプ"
        Me._L2Main_M_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_TMain_M_12
        '
        Me._TMain_M_12.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_12.Location = New System.Drawing.Point(327, 18)
        Me._TMain_M_12.Name = "_TMain_M_12"
        Me._TMain_M_12.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_12.TabIndex = 663
        Me._TMain_M_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LMain_M_12
        '
        Me._LMain_M_12.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_12.Location = New System.Drawing.Point(6, 20)
        Me._LMain_M_12.Name = "_LMain_M_12"
        Me._LMain_M_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_12.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_12.TabIndex = 662
        Me._LMain_M_12.Text = "48"
        Me._LMain_M_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_M_12
        '
        Me._L2Main_M_12.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_12.Location = New System.Drawing.Point(30, 20)
        Me._L2Main_M_12.Name = "_L2Main_M_12"
        Me._L2Main_M_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_12.Size = New System.Drawing.Size(273, 18)
        Me._L2Main_M_12.TabIndex = 661
        Me._L2Main_M_12.Text = "ドライバタイプ"
        Me._L2Main_M_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me._TMain_M_11)
        Me.GroupBox9.Controls.Add(Me._TMain_M_10)
        Me.GroupBox9.Controls.Add(Me.Label164)
        Me.GroupBox9.Controls.Add(Me.Label166)
        Me.GroupBox9.Controls.Add(Me.Label165)
        Me.GroupBox9.Controls.Add(Me.Label163)
        Me.GroupBox9.Controls.Add(Me._TMain_M_9)
        Me.GroupBox9.Controls.Add(Me._TMain_M_8)
        Me.GroupBox9.Controls.Add(Me._TMain_M_7)
        Me.GroupBox9.Controls.Add(Me._TMain_M_6)
        Me.GroupBox9.Controls.Add(Me._TMain_M_5)
        Me.GroupBox9.Controls.Add(Me._TMain_M_4)
        Me.GroupBox9.Controls.Add(Me._LMain_M_11)
        Me.GroupBox9.Controls.Add(Me._LMain_M_10)
        Me.GroupBox9.Controls.Add(Me._LMain_M_9)
        Me.GroupBox9.Controls.Add(Me._LMain_M_8)
        Me.GroupBox9.Controls.Add(Me._LMain_M_7)
        Me.GroupBox9.Controls.Add(Me._LMain_M_6)
        Me.GroupBox9.Controls.Add(Me._LMain_M_5)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_11)
        Me.GroupBox9.Controls.Add(Me._LMain_M_4)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_7)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_6)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_9)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_4)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_10)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_5)
        Me.GroupBox9.Controls.Add(Me._L2Main_M_8)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(856, 168)
        Me.GroupBox9.TabIndex = 190
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "System Parameters (cannot be changed) "
        '
        '_TMain_M_11
        '
        Me._TMain_M_11.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_11.Location = New System.Drawing.Point(220, 138)
        Me._TMain_M_11.Name = "_TMain_M_11"
        Me._TMain_M_11.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_11.TabIndex = 127
        Me._TMain_M_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_10
        '
        Me._TMain_M_10.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_10.Location = New System.Drawing.Point(220, 108)
        Me._TMain_M_10.Name = "_TMain_M_10"
        Me._TMain_M_10.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_10.TabIndex = 127
        Me._TMain_M_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label164.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label164.Location = New System.Drawing.Point(330, 110)
        Me.Label164.Name = "Label164"
        Me.Label164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label164.Size = New System.Drawing.Size(88, 18)
        Me.Label164.TabIndex = 660
        Me.Label164.Text = "[V/FS]"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label166.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label166.Location = New System.Drawing.Point(330, 80)
        Me.Label166.Name = "Label166"
        Me.Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label166.Size = New System.Drawing.Size(52, 18)
        Me.Label166.TabIndex = 660
        Me.Label166.Text = "[A]"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label165.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label165.Location = New System.Drawing.Point(330, 50)
        Me.Label165.Name = "Label165"
        Me.Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label165.Size = New System.Drawing.Size(52, 18)
        Me.Label165.TabIndex = 660
        Me.Label165.Text = "[A]"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label163.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label163.Location = New System.Drawing.Point(330, 20)
        Me.Label163.Name = "Label163"
        Me.Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label163.Size = New System.Drawing.Size(88, 18)
        Me.Label163.TabIndex = 660
        Me.Label163.Text = "[A/FS]"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_TMain_M_9
        '
        Me._TMain_M_9.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_9.Location = New System.Drawing.Point(650, 78)
        Me._TMain_M_9.Name = "_TMain_M_9"
        Me._TMain_M_9.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_9.TabIndex = 126
        Me._TMain_M_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_8
        '
        Me._TMain_M_8.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_8.Location = New System.Drawing.Point(220, 78)
        Me._TMain_M_8.Name = "_TMain_M_8"
        Me._TMain_M_8.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_8.TabIndex = 126
        Me._TMain_M_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_7
        '
        Me._TMain_M_7.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_7.Location = New System.Drawing.Point(650, 48)
        Me._TMain_M_7.Name = "_TMain_M_7"
        Me._TMain_M_7.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_7.TabIndex = 125
        Me._TMain_M_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_6
        '
        Me._TMain_M_6.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_6.Location = New System.Drawing.Point(220, 48)
        Me._TMain_M_6.Name = "_TMain_M_6"
        Me._TMain_M_6.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_6.TabIndex = 125
        Me._TMain_M_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_5
        '
        Me._TMain_M_5.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_5.Location = New System.Drawing.Point(650, 18)
        Me._TMain_M_5.Name = "_TMain_M_5"
        Me._TMain_M_5.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_5.TabIndex = 125
        Me._TMain_M_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_M_4
        '
        Me._TMain_M_4.BackColor = System.Drawing.Color.Beige
        Me._TMain_M_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_M_4.Location = New System.Drawing.Point(220, 18)
        Me._TMain_M_4.Name = "_TMain_M_4"
        Me._TMain_M_4.Size = New System.Drawing.Size(106, 23)
        Me._TMain_M_4.TabIndex = 125
        Me._TMain_M_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LMain_M_11
        '
        Me._LMain_M_11.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_11.Location = New System.Drawing.Point(6, 140)
        Me._LMain_M_11.Name = "_LMain_M_11"
        Me._LMain_M_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_11.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_11.TabIndex = 123
        Me._LMain_M_11.Text = "54"
        Me._LMain_M_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_10
        '
        Me._LMain_M_10.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_10.Location = New System.Drawing.Point(6, 110)
        Me._LMain_M_10.Name = "_LMain_M_10"
        Me._LMain_M_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_10.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_10.TabIndex = 123
        Me._LMain_M_10.Text = "53"
        Me._LMain_M_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_9
        '
        Me._LMain_M_9.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_9.Location = New System.Drawing.Point(438, 80)
        Me._LMain_M_9.Name = "_LMain_M_9"
        Me._LMain_M_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_9.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_9.TabIndex = 122
        Me._LMain_M_9.Text = "58"
        Me._LMain_M_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_8
        '
        Me._LMain_M_8.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_8.Location = New System.Drawing.Point(6, 80)
        Me._LMain_M_8.Name = "_LMain_M_8"
        Me._LMain_M_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_8.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_8.TabIndex = 122
        Me._LMain_M_8.Text = "52"
        Me._LMain_M_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_7
        '
        Me._LMain_M_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_7.Location = New System.Drawing.Point(438, 50)
        Me._LMain_M_7.Name = "_LMain_M_7"
        Me._LMain_M_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_7.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_7.TabIndex = 120
        Me._LMain_M_7.Text = "57"
        Me._LMain_M_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_6
        '
        Me._LMain_M_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_6.Location = New System.Drawing.Point(6, 50)
        Me._LMain_M_6.Name = "_LMain_M_6"
        Me._LMain_M_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_6.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_6.TabIndex = 120
        Me._LMain_M_6.Text = "51"
        Me._LMain_M_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_M_5
        '
        Me._LMain_M_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_5.Location = New System.Drawing.Point(438, 20)
        Me._LMain_M_5.Name = "_LMain_M_5"
        Me._LMain_M_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_5.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_5.TabIndex = 120
        Me._LMain_M_5.Text = "56"
        Me._LMain_M_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_M_11
        '
        Me._L2Main_M_11.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_11.Location = New System.Drawing.Point(30, 140)
        Me._L2Main_M_11.Name = "_L2Main_M_11"
        Me._L2Main_M_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_11.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_11.TabIndex = 117
        Me._L2Main_M_11.Text = "ドライバタイプ"
        Me._L2Main_M_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_M_4
        '
        Me._LMain_M_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_M_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_M_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_M_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_M_4.Location = New System.Drawing.Point(6, 20)
        Me._LMain_M_4.Name = "_LMain_M_4"
        Me._LMain_M_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_M_4.Size = New System.Drawing.Size(24, 18)
        Me._LMain_M_4.TabIndex = 120
        Me._LMain_M_4.Text = "50"
        Me._LMain_M_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_M_7
        '
        Me._L2Main_M_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_7.Location = New System.Drawing.Point(460, 50)
        Me._L2Main_M_7.Name = "_L2Main_M_7"
        Me._L2Main_M_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_7.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_7.TabIndex = 114
        Me._L2Main_M_7.Text = "Software Code"
        Me._L2Main_M_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_6
        '
        Me._L2Main_M_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_6.Location = New System.Drawing.Point(30, 50)
        Me._L2Main_M_6.Name = "_L2Main_M_6"
        Me._L2Main_M_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_6.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_6.TabIndex = 114
        Me._L2Main_M_6.Text = "ドライバ定格電流"
        Me._L2Main_M_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_9
        '
        Me._L2Main_M_9.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_9.Location = New System.Drawing.Point(460, 80)
        Me._L2Main_M_9.Name = "_L2Main_M_9"
        Me._L2Main_M_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_9.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_9.TabIndex = 116
        Me._L2Main_M_9.Text = "Revision"
        Me._L2Main_M_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_4
        '
        Me._L2Main_M_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_4.Location = New System.Drawing.Point(30, 20)
        Me._L2Main_M_4.Name = "_L2Main_M_4"
        Me._L2Main_M_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_4.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_4.TabIndex = 114
        Me._L2Main_M_4.Text = "電流検出スケール"
        Me._L2Main_M_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_10
        '
        Me._L2Main_M_10.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_10.Location = New System.Drawing.Point(30, 110)
        Me._L2Main_M_10.Name = "_L2Main_M_10"
        Me._L2Main_M_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_10.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_10.TabIndex = 128
        Me._L2Main_M_10.Text = "電圧検出スケール"
        Me._L2Main_M_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_5
        '
        Me._L2Main_M_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_5.Location = New System.Drawing.Point(460, 20)
        Me._L2Main_M_5.Name = "_L2Main_M_5"
        Me._L2Main_M_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_5.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_5.TabIndex = 128
        Me._L2Main_M_5.Text = "Product Code"
        Me._L2Main_M_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_M_8
        '
        Me._L2Main_M_8.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_M_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_M_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_M_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_M_8.Location = New System.Drawing.Point(30, 80)
        Me._L2Main_M_8.Name = "_L2Main_M_8"
        Me._L2Main_M_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_M_8.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_M_8.TabIndex = 114
        Me._L2Main_M_8.Text = "ドライバ最大電流"
        Me._L2Main_M_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Orign
        '
        Me.Orign.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Orign.Controls.Add(Me._L2demo_S2_8)
        Me.Orign.Controls.Add(Me._L2demo_S2_9)
        Me.Orign.Controls.Add(Me._TMain_P_10)
        Me.Orign.Controls.Add(Me._TMain_P_3)
        Me.Orign.Controls.Add(Me._TMain_P_4)
        Me.Orign.Controls.Add(Me.Label33)
        Me.Orign.Controls.Add(Me.Label25)
        Me.Orign.Controls.Add(Me.Label32)
        Me.Orign.Controls.Add(Me._LMain_P_10)
        Me.Orign.Controls.Add(Me._LMain_P_3)
        Me.Orign.Controls.Add(Me.GroupBox19)
        Me.Orign.Controls.Add(Me._LMain_P_4)
        Me.Orign.Controls.Add(Me._L2Main_P_5)
        Me.Orign.Controls.Add(Me._L2Main_P_4)
        Me.Orign.Controls.Add(Me._L2Main_P_3)
        Me.Orign.Location = New System.Drawing.Point(4, 22)
        Me.Orign.Name = "Orign"
        Me.Orign.Size = New System.Drawing.Size(867, 259)
        Me.Orign.TabIndex = 6
        Me.Orign.Text = "Origin Search"
        '
        '_L2demo_S2_8
        '
        Me._L2demo_S2_8.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_8.Location = New System.Drawing.Point(35, 195)
        Me._L2demo_S2_8.Name = "_L2demo_S2_8"
        Me._L2demo_S2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_8.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_8.TabIndex = 600
        Me._L2demo_S2_8.Text = "(原点出し開始速度)"
        Me._L2demo_S2_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2demo_S2_9
        '
        Me._L2demo_S2_9.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2demo_S2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2demo_S2_9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2demo_S2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2demo_S2_9.Location = New System.Drawing.Point(470, 195)
        Me._L2demo_S2_9.Name = "_L2demo_S2_9"
        Me._L2demo_S2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2demo_S2_9.Size = New System.Drawing.Size(195, 18)
        Me._L2demo_S2_9.TabIndex = 601
        Me._L2demo_S2_9.Text = "(クリープ速度) "
        Me._L2demo_S2_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_TMain_P_10
        '
        Me._TMain_P_10.BackColor = System.Drawing.Color.Beige
        Me._TMain_P_10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_P_10.Location = New System.Drawing.Point(220, 226)
        Me._TMain_P_10.Name = "_TMain_P_10"
        Me._TMain_P_10.Size = New System.Drawing.Size(106, 23)
        Me._TMain_P_10.TabIndex = 76
        Me._TMain_P_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_P_3
        '
        Me._TMain_P_3.BackColor = System.Drawing.Color.Beige
        Me._TMain_P_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_P_3.Location = New System.Drawing.Point(222, 169)
        Me._TMain_P_3.Name = "_TMain_P_3"
        Me._TMain_P_3.Size = New System.Drawing.Size(106, 23)
        Me._TMain_P_3.TabIndex = 76
        Me._TMain_P_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_P_4
        '
        Me._TMain_P_4.BackColor = System.Drawing.Color.Beige
        Me._TMain_P_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_P_4.Location = New System.Drawing.Point(663, 169)
        Me._TMain_P_4.Name = "_TMain_P_4"
        Me._TMain_P_4.Size = New System.Drawing.Size(106, 23)
        Me._TMain_P_4.TabIndex = 570
        Me._TMain_P_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(776, 171)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(74, 18)
        Me.Label33.TabIndex = 569
        Me.Label33.Text = "[rpm]"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(332, 229)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(74, 18)
        Me.Label25.TabIndex = 569
        Me.Label25.Text = "[ms]"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(336, 171)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(74, 18)
        Me.Label32.TabIndex = 569
        Me.Label32.Text = "[rpm]"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_P_10
        '
        Me._LMain_P_10.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_P_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_P_10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_P_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_P_10.Location = New System.Drawing.Point(5, 229)
        Me._LMain_P_10.Name = "_LMain_P_10"
        Me._LMain_P_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_P_10.Size = New System.Drawing.Size(22, 18)
        Me._LMain_P_10.TabIndex = 116
        Me._LMain_P_10.Text = "18"
        Me._LMain_P_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_P_3
        '
        Me._LMain_P_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_P_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_P_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
