Partial Public Class DrvIdListview
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        '_Lid_76
        '
        Me._Lid_76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_76.Location = New System.Drawing.Point(906, 44)
        Me._Lid_76.Name = "_Lid_76"
        Me._Lid_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_76.Size = New System.Drawing.Size(50, 22)
        Me._Lid_76.TabIndex = 329
        Me._Lid_76.Text = "076"
        Me._Lid_76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_76
        '
        Me._Lidc_76.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_76.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_76.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_76.Location = New System.Drawing.Point(956, 44)
        Me._Lidc_76.Name = "_Lidc_76"
        Me._Lidc_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_76.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_76.TabIndex = 328
        Me._Lidc_76.Text = "Device Code"
        Me._Lidc_76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_75
        '
        Me._Lid_75.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_75.Location = New System.Drawing.Point(906, 22)
        Me._Lid_75.Name = "_Lid_75"
        Me._Lid_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_75.Size = New System.Drawing.Size(50, 22)
        Me._Lid_75.TabIndex = 327
        Me._Lid_75.Text = "075"
        Me._Lid_75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_75
        '
        Me._Lidc_75.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_75.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_75.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_75.Location = New System.Drawing.Point(956, 22)
        Me._Lidc_75.Name = "_Lidc_75"
        Me._Lidc_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_75.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_75.TabIndex = 326
        Me._Lidc_75.Text = "Device Code"
        Me._Lidc_75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_74
        '
        Me._Lid_74.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_74.Location = New System.Drawing.Point(606, 550)
        Me._Lid_74.Name = "_Lid_74"
        Me._Lid_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_74.Size = New System.Drawing.Size(50, 22)
        Me._Lid_74.TabIndex = 325
        Me._Lid_74.Text = "074"
        Me._Lid_74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_74
        '
        Me._Lidc_74.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_74.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_74.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_74.Location = New System.Drawing.Point(656, 550)
        Me._Lidc_74.Name = "_Lidc_74"
        Me._Lidc_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_74.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_74.TabIndex = 324
        Me._Lidc_74.Text = "Device Code"
        Me._Lidc_74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_73
        '
        Me._Lid_73.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_73.Location = New System.Drawing.Point(606, 528)
        Me._Lid_73.Name = "_Lid_73"
        Me._Lid_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_73.Size = New System.Drawing.Size(50, 22)
        Me._Lid_73.TabIndex = 323
        Me._Lid_73.Text = "073"
        Me._Lid_73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_73
        '
        Me._Lidc_73.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_73.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_73.Location = New System.Drawing.Point(656, 528)
        Me._Lidc_73.Name = "_Lidc_73"
        Me._Lidc_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_73.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_73.TabIndex = 322
        Me._Lidc_73.Text = "Device Code"
        Me._Lidc_73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_72
        '
        Me._Lid_72.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_72.Location = New System.Drawing.Point(606, 506)
        Me._Lid_72.Name = "_Lid_72"
        Me._Lid_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_72.Size = New System.Drawing.Size(50, 22)
        Me._Lid_72.TabIndex = 321
        Me._Lid_72.Text = "072"
        Me._Lid_72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_72
        '
        Me._Lidc_72.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_72.Location = New System.Drawing.Point(656, 506)
        Me._Lidc_72.Name = "_Lidc_72"
        Me._Lidc_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_72.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_72.TabIndex = 320
        Me._Lidc_72.Text = "Device Code"
        Me._Lidc_72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_71
        '
        Me._Lid_71.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_71.Location = New System.Drawing.Point(606, 484)
        Me._Lid_71.Name = "_Lid_71"
        Me._Lid_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_71.Size = New System.Drawing.Size(50, 22)
        Me._Lid_71.TabIndex = 319
        Me._Lid_71.Text = "071"
        Me._Lid_71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_71
        '
        Me._Lidc_71.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_71.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_71.Location = New System.Drawing.Point(656, 484)
        Me._Lidc_71.Name = "_Lidc_71"
        Me._Lidc_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_71.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_71.TabIndex = 318
        Me._Lidc_71.Text = "Device Code"
        Me._Lidc_71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_70
        '
        Me._Lid_70.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_70.Location = New System.Drawing.Point(606, 463)
        Me._Lid_70.Name = "_Lid_70"
        Me._Lid_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_70.Size = New System.Drawing.Size(50, 22)
        Me._Lid_70.TabIndex = 317
        Me._Lid_70.Text = "070"
        Me._Lid_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_70
        '
        Me._Lidc_70.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_70.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_70.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_70.Location = New System.Drawing.Point(656, 463)
        Me._Lidc_70.Name = "_Lidc_70"
        Me._Lidc_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_70.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_70.TabIndex = 316
        Me._Lidc_70.Text = "Device Code"
        Me._Lidc_70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_69
        '
        Me._Lid_69.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_69.Location = New System.Drawing.Point(606, 440)
        Me._Lid_69.Name = "_Lid_69"
        Me._Lid_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_69.Size = New System.Drawing.Size(50, 22)
        Me._Lid_69.TabIndex = 315
        Me._Lid_69.Text = "069"
        Me._Lid_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_69
        '
        Me._Lidc_69.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_69.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_69.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_69.Location = New System.Drawing.Point(656, 440)
        Me._Lidc_69.Name = "_Lidc_69"
        Me._Lidc_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_69.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_69.TabIndex = 314
        Me._Lidc_69.Text = "Device Code"
        Me._Lidc_69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_68
        '
        Me._Lid_68.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_68.Location = New System.Drawing.Point(606, 418)
        Me._Lid_68.Name = "_Lid_68"
        Me._Lid_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_68.Size = New System.Drawing.Size(50, 22)
        Me._Lid_68.TabIndex = 313
        Me._Lid_68.Text = "068"
        Me._Lid_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_68
        '
        Me._Lidc_68.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_68.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_68.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_68.Location = New System.Drawing.Point(656, 418)
        Me._Lidc_68.Name = "_Lidc_68"
        Me._Lidc_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_68.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_68.TabIndex = 312
        Me._Lidc_68.Text = "Device Code"
        Me._Lidc_68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_67
        '
        Me._Lid_67.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_67.Location = New System.Drawing.Point(606, 396)
        Me._Lid_67.Name = "_Lid_67"
        Me._Lid_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_67.Size = New System.Drawing.Size(50, 22)
        Me._Lid_67.TabIndex = 311
        Me._Lid_67.Text = "067"
        Me._Lid_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_67
        '
        Me._Lidc_67.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_67.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_67.Location = New System.Drawing.Point(656, 396)
        Me._Lidc_67.Name = "_Lidc_67"
        Me._Lidc_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_67.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_67.TabIndex = 310
        Me._Lidc_67.Text = "Device Code"
        Me._Lidc_67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_66
        '
        Me._Lid_66.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_66.Location = New System.Drawing.Point(606, 374)
        Me._Lid_66.Name = "_Lid_66"
        Me._Lid_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_66.Size = New System.Drawing.Size(50, 22)
        Me._Lid_66.TabIndex = 309
        Me._Lid_66.Text = "066"
        Me._Lid_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_66
        '
        Me._Lidc_66.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_66.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_66.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_66.Location = New System.Drawing.Point(656, 374)
        Me._Lidc_66.Name = "_Lidc_66"
        Me._Lidc_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_66.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_66.TabIndex = 308
        Me._Lidc_66.Text = "Device Code"
        Me._Lidc_66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_65
        '
        Me._Lid_65.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_65.Location = New System.Drawing.Point(606, 352)
        Me._Lid_65.Name = "_Lid_65"
        Me._Lid_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_65.Size = New System.Drawing.Size(50, 22)
        Me._Lid_65.TabIndex = 307
        Me._Lid_65.Text = "065"
        Me._Lid_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_65
        '
        Me._Lidc_65.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_65.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_65.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_65.Location = New System.Drawing.Point(656, 352)
        Me._Lidc_65.Name = "_Lidc_65"
        Me._Lidc_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_65.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_65.TabIndex = 306
        Me._Lidc_65.Text = "Device Code"
        Me._Lidc_65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_64
        '
        Me._Lid_64.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_64.Location = New System.Drawing.Point(606, 331)
        Me._Lid_64.Name = "_Lid_64"
        Me._Lid_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_64.Size = New System.Drawing.Size(50, 22)
        Me._Lid_64.TabIndex = 305
        Me._Lid_64.Text = "064"
        Me._Lid_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_64
        '
        Me._Lidc_64.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_64.Location = New System.Drawing.Point(656, 331)
        Me._Lidc_64.Name = "_Lidc_64"
        Me._Lidc_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_64.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_64.TabIndex = 304
        Me._Lidc_64.Text = "Device Code"
        Me._Lidc_64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Blue
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label163.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Beige
        Me.Label163.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label163.Location = New System.Drawing.Point(656, 4)
        Me.Label163.Name = "Label163"
        Me.Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label163.Size = New System.Drawing.Size(240, 19)
        Me.Label163.TabIndex = 303
        Me.Label163.Text = "Content"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LIdL_2
        '
        Me._LIdL_2.BackColor = System.Drawing.Color.Blue
        Me._LIdL_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LIdL_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LIdL_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LIdL_2.ForeColor = System.Drawing.Color.Beige
        Me._LIdL_2.Location = New System.Drawing.Point(606, 4)
        Me._LIdL_2.Name = "_LIdL_2"
        Me._LIdL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LIdL_2.Size = New System.Drawing.Size(50, 19)
        Me._LIdL_2.TabIndex = 302
        Me._LIdL_2.Text = "ID"
        Me._LIdL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lid_63
        '
        Me._Lid_63.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_63.Location = New System.Drawing.Point(606, 308)
        Me._Lid_63.Name = "_Lid_63"
        Me._Lid_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_63.Size = New System.Drawing.Size(50, 22)
        Me._Lid_63.TabIndex = 301
        Me._Lid_63.Text = "063"
        Me._Lid_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_63
        '
        Me._Lidc_63.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_63.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_63.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_63.Location = New System.Drawing.Point(656, 308)
        Me._Lidc_63.Name = "_Lidc_63"
        Me._Lidc_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_63.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_63.TabIndex = 300
        Me._Lidc_63.Text = "Device Code"
        Me._Lidc_63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_62
        '
        Me._Lid_62.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_62.Location = New System.Drawing.Point(606, 286)
        Me._Lid_62.Name = "_Lid_62"
        Me._Lid_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_62.Size = New System.Drawing.Size(50, 22)
        Me._Lid_62.TabIndex = 299
        Me._Lid_62.Text = "062"
        Me._Lid_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_62
        '
        Me._Lidc_62.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_62.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_62.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_62.Location = New System.Drawing.Point(656, 286)
        Me._Lidc_62.Name = "_Lidc_62"
        Me._Lidc_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_62.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_62.TabIndex = 298
        Me._Lidc_62.Text = "Device Code"
        Me._Lidc_62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_61
        '
        Me._Lid_61.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_61.Location = New System.Drawing.Point(606, 264)
        Me._Lid_61.Name = "_Lid_61"
        Me._Lid_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_61.Size = New System.Drawing.Size(50, 22)
        Me._Lid_61.TabIndex = 297
        Me._Lid_61.Text = "061"
        Me._Lid_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_61
        '
        Me._Lidc_61.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_61.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_61.Location = New System.Drawing.Point(656, 264)
        Me._Lidc_61.Name = "_Lidc_61"
        Me._Lidc_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_61.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_61.TabIndex = 296
        Me._Lidc_61.Text = "Device Code"
        Me._Lidc_61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_60
        '
        Me._Lid_60.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_60.Location = New System.Drawing.Point(606, 242)
        Me._Lid_60.Name = "_Lid_60"
        Me._Lid_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_60.Size = New System.Drawing.Size(50, 22)
        Me._Lid_60.TabIndex = 295
        Me._Lid_60.Text = "060"
        Me._Lid_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_60
        '
        Me._Lidc_60.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_60.Location = New System.Drawing.Point(656, 242)
        Me._Lidc_60.Name = "_Lidc_60"
        Me._Lidc_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_60.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_60.TabIndex = 294
        Me._Lidc_60.Text = "Device Code"
        Me._Lidc_60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_59
        '
        Me._Lid_59.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_59.Location = New System.Drawing.Point(606, 220)
        Me._Lid_59.Name = "_Lid_59"
        Me._Lid_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_59.Size = New System.Drawing.Size(50, 22)
        Me._Lid_59.TabIndex = 293
        Me._Lid_59.Text = "059"
        Me._Lid_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_59
        '
        Me._Lidc_59.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_59.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_59.Location = New System.Drawing.Point(656, 220)
        Me._Lidc_59.Name = "_Lidc_59"
        Me._Lidc_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_59.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_59.TabIndex = 292
        Me._Lidc_59.Text = "Device Code"
        Me._Lidc_59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_58
        '
        Me._Lid_58.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_58.Location = New System.Drawing.Point(606, 199)
        Me._Lid_58.Name = "_Lid_58"
        Me._Lid_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_58.Size = New System.Drawing.Size(50, 22)
        Me._Lid_58.TabIndex = 291
        Me._Lid_58.Text = "058"
        Me._Lid_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_58
        '
        Me._Lidc_58.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_58.Location = New System.Drawing.Point(656, 199)
        Me._Lidc_58.Name = "_Lidc_58"
        Me._Lidc_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_58.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_58.TabIndex = 290
        Me._Lidc_58.Text = "Device Code"
        Me._Lidc_58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_57
        '
        Me._Lid_57.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_57.Location = New System.Drawing.Point(606, 176)
        Me._Lid_57.Name = "_Lid_57"
        Me._Lid_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_57.Size = New System.Drawing.Size(50, 22)
        Me._Lid_57.TabIndex = 289
        Me._Lid_57.Text = "057"
        Me._Lid_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_57
        '
        Me._Lidc_57.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_57.Location = New System.Drawing.Point(656, 176)
        Me._Lidc_57.Name = "_Lidc_57"
        Me._Lidc_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_57.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_57.TabIndex = 288
        Me._Lidc_57.Text = "Device Code"
        Me._Lidc_57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_56
        '
        Me._Lid_56.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_56.Location = New System.Drawing.Point(606, 154)
        Me._Lid_56.Name = "_Lid_56"
        Me._Lid_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_56.Size = New System.Drawing.Size(50, 22)
        Me._Lid_56.TabIndex = 287
        Me._Lid_56.Text = "056"
        Me._Lid_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_56
        '
        Me._Lidc_56.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_56.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_56.Location = New System.Drawing.Point(656, 154)
        Me._Lidc_56.Name = "_Lidc_56"
        Me._Lidc_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_56.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_56.TabIndex = 286
        Me._Lidc_56.Text = "Device Code"
        Me._Lidc_56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_55
        '
        Me._Lid_55.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_55.Location = New System.Drawing.Point(606, 132)
        Me._Lid_55.Name = "_Lid_55"
        Me._Lid_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_55.Size = New System.Drawing.Size(50, 22)
        Me._Lid_55.TabIndex = 285
        Me._Lid_55.Text = "055"
        Me._Lid_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_55
        '
        Me._Lidc_55.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_55.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_55.Location = New System.Drawing.Point(656, 132)
        Me._Lidc_55.Name = "_Lidc_55"
        Me._Lidc_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_55.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_55.TabIndex = 284
        Me._Lidc_55.Text = "Device Code"
        Me._Lidc_55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_54
        '
        Me._Lid_54.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_54.Location = New System.Drawing.Point(606, 110)
        Me._Lid_54.Name = "_Lid_54"
        Me._Lid_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_54.Size = New System.Drawing.Size(50, 22)
        Me._Lid_54.TabIndex = 283
        Me._Lid_54.Text = "054"
        Me._Lid_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_54
        '
        Me._Lidc_54.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_54.Location = New System.Drawing.Point(656, 110)
        Me._Lidc_54.Name = "_Lidc_54"
        Me._Lidc_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_54.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_54.TabIndex = 282
        Me._Lidc_54.Text = "Device Code"
        Me._Lidc_54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_53
        '
        Me._Lid_53.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_53.Location = New System.Drawing.Point(606, 88)
        Me._Lid_53.Name = "_Lid_53"
        Me._Lid_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_53.Size = New System.Drawing.Size(50, 22)
        Me._Lid_53.TabIndex = 281
        Me._Lid_53.Text = "053"
        Me._Lid_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_53
        '
        Me._Lidc_53.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_53.Location = New System.Drawing.Point(656, 88)
        Me._Lidc_53.Name = "_Lidc_53"
        Me._Lidc_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_53.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_53.TabIndex = 280
        Me._Lidc_53.Text = "Device Code"
        Me._Lidc_53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_52
        '
        Me._Lid_52.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_52.Location = New System.Drawing.Point(606, 67)
        Me._Lid_52.Name = "_Lid_52"
        Me._Lid_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_52.Size = New System.Drawing.Size(50, 22)
        Me._Lid_52.TabIndex = 279
        Me._Lid_52.Text = "052"
        Me._Lid_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_52
        '
        Me._Lidc_52.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_52.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_52.Location = New System.Drawing.Point(656, 67)
        Me._Lidc_52.Name = "_Lidc_52"
        Me._Lidc_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_52.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_52.TabIndex = 278
        Me._Lidc_52.Text = "Device Code"
        Me._Lidc_52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_51
        '
        Me._Lid_51.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_51.Location = New System.Drawing.Point(606, 44)
        Me._Lid_51.Name = "_Lid_51"
        Me._Lid_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_51.Size = New System.Drawing.Size(50, 22)
        Me._Lid_51.TabIndex = 277
        Me._Lid_51.Text = "051"
        Me._Lid_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_51
        '
        Me._Lidc_51.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_51.Location = New System.Drawing.Point(656, 44)
        Me._Lidc_51.Name = "_Lidc_51"
        Me._Lidc_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_51.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_51.TabIndex = 276
        Me._Lidc_51.Text = "Device Code"
        Me._Lidc_51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_50
        '
        Me._Lid_50.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_50.Location = New System.Drawing.Point(606, 22)
        Me._Lid_50.Name = "_Lid_50"
        Me._Lid_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_50.Size = New System.Drawing.Size(50, 22)
        Me._Lid_50.TabIndex = 275
        Me._Lid_50.Text = "050"
        Me._Lid_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_50
        '
        Me._Lidc_50.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_50.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_50.Location = New System.Drawing.Point(656, 22)
        Me._Lidc_50.Name = "_Lidc_50"
        Me._Lidc_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_50.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_50.TabIndex = 274
        Me._Lidc_50.Text = "Device Code"
        Me._Lidc_50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_49
        '
        Me._Lid_49.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_49.Location = New System.Drawing.Point(306, 550)
        Me._Lid_49.Name = "_Lid_49"
        Me._Lid_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_49.Size = New System.Drawing.Size(50, 22)
        Me._Lid_49.TabIndex = 273
        Me._Lid_49.Text = "049"
        Me._Lid_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_49
        '
        Me._Lidc_49.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_49.Location = New System.Drawing.Point(357, 550)
        Me._Lidc_49.Name = "_Lidc_49"
        Me._Lidc_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_49.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_49.TabIndex = 272
        Me._Lidc_49.Text = "Device Code"
        Me._Lidc_49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_48
        '
        Me._Lid_48.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_48.Location = New System.Drawing.Point(306, 528)
        Me._Lid_48.Name = "_Lid_48"
        Me._Lid_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_48.Size = New System.Drawing.Size(50, 22)
        Me._Lid_48.TabIndex = 271
        Me._Lid_48.Text = "048"
        Me._Lid_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_48
        '
        Me._Lidc_48.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_48.Location = New System.Drawing.Point(357, 528)
        Me._Lidc_48.Name = "_Lidc_48"
    End Sub

End Class
