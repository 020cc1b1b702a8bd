Partial Class iIIIview
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        '_TMain_VI_4
        '
        Me._TMain_VI_4.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_4.TabIndex = 78
        Me._TMain_VI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LMain_VI_4
        '
        Me._LMain_VI_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_4.Location = New System.Drawing.Point(6, 20)
        Me._LMain_VI_4.Name = "_LMain_VI_4"
        Me._LMain_VI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_4.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_4.TabIndex = 72
        Me._LMain_VI_4.Text = "10"
        Me._LMain_VI_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_VI_4
        '
        Me._L2Main_VI_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_4.Location = New System.Drawing.Point(28, 20)
        Me._L2Main_VI_4.Name = "_L2Main_VI_4"
        Me._L2Main_VI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_4.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_4.TabIndex = 107
        Me._L2Main_VI_4.Text = "最小移動速度"
        Me._L2Main_VI_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(330, 80)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(74, 18)
        Me.Label82.TabIndex = 112
        Me.Label82.Text = "[rpm/sec]"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(330, 110)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(74, 18)
        Me.Label106.TabIndex = 112
        Me.Label106.Text = "[rpm/sec]"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(330, 50)
        Me.Label139.Name = "Label139"
        Me.Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label139.Size = New System.Drawing.Size(74, 18)
        Me.Label139.TabIndex = 112
        Me.Label139.Text = "[rpm]"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_VI_7
        '
        Me._LMain_VI_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_7.Location = New System.Drawing.Point(6, 110)
        Me._LMain_VI_7.Name = "_LMain_VI_7"
        Me._LMain_VI_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_7.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_7.TabIndex = 72
        Me._LMain_VI_7.Text = "13"
        Me._LMain_VI_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label140.Location = New System.Drawing.Point(330, 20)
        Me.Label140.Name = "Label140"
        Me.Label140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label140.Size = New System.Drawing.Size(74, 18)
        Me.Label140.TabIndex = 112
        Me.Label140.Text = "[rpm]"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_VI_5
        '
        Me._LMain_VI_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_5.Location = New System.Drawing.Point(6, 50)
        Me._LMain_VI_5.Name = "_LMain_VI_5"
        Me._LMain_VI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_5.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_5.TabIndex = 72
        Me._LMain_VI_5.Text = "11"
        Me._LMain_VI_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_VI_6
        '
        Me._L2Main_VI_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_6.Location = New System.Drawing.Point(28, 80)
        Me._L2Main_VI_6.Name = "_L2Main_VI_6"
        Me._L2Main_VI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_6.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_6.TabIndex = 112
        Me._L2Main_VI_6.Text = "加速度"
        Me._L2Main_VI_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_VI_6
        '
        Me._LMain_VI_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_6.Location = New System.Drawing.Point(6, 80)
        Me._LMain_VI_6.Name = "_LMain_VI_6"
        Me._LMain_VI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_6.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_6.TabIndex = 72
        Me._LMain_VI_6.Text = "12"
        Me._LMain_VI_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_VI_7
        '
        Me._L2Main_VI_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_7.Location = New System.Drawing.Point(28, 110)
        Me._L2Main_VI_7.Name = "_L2Main_VI_7"
        Me._L2Main_VI_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_7.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_7.TabIndex = 112
        Me._L2Main_VI_7.Text = "減速度"
        Me._L2Main_VI_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_VI_5
        '
        Me._L2Main_VI_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_5.Location = New System.Drawing.Point(28, 50)
        Me._L2Main_VI_5.Name = "_L2Main_VI_5"
        Me._L2Main_VI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_5.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_5.TabIndex = 112
        Me._L2Main_VI_5.Text = "速度リミット"
        Me._L2Main_VI_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me._TMain_VI_0)
        Me.GroupBox12.Controls.Add(Me._TMain_VI_1)
        Me.GroupBox12.Controls.Add(Me._TMain_VI_2)
        Me.GroupBox12.Controls.Add(Me._TMain_VI_3)
        Me.GroupBox12.Controls.Add(Me._Lname_0)
        Me.GroupBox12.Controls.Add(Me._LMain_VI_0)
        Me.GroupBox12.Controls.Add(Me._L2Main_VI_0)
        Me.GroupBox12.Controls.Add(Me._L2Main_VI_1)
        Me.GroupBox12.Controls.Add(Me._LMain_VI_1)
        Me.GroupBox12.Controls.Add(Me._Lname_1)
        Me.GroupBox12.Controls.Add(Me._LMain_VI_2)
        Me.GroupBox12.Controls.Add(Me.Label145)
        Me.GroupBox12.Controls.Add(Me._L2Main_VI_2)
        Me.GroupBox12.Controls.Add(Me._L2Main_VI_3)
        Me.GroupBox12.Controls.Add(Me.Label9)
        Me.GroupBox12.Controls.Add(Me._LMain_VI_3)
        Me.GroupBox12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(430, 150)
        Me.GroupBox12.TabIndex = 113
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Basic Parameters"
        '
        '_TMain_VI_0
        '
        Me._TMain_VI_0.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_VI_0.Location = New System.Drawing.Point(220, 18)
        Me._TMain_VI_0.Name = "_TMain_VI_0"
        Me._TMain_VI_0.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_0.TabIndex = 125
        Me._TMain_VI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_VI_1
        '
        Me._TMain_VI_1.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_VI_1.Location = New System.Drawing.Point(220, 48)
        Me._TMain_VI_1.Name = "_TMain_VI_1"
        Me._TMain_VI_1.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_1.TabIndex = 126
        Me._TMain_VI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_VI_2
        '
        Me._TMain_VI_2.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_VI_2.Location = New System.Drawing.Point(220, 78)
        Me._TMain_VI_2.Name = "_TMain_VI_2"
        Me._TMain_VI_2.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_2.TabIndex = 126
        Me._TMain_VI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_VI_3
        '
        Me._TMain_VI_3.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_VI_3.Location = New System.Drawing.Point(220, 108)
        Me._TMain_VI_3.Name = "_TMain_VI_3"
        Me._TMain_VI_3.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_3.TabIndex = 130
        Me._TMain_VI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Lname_0
        '
        Me._Lname_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Lname_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lname_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lname_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lname_0.Location = New System.Drawing.Point(330, 20)
        Me._Lname_0.Name = "_Lname_0"
        Me._Lname_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lname_0.Size = New System.Drawing.Size(94, 18)
        Me._Lname_0.TabIndex = 112
        Me._Lname_0.Text = "[%/定格電流]"
        Me._Lname_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_VI_0
        '
        Me._LMain_VI_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_0.Location = New System.Drawing.Point(6, 20)
        Me._LMain_VI_0.Name = "_LMain_VI_0"
        Me._LMain_VI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_0.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_0.TabIndex = 115
        Me._LMain_VI_0.Text = "3"
        Me._LMain_VI_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_VI_0
        '
        Me._L2Main_VI_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_0.Location = New System.Drawing.Point(30, 20)
        Me._L2Main_VI_0.Name = "_L2Main_VI_0"
        Me._L2Main_VI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_0.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_0.TabIndex = 136
        Me._L2Main_VI_0.Text = "回転時モータ電流"
        Me._L2Main_VI_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_VI_1
        '
        Me._L2Main_VI_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_1.Location = New System.Drawing.Point(30, 50)
        Me._L2Main_VI_1.Name = "_L2Main_VI_1"
        Me._L2Main_VI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_1.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_1.TabIndex = 141
        Me._L2Main_VI_1.Text = "停止時モータ電流"
        Me._L2Main_VI_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_VI_1
        '
        Me._LMain_VI_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_1.Location = New System.Drawing.Point(6, 50)
        Me._LMain_VI_1.Name = "_LMain_VI_1"
        Me._LMain_VI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_1.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_1.TabIndex = 116
        Me._LMain_VI_1.Text = "4"
        Me._LMain_VI_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Lname_1
        '
        Me._Lname_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._Lname_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lname_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lname_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lname_1.Location = New System.Drawing.Point(330, 50)
        Me._Lname_1.Name = "_Lname_1"
        Me._Lname_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lname_1.Size = New System.Drawing.Size(94, 18)
        Me._Lname_1.TabIndex = 659
        Me._Lname_1.Text = "[%/定格電流]"
        Me._Lname_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_VI_2
        '
        Me._LMain_VI_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_2.Location = New System.Drawing.Point(6, 80)
        Me._LMain_VI_2.Name = "_LMain_VI_2"
        Me._LMain_VI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_2.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_2.TabIndex = 116
        Me._LMain_VI_2.Text = "5"
        Me._LMain_VI_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(330, 80)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(74, 18)
        Me.Label145.TabIndex = 151
        Me.Label145.Text = "[ms]"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_VI_2
        '
        Me._L2Main_VI_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_2.Location = New System.Drawing.Point(30, 80)
        Me._L2Main_VI_2.Name = "_L2Main_VI_2"
        Me._L2Main_VI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_2.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_2.TabIndex = 141
        Me._L2Main_VI_2.Text = "停止検出時間"
        Me._L2Main_VI_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_VI_3
        '
        Me._L2Main_VI_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_VI_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_VI_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_VI_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_VI_3.Location = New System.Drawing.Point(30, 110)
        Me._L2Main_VI_3.Name = "_L2Main_VI_3"
        Me._L2Main_VI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_VI_3.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_VI_3.TabIndex = 140
        Me._L2Main_VI_3.Text = "パラレル信号入力フィルタ"
        Me._L2Main_VI_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(330, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(66, 20)
        Me.Label9.TabIndex = 145
        Me.Label9.Text = "[ms]"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_VI_3
        '
        Me._LMain_VI_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_VI_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_VI_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_VI_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_VI_3.Location = New System.Drawing.Point(6, 110)
        Me._LMain_VI_3.Name = "_LMain_VI_3"
        Me._LMain_VI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_VI_3.Size = New System.Drawing.Size(22, 18)
        Me._LMain_VI_3.TabIndex = 123
        Me._LMain_VI_3.Text = "6"
        Me._LMain_VI_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PIO
        '
        Me.PIO.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PIO.Controls.Add(Me.ControlPara_P)
        Me.PIO.Controls.Add(Me.GroupBox16)
        Me.PIO.Location = New System.Drawing.Point(4, 22)
        Me.PIO.Name = "PIO"
        Me.PIO.Padding = New System.Windows.Forms.Padding(3)
        Me.PIO.Size = New System.Drawing.Size(867, 259)
        Me.PIO.TabIndex = 1
        Me.PIO.Text = "PIO"
        '
        'ControlPara_P
        '
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_3)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_8)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_4)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_0)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_5)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_7)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_1)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_2)
        Me.ControlPara_P.Controls.Add(Me._TMain_PI_6)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_0)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_3)
        Me.ControlPara_P.Controls.Add(Me._L2posi_0)
        Me.ControlPara_P.Controls.Add(Me._L2posi_1)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_8)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_7)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_8)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_4)
        Me.ControlPara_P.Controls.Add(Me._L2posi_2)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_2)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_0)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_6)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_5)
        Me.ControlPara_P.Controls.Add(Me._L2posi_3)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_6)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_1)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_5)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_7)
        Me.ControlPara_P.Controls.Add(Me._L2posi_4)
        Me.ControlPara_P.Controls.Add(Me._L2posi_7)
        Me.ControlPara_P.Controls.Add(Me._LMain_PI_1)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_4)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_2)
        Me.ControlPara_P.Controls.Add(Me._L2posi_5)
        Me.ControlPara_P.Controls.Add(Me._L2Main_PI_3)
        Me.ControlPara_P.Controls.Add(Me._L2posi_6)
        Me.ControlPara_P.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ControlPara_P.Location = New System.Drawing.Point(3, 89)
        Me.ControlPara_P.Name = "ControlPara_P"
        Me.ControlPara_P.Size = New System.Drawing.Size(856, 168)
        Me.ControlPara_P.TabIndex = 659
        Me.ControlPara_P.TabStop = False
        Me.ControlPara_P.Text = "PIO Control Parameters (Position)"
        '
        '_TMain_PI_3
        '
        Me._TMain_PI_3.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_3.Location = New System.Drawing.Point(220, 108)
        Me._TMain_PI_3.Name = "_TMain_PI_3"
        Me._TMain_PI_3.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_3.TabIndex = 132
        Me._TMain_PI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_8
        '
        Me._TMain_PI_8.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_8.Location = New System.Drawing.Point(660, 138)
        Me._TMain_PI_8.Name = "_TMain_PI_8"
        Me._TMain_PI_8.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_8.TabIndex = 131
        Me._TMain_PI_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_4
        '
        Me._TMain_PI_4.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_4.Location = New System.Drawing.Point(660, 18)
        Me._TMain_PI_4.Name = "_TMain_PI_4"
        Me._TMain_PI_4.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_4.TabIndex = 134
        Me._TMain_PI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_0
        '
        Me._TMain_PI_0.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_0.Location = New System.Drawing.Point(220, 18)
        Me._TMain_PI_0.Name = "_TMain_PI_0"
        Me._TMain_PI_0.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_0.TabIndex = 128
        Me._TMain_PI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_5
        '
        Me._TMain_PI_5.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_5.Location = New System.Drawing.Point(660, 48)
        Me._TMain_PI_5.Name = "_TMain_PI_5"
        Me._TMain_PI_5.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_5.TabIndex = 129
        Me._TMain_PI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_7
        '
        Me._TMain_PI_7.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_7.Location = New System.Drawing.Point(660, 108)
        Me._TMain_PI_7.Name = "_TMain_PI_7"
        Me._TMain_PI_7.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_7.TabIndex = 129
        Me._TMain_PI_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_1
        '
        Me._TMain_PI_1.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_1.Location = New System.Drawing.Point(220, 48)
        Me._TMain_PI_1.Name = "_TMain_PI_1"
        Me._TMain_PI_1.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_1.TabIndex = 128
        Me._TMain_PI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_2
        '
        Me._TMain_PI_2.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_2.Location = New System.Drawing.Point(220, 78)
        Me._TMain_PI_2.Name = "_TMain_PI_2"
        Me._TMain_PI_2.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_2.TabIndex = 127
        Me._TMain_PI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_PI_6
        '
        Me._TMain_PI_6.BackColor = System.Drawing.Color.Beige
        Me._TMain_PI_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_PI_6.Location = New System.Drawing.Point(660, 78)
        Me._TMain_PI_6.Name = "_TMain_PI_6"
        Me._TMain_PI_6.Size = New System.Drawing.Size(106, 23)
        Me._TMain_PI_6.TabIndex = 129
        Me._TMain_PI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LMain_PI_0
        '
        Me._LMain_PI_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_0.Location = New System.Drawing.Point(6, 20)
        Me._LMain_PI_0.Name = "_LMain_PI_0"
        Me._LMain_PI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_0.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_0.TabIndex = 118
        Me._LMain_PI_0.Text = "20"
        Me._LMain_PI_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_PI_3
        '
        Me._LMain_PI_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_3.Location = New System.Drawing.Point(6, 110)
        Me._LMain_PI_3.Name = "_LMain_PI_3"
        Me._LMain_PI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_3.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_3.TabIndex = 121
        Me._LMain_PI_3.Text = "23"
        Me._LMain_PI_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2posi_0
        '
        Me._L2posi_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2posi_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2posi_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2posi_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2posi_0.Location = New System.Drawing.Point(330, 20)
        Me._L2posi_0.Name = "_L2posi_0"
        Me._L2posi_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2posi_0.Size = New System.Drawing.Size(74, 18)
        Me._L2posi_0.TabIndex = 151
        Me._L2posi_0.Text = "[Pulse]"
        Me._L2posi_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2posi_1
        '
        Me._L2posi_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2posi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2posi_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2posi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2posi_1.Location = New System.Drawing.Point(330, 50)
        Me._L2posi_1.Name = "_L2posi_1"
        Me._L2posi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2posi_1.Size = New System.Drawing.Size(63, 18)
        Me._L2posi_1.TabIndex = 151
        Me._L2posi_1.Text = "[Pulse]"
        Me._L2posi_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_8
        '
        Me._LMain_PI_8.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_8.Location = New System.Drawing.Point(446, 140)
        Me._LMain_PI_8.Name = "_LMain_PI_8"
        Me._LMain_PI_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_8.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_8.TabIndex = 122
        Me._LMain_PI_8.Text = "28"
        Me._LMain_PI_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_PI_7
        '
        Me._L2Main_PI_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_7.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_7.Location = New System.Drawing.Point(470, 110)
        Me._L2Main_PI_7.Name = "_L2Main_PI_7"
        Me._L2Main_PI_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_7.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_7.TabIndex = 144
        Me._L2Main_PI_7.Text = "移動指令-7 「111」 "
        Me._L2Main_PI_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_PI_8
        '
        Me._L2Main_PI_8.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_PI_8.Location = New System.Drawing.Point(470, 140)
        Me._L2Main_PI_8.Name = "_L2Main_PI_8"
        Me._L2Main_PI_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_8.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_8.TabIndex = 143
        Me._L2Main_PI_8.Text = "移動指令倍率"
        Me._L2Main_PI_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_4
        '
        Me._LMain_PI_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_4.Location = New System.Drawing.Point(446, 20)
        Me._LMain_PI_4.Name = "_LMain_PI_4"
        Me._LMain_PI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_4.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_4.TabIndex = 124
        Me._LMain_PI_4.Text = "24"
        Me._LMain_PI_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2posi_2
        '
        Me._L2posi_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2posi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2posi_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2posi_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2posi_2.Location = New System.Drawing.Point(330, 80)
        Me._L2posi_2.Name = "_L2posi_2"
        Me._L2posi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2posi_2.Size = New System.Drawing.Size(74, 18)
        Me._L2posi_2.TabIndex = 151
        Me._L2posi_2.Text = "[Pulse]"
        Me._L2posi_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_2
        '
        Me._LMain_PI_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_2.Location = New System.Drawing.Point(6, 80)
        Me._LMain_PI_2.Name = "_LMain_PI_2"
        Me._LMain_PI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_2.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_2.TabIndex = 117
        Me._LMain_PI_2.Text = "22"
        Me._LMain_PI_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_PI_0
        '
        Me._L2Main_PI_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_0.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_0.Location = New System.Drawing.Point(30, 20)
        Me._L2Main_PI_0.Name = "_L2Main_PI_0"
        Me._L2Main_PI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_0.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_0.TabIndex = 144
        Me._L2Main_PI_0.Text = "移動指令-0 「000」"
        Me._L2Main_PI_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_PI_6
        '
        Me._L2Main_PI_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_6.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_6.Location = New System.Drawing.Point(470, 80)
        Me._L2Main_PI_6.Name = "_L2Main_PI_6"
        Me._L2Main_PI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_6.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_6.TabIndex = 144
        Me._L2Main_PI_6.Text = "移動指令-6 「110」"
        Me._L2Main_PI_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_5
        '
        Me._LMain_PI_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_5.Location = New System.Drawing.Point(446, 50)
        Me._LMain_PI_5.Name = "_LMain_PI_5"
        Me._LMain_PI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_5.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_5.TabIndex = 120
        Me._LMain_PI_5.Text = "25"
        Me._LMain_PI_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2posi_3
        '
        Me._L2posi_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2posi_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2posi_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2posi_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2posi_3.Location = New System.Drawing.Point(330, 110)
        Me._L2posi_3.Name = "_L2posi_3"
        Me._L2posi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2posi_3.Size = New System.Drawing.Size(63, 18)
        Me._L2posi_3.TabIndex = 151
        Me._L2posi_3.Text = "[Pulse]"
        Me._L2posi_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_6
        '
        Me._LMain_PI_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_6.Location = New System.Drawing.Point(446, 80)
        Me._LMain_PI_6.Name = "_LMain_PI_6"
        Me._LMain_PI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_6.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_6.TabIndex = 120
        Me._LMain_PI_6.Text = "26"
        Me._LMain_PI_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_PI_1
        '
        Me._L2Main_PI_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_1.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_1.Location = New System.Drawing.Point(30, 50)
        Me._L2Main_PI_1.Name = "_L2Main_PI_1"
        Me._L2Main_PI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_1.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_1.TabIndex = 144
        Me._L2Main_PI_1.Text = "移動指令-1 「001」"
        Me._L2Main_PI_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_PI_5
        '
        Me._L2Main_PI_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_5.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_5.Location = New System.Drawing.Point(470, 50)
        Me._L2Main_PI_5.Name = "_L2Main_PI_5"
        Me._L2Main_PI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_5.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_5.TabIndex = 144
        Me._L2Main_PI_5.Text = "移動指令-5 「101」"
        Me._L2Main_PI_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_7
        '
        Me._LMain_PI_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_7.Location = New System.Drawing.Point(446, 110)
        Me._LMain_PI_7.Name = "_LMain_PI_7"
        Me._LMain_PI_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_7.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_7.TabIndex = 120
        Me._LMain_PI_7.Text = "27"
        Me._LMain_PI_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2posi_4
        '
        Me._L2posi_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2posi_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2posi_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2posi_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2posi_4.Location = New System.Drawing.Point(770, 20)
        Me._L2posi_4.Name = "_L2posi_4"
        Me._L2posi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2posi_4.Size = New System.Drawing.Size(74, 18)
        Me._L2posi_4.TabIndex = 151
        Me._L2posi_4.Text = "[Pulse]"
        Me._L2posi_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2posi_7
        '
        Me._L2posi_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2posi_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2posi_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2posi_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2posi_7.Location = New System.Drawing.Point(770, 110)
        Me._L2posi_7.Name = "_L2posi_7"
        Me._L2posi_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2posi_7.Size = New System.Drawing.Size(63, 18)
        Me._L2posi_7.TabIndex = 151
        Me._L2posi_7.Text = "[Pulse]"
        Me._L2posi_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_PI_1
        '
        Me._LMain_PI_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_PI_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_PI_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_PI_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_PI_1.Location = New System.Drawing.Point(6, 50)
        Me._LMain_PI_1.Name = "_LMain_PI_1"
        Me._LMain_PI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_PI_1.Size = New System.Drawing.Size(22, 18)
        Me._LMain_PI_1.TabIndex = 118
        Me._LMain_PI_1.Text = "21"
        Me._LMain_PI_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_PI_4
        '
        Me._L2Main_PI_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_4.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_4.Location = New System.Drawing.Point(470, 20)
        Me._L2Main_PI_4.Name = "_L2Main_PI_4"
        Me._L2Main_PI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_4.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_4.TabIndex = 144
        Me._L2Main_PI_4.Text = "移動指令-4 「100」"
        Me._L2Main_PI_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_PI_2
        '
        Me._L2Main_PI_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_2.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_2.Location = New System.Drawing.Point(30, 80)
        Me._L2Main_PI_2.Name = "_L2Main_PI_2"
        Me._L2Main_PI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_2.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_2.TabIndex = 144
        Me._L2Main_PI_2.Text = "移動指令-2 「010」"
        Me._L2Main_PI_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2posi_5
        '
        Me._L2posi_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2posi_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2posi_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2posi_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2posi_5.Location = New System.Drawing.Point(770, 50)
        Me._L2posi_5.Name = "_L2posi_5"
        Me._L2posi_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2posi_5.Size = New System.Drawing.Size(60, 18)
        Me._L2posi_5.TabIndex = 151
        Me._L2posi_5.Text = "[Pulse]"
        Me._L2posi_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_PI_3
        '
        Me._L2Main_PI_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_PI_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_PI_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_PI_3.ForeColor = System.Drawing.Color.Black
        Me._L2Main_PI_3.Location = New System.Drawing.Point(30, 110)
        Me._L2Main_PI_3.Name = "_L2Main_PI_3"
        Me._L2Main_PI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_PI_3.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_PI_3.TabIndex = 144
    End Sub

End Class
