Partial Class DrvIdListview
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrvIdListview))
        '
        '_Lidc_19
        '
        Me._Lidc_19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_19.Location = New System.Drawing.Point(57, 440)
        Me._Lidc_19.Name = "_Lidc_19"
        Me._Lidc_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_19.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_19.TabIndex = 210
        Me._Lidc_19.Text = "Device Code"
        Me._Lidc_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_18
        '
        Me._Lid_18.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_18.Location = New System.Drawing.Point(6, 418)
        Me._Lid_18.Name = "_Lid_18"
        Me._Lid_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_18.Size = New System.Drawing.Size(50, 22)
        Me._Lid_18.TabIndex = 209
        Me._Lid_18.Text = "018"
        Me._Lid_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_18
        '
        Me._Lidc_18.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_18.Location = New System.Drawing.Point(57, 418)
        Me._Lidc_18.Name = "_Lidc_18"
        Me._Lidc_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_18.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_18.TabIndex = 208
        Me._Lidc_18.Text = "Device Code"
        Me._Lidc_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_17
        '
        Me._Lid_17.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_17.Location = New System.Drawing.Point(6, 396)
        Me._Lid_17.Name = "_Lid_17"
        Me._Lid_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_17.Size = New System.Drawing.Size(50, 22)
        Me._Lid_17.TabIndex = 207
        Me._Lid_17.Text = "017"
        Me._Lid_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_17
        '
        Me._Lidc_17.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_17.Location = New System.Drawing.Point(57, 396)
        Me._Lidc_17.Name = "_Lidc_17"
        Me._Lidc_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_17.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_17.TabIndex = 206
        Me._Lidc_17.Text = "Device Code"
        Me._Lidc_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_16
        '
        Me._Lid_16.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_16.Location = New System.Drawing.Point(6, 374)
        Me._Lid_16.Name = "_Lid_16"
        Me._Lid_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_16.Size = New System.Drawing.Size(50, 22)
        Me._Lid_16.TabIndex = 205
        Me._Lid_16.Text = "016"
        Me._Lid_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_16
        '
        Me._Lidc_16.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_16.Location = New System.Drawing.Point(57, 374)
        Me._Lidc_16.Name = "_Lidc_16"
        Me._Lidc_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_16.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_16.TabIndex = 204
        Me._Lidc_16.Text = "Device Code"
        Me._Lidc_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_15
        '
        Me._Lid_15.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_15.Location = New System.Drawing.Point(6, 352)
        Me._Lid_15.Name = "_Lid_15"
        Me._Lid_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_15.Size = New System.Drawing.Size(50, 22)
        Me._Lid_15.TabIndex = 169
        Me._Lid_15.Text = "015"
        Me._Lid_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_15
        '
        Me._Lidc_15.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_15.Location = New System.Drawing.Point(57, 352)
        Me._Lidc_15.Name = "_Lidc_15"
        Me._Lidc_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_15.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_15.TabIndex = 168
        Me._Lidc_15.Text = "Device Code"
        Me._Lidc_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_14
        '
        Me._Lid_14.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_14.Location = New System.Drawing.Point(6, 331)
        Me._Lid_14.Name = "_Lid_14"
        Me._Lid_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_14.Size = New System.Drawing.Size(50, 22)
        Me._Lid_14.TabIndex = 167
        Me._Lid_14.Text = "014"
        Me._Lid_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_14
        '
        Me._Lidc_14.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_14.Location = New System.Drawing.Point(57, 331)
        Me._Lidc_14.Name = "_Lidc_14"
        Me._Lidc_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_14.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_14.TabIndex = 166
        Me._Lidc_14.Text = "Device Code"
        Me._Lidc_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_13
        '
        Me._Lid_13.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_13.Location = New System.Drawing.Point(6, 308)
        Me._Lid_13.Name = "_Lid_13"
        Me._Lid_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_13.Size = New System.Drawing.Size(50, 22)
        Me._Lid_13.TabIndex = 165
        Me._Lid_13.Text = "013"
        Me._Lid_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_13
        '
        Me._Lidc_13.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_13.Location = New System.Drawing.Point(57, 308)
        Me._Lidc_13.Name = "_Lidc_13"
        Me._Lidc_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_13.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_13.TabIndex = 164
        Me._Lidc_13.Text = "Device Code"
        Me._Lidc_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_12
        '
        Me._Lid_12.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_12.Location = New System.Drawing.Point(6, 286)
        Me._Lid_12.Name = "_Lid_12"
        Me._Lid_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_12.Size = New System.Drawing.Size(50, 22)
        Me._Lid_12.TabIndex = 163
        Me._Lid_12.Text = "012"
        Me._Lid_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_12
        '
        Me._Lidc_12.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_12.Location = New System.Drawing.Point(57, 286)
        Me._Lidc_12.Name = "_Lidc_12"
        Me._Lidc_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_12.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_12.TabIndex = 162
        Me._Lidc_12.Text = "Device Code"
        Me._Lidc_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_11
        '
        Me._Lid_11.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_11.Location = New System.Drawing.Point(6, 264)
        Me._Lid_11.Name = "_Lid_11"
        Me._Lid_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_11.Size = New System.Drawing.Size(50, 22)
        Me._Lid_11.TabIndex = 161
        Me._Lid_11.Text = "011"
        Me._Lid_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_11
        '
        Me._Lidc_11.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_11.Location = New System.Drawing.Point(57, 264)
        Me._Lidc_11.Name = "_Lidc_11"
        Me._Lidc_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_11.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_11.TabIndex = 160
        Me._Lidc_11.Text = "Device Code"
        Me._Lidc_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_10
        '
        Me._Lid_10.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_10.Location = New System.Drawing.Point(6, 242)
        Me._Lid_10.Name = "_Lid_10"
        Me._Lid_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_10.Size = New System.Drawing.Size(50, 22)
        Me._Lid_10.TabIndex = 159
        Me._Lid_10.Text = "010"
        Me._Lid_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_10
        '
        Me._Lidc_10.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_10.Location = New System.Drawing.Point(57, 242)
        Me._Lidc_10.Name = "_Lidc_10"
        Me._Lidc_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_10.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_10.TabIndex = 158
        Me._Lidc_10.Text = "Device Code"
        Me._Lidc_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_9
        '
        Me._Lid_9.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_9.Location = New System.Drawing.Point(6, 220)
        Me._Lid_9.Name = "_Lid_9"
        Me._Lid_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_9.Size = New System.Drawing.Size(50, 22)
        Me._Lid_9.TabIndex = 157
        Me._Lid_9.Text = "009"
        Me._Lid_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_9
        '
        Me._Lidc_9.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_9.Location = New System.Drawing.Point(57, 220)
        Me._Lidc_9.Name = "_Lidc_9"
        Me._Lidc_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_9.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_9.TabIndex = 156
        Me._Lidc_9.Text = "Device Code"
        Me._Lidc_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_8
        '
        Me._Lid_8.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_8.Location = New System.Drawing.Point(6, 199)
        Me._Lid_8.Name = "_Lid_8"
        Me._Lid_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_8.Size = New System.Drawing.Size(50, 22)
        Me._Lid_8.TabIndex = 155
        Me._Lid_8.Text = "008"
        Me._Lid_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_8
        '
        Me._Lidc_8.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_8.Location = New System.Drawing.Point(57, 199)
        Me._Lidc_8.Name = "_Lidc_8"
        Me._Lidc_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_8.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_8.TabIndex = 154
        Me._Lidc_8.Text = "Device Code"
        Me._Lidc_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_7
        '
        Me._Lid_7.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_7.Location = New System.Drawing.Point(6, 176)
        Me._Lid_7.Name = "_Lid_7"
        Me._Lid_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_7.Size = New System.Drawing.Size(50, 22)
        Me._Lid_7.TabIndex = 153
        Me._Lid_7.Text = "007"
        Me._Lid_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_7
        '
        Me._Lidc_7.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_7.Location = New System.Drawing.Point(57, 176)
        Me._Lidc_7.Name = "_Lidc_7"
        Me._Lidc_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_7.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_7.TabIndex = 152
        Me._Lidc_7.Text = "Device Code"
        Me._Lidc_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_6
        '
        Me._Lid_6.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_6.Location = New System.Drawing.Point(6, 154)
        Me._Lid_6.Name = "_Lid_6"
        Me._Lid_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_6.Size = New System.Drawing.Size(50, 22)
        Me._Lid_6.TabIndex = 151
        Me._Lid_6.Text = "006"
        Me._Lid_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_6
        '
        Me._Lidc_6.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_6.Location = New System.Drawing.Point(57, 154)
        Me._Lidc_6.Name = "_Lidc_6"
        Me._Lidc_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_6.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_6.TabIndex = 150
        Me._Lidc_6.Text = "Device Code"
        Me._Lidc_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_5
        '
        Me._Lid_5.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_5.Location = New System.Drawing.Point(6, 132)
        Me._Lid_5.Name = "_Lid_5"
        Me._Lid_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_5.Size = New System.Drawing.Size(50, 22)
        Me._Lid_5.TabIndex = 149
        Me._Lid_5.Text = "005"
        Me._Lid_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_5
        '
        Me._Lidc_5.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_5.Location = New System.Drawing.Point(57, 132)
        Me._Lidc_5.Name = "_Lidc_5"
        Me._Lidc_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_5.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_5.TabIndex = 148
        Me._Lidc_5.Text = "Device Code"
        Me._Lidc_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_4
        '
        Me._Lid_4.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_4.Location = New System.Drawing.Point(6, 110)
        Me._Lid_4.Name = "_Lid_4"
        Me._Lid_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_4.Size = New System.Drawing.Size(50, 22)
        Me._Lid_4.TabIndex = 147
        Me._Lid_4.Text = "004"
        Me._Lid_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_4
        '
        Me._Lidc_4.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_4.Location = New System.Drawing.Point(57, 110)
        Me._Lidc_4.Name = "_Lidc_4"
        Me._Lidc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_4.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_4.TabIndex = 146
        Me._Lidc_4.Text = "Device Code"
        Me._Lidc_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_3
        '
        Me._Lid_3.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_3.Location = New System.Drawing.Point(6, 88)
        Me._Lid_3.Name = "_Lid_3"
        Me._Lid_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_3.Size = New System.Drawing.Size(50, 22)
        Me._Lid_3.TabIndex = 145
        Me._Lid_3.Text = "003"
        Me._Lid_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_3
        '
        Me._Lidc_3.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_3.Location = New System.Drawing.Point(57, 88)
        Me._Lidc_3.Name = "_Lidc_3"
        Me._Lidc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_3.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_3.TabIndex = 144
        Me._Lidc_3.Text = "Device Code"
        Me._Lidc_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_2
        '
        Me._Lid_2.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_2.Location = New System.Drawing.Point(6, 67)
        Me._Lid_2.Name = "_Lid_2"
        Me._Lid_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_2.Size = New System.Drawing.Size(50, 22)
        Me._Lid_2.TabIndex = 143
        Me._Lid_2.Text = "002"
        Me._Lid_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_2
        '
        Me._Lidc_2.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_2.Location = New System.Drawing.Point(57, 67)
        Me._Lidc_2.Name = "_Lidc_2"
        Me._Lidc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_2.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_2.TabIndex = 142
        Me._Lidc_2.Text = "Device Code"
        Me._Lidc_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_1
        '
        Me._Lid_1.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_1.Location = New System.Drawing.Point(6, 44)
        Me._Lid_1.Name = "_Lid_1"
        Me._Lid_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_1.Size = New System.Drawing.Size(50, 22)
        Me._Lid_1.TabIndex = 141
        Me._Lid_1.Text = "001"
        Me._Lid_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_1
        '
        Me._Lidc_1.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_1.Location = New System.Drawing.Point(57, 44)
        Me._Lidc_1.Name = "_Lidc_1"
        Me._Lidc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_1.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_1.TabIndex = 140
        Me._Lidc_1.Text = "Device Code"
        Me._Lidc_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_0
        '
        Me._Lid_0.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_0.Location = New System.Drawing.Point(6, 22)
        Me._Lid_0.Name = "_Lid_0"
        Me._Lid_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_0.Size = New System.Drawing.Size(50, 22)
        Me._Lid_0.TabIndex = 139
        Me._Lid_0.Text = "000"
        Me._Lid_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_0
        '
        Me._Lidc_0.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_0.Location = New System.Drawing.Point(57, 22)
        Me._Lidc_0.Name = "_Lidc_0"
        Me._Lidc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_0.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_0.TabIndex = 138
        Me._Lidc_0.Text = "Current Control Error Detection Value [%/Motor Rate Current]"
        Me._Lidc_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Blue
        Me._Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_3.ForeColor = System.Drawing.Color.Beige
        Me._Label2_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Label2_3.Location = New System.Drawing.Point(57, 4)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(240, 19)
        Me._Label2_3.TabIndex = 137
        Me._Label2_3.Text = "Content"
        Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LIdL_0
        '
        Me._LIdL_0.BackColor = System.Drawing.Color.Blue
        Me._LIdL_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LIdL_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LIdL_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LIdL_0.ForeColor = System.Drawing.Color.Beige
        Me._LIdL_0.Location = New System.Drawing.Point(6, 4)
        Me._LIdL_0.Name = "_LIdL_0"
        Me._LIdL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LIdL_0.Size = New System.Drawing.Size(50, 19)
        Me._LIdL_0.TabIndex = 136
        Me._LIdL_0.Text = "ID"
        Me._LIdL_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DrvIdListview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(934, 612)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DrvIdListview"
        Me.Text = "Driver ID List"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
