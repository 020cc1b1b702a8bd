<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alaram_H
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Alaram_H))
        Me._LMain_Ah_73 = New System.Windows.Forms.Label
        Me._LMain_Ah_72 = New System.Windows.Forms.Label
        Me._LMain_Ah_71 = New System.Windows.Forms.Label
        Me._LMain_Ah_70 = New System.Windows.Forms.Label
        Me._LMain_Ah_63 = New System.Windows.Forms.Label
        Me._LMain_Ah_62 = New System.Windows.Forms.Label
        Me._LMain_Ah_61 = New System.Windows.Forms.Label
        Me._LMain_Ah_60 = New System.Windows.Forms.Label
        Me._LMain_Ah_53 = New System.Windows.Forms.Label
        Me._LMain_Ah_52 = New System.Windows.Forms.Label
        Me._LMain_Ah_51 = New System.Windows.Forms.Label
        Me._LMain_Ah_50 = New System.Windows.Forms.Label
        Me._LMain_Ah_43 = New System.Windows.Forms.Label
        Me._LMain_Ah_42 = New System.Windows.Forms.Label
        Me._LMain_Ah_41 = New System.Windows.Forms.Label
        Me._LMain_Ah_40 = New System.Windows.Forms.Label
        Me._LMain_Ah_33 = New System.Windows.Forms.Label
        Me._LMain_Ah_32 = New System.Windows.Forms.Label
        Me._LMain_Ah_31 = New System.Windows.Forms.Label
        Me._LMain_Ah_30 = New System.Windows.Forms.Label
        Me._LMain_Ah_23 = New System.Windows.Forms.Label
        Me._LMain_Ah_22 = New System.Windows.Forms.Label
        Me._LMain_Ah_21 = New System.Windows.Forms.Label
        Me._LMain_Ah_20 = New System.Windows.Forms.Label
        Me._LMain_Ah_13 = New System.Windows.Forms.Label
        Me._LMain_Ah_12 = New System.Windows.Forms.Label
        Me._LMain_Ah_11 = New System.Windows.Forms.Label
        Me._LMain_Ah_10 = New System.Windows.Forms.Label
        Me._LMain_Ah_03 = New System.Windows.Forms.Label
        Me._L2_A_31 = New System.Windows.Forms.Label
        Me._LMain_Ah_02 = New System.Windows.Forms.Label
        Me._L2_A_30 = New System.Windows.Forms.Label
        Me._LMain_Ah_01 = New System.Windows.Forms.Label
        Me._L2_A_27 = New System.Windows.Forms.Label
        Me._L2_A_29 = New System.Windows.Forms.Label
        Me._L2_A_26 = New System.Windows.Forms.Label
        Me._LMain_Ah_00 = New System.Windows.Forms.Label
        Me._L2_A_23 = New System.Windows.Forms.Label
        Me._L2_A_25 = New System.Windows.Forms.Label
        Me._L2_A_22 = New System.Windows.Forms.Label
        Me._L2_A_28 = New System.Windows.Forms.Label
        Me._L2_A_19 = New System.Windows.Forms.Label
        Me._L2_A_21 = New System.Windows.Forms.Label
        Me._L2_A_18 = New System.Windows.Forms.Label
        Me._L2_A_24 = New System.Windows.Forms.Label
        Me._L2_A_15 = New System.Windows.Forms.Label
        Me._L2_A_17 = New System.Windows.Forms.Label
        Me._L2_A_14 = New System.Windows.Forms.Label
        Me._L2_A_20 = New System.Windows.Forms.Label
        Me._L2_A_11 = New System.Windows.Forms.Label
        Me._L2_A_13 = New System.Windows.Forms.Label
        Me._L2_A_10 = New System.Windows.Forms.Label
        Me._L2_A_16 = New System.Windows.Forms.Label
        Me._L2_A_7 = New System.Windows.Forms.Label
        Me._L2_A_9 = New System.Windows.Forms.Label
        Me._L2_A_6 = New System.Windows.Forms.Label
        Me._L2_A_12 = New System.Windows.Forms.Label
        Me._L2_A_3 = New System.Windows.Forms.Label
        Me._L2_A_5 = New System.Windows.Forms.Label
        Me._L2_A_2 = New System.Windows.Forms.Label
        Me._L2_A_8 = New System.Windows.Forms.Label
        Me._L2_A_1 = New System.Windows.Forms.Label
        Me._L2_A_4 = New System.Windows.Forms.Label
        Me._L2_A_0 = New System.Windows.Forms.Label
        Me._LMain_A_7 = New System.Windows.Forms.Label
        Me._LMain_A_6 = New System.Windows.Forms.Label
        Me._LMain_A_5 = New System.Windows.Forms.Label
        Me._LMain_A_4 = New System.Windows.Forms.Label
        Me._LMain_A_3 = New System.Windows.Forms.Label
        Me._LMain_A_2 = New System.Windows.Forms.Label
        Me._LMain_A_1 = New System.Windows.Forms.Label
        Me._LMain_A_0 = New System.Windows.Forms.Label
        Me._L2Main_A_7 = New System.Windows.Forms.Label
        Me._L2Main_A_6 = New System.Windows.Forms.Label
        Me._L2Main_A_5 = New System.Windows.Forms.Label
        Me._L2Main_A_4 = New System.Windows.Forms.Label
        Me._L2Main_A_3 = New System.Windows.Forms.Label
        Me._L2Main_A_2 = New System.Windows.Forms.Label
        Me._L2Main_A_1 = New System.Windows.Forms.Label
        Me._L2Main_A_0 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        '_LMain_Ah_73
        '
        Me._LMain_Ah_73.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_73.Location = New System.Drawing.Point(714, 287)
        Me._LMain_Ah_73.Name = "_LMain_Ah_73"
        Me._LMain_Ah_73.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_73.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_73.TabIndex = 195
        Me._LMain_Ah_73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_72
        '
        Me._LMain_Ah_72.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_72.Location = New System.Drawing.Point(531, 287)
        Me._LMain_Ah_72.Name = "_LMain_Ah_72"
        Me._LMain_Ah_72.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_72.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_72.TabIndex = 216
        Me._LMain_Ah_72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_71
        '
        Me._LMain_Ah_71.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_71.Location = New System.Drawing.Point(348, 287)
        Me._LMain_Ah_71.Name = "_LMain_Ah_71"
        Me._LMain_Ah_71.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_71.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_71.TabIndex = 221
        Me._LMain_Ah_71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_70
        '
        Me._LMain_Ah_70.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_70.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_70.Location = New System.Drawing.Point(167, 287)
        Me._LMain_Ah_70.Name = "_LMain_Ah_70"
        Me._LMain_Ah_70.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_70.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_70.TabIndex = 217
        Me._LMain_Ah_70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_63
        '
        Me._LMain_Ah_63.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_63.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_63.Location = New System.Drawing.Point(714, 249)
        Me._LMain_Ah_63.Name = "_LMain_Ah_63"
        Me._LMain_Ah_63.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_63.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_63.TabIndex = 218
        Me._LMain_Ah_63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_62
        '
        Me._LMain_Ah_62.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_62.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_62.Location = New System.Drawing.Point(531, 249)
        Me._LMain_Ah_62.Name = "_LMain_Ah_62"
        Me._LMain_Ah_62.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_62.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_62.TabIndex = 202
        Me._LMain_Ah_62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_61
        '
        Me._LMain_Ah_61.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_61.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_61.Location = New System.Drawing.Point(348, 249)
        Me._LMain_Ah_61.Name = "_LMain_Ah_61"
        Me._LMain_Ah_61.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_61.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_61.TabIndex = 203
        Me._LMain_Ah_61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_60
        '
        Me._LMain_Ah_60.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_60.Location = New System.Drawing.Point(167, 249)
        Me._LMain_Ah_60.Name = "_LMain_Ah_60"
        Me._LMain_Ah_60.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_60.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_60.TabIndex = 199
        Me._LMain_Ah_60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_53
        '
        Me._LMain_Ah_53.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_53.Location = New System.Drawing.Point(714, 211)
        Me._LMain_Ah_53.Name = "_LMain_Ah_53"
        Me._LMain_Ah_53.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_53.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_53.TabIndex = 200
        Me._LMain_Ah_53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_52
        '
        Me._LMain_Ah_52.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_52.Location = New System.Drawing.Point(531, 211)
        Me._LMain_Ah_52.Name = "_LMain_Ah_52"
        Me._LMain_Ah_52.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_52.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_52.TabIndex = 201
        Me._LMain_Ah_52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_51
        '
        Me._LMain_Ah_51.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_51.Location = New System.Drawing.Point(348, 211)
        Me._LMain_Ah_51.Name = "_LMain_Ah_51"
        Me._LMain_Ah_51.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_51.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_51.TabIndex = 208
        Me._LMain_Ah_51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_50
        '
        Me._LMain_Ah_50.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_50.Location = New System.Drawing.Point(167, 211)
        Me._LMain_Ah_50.Name = "_LMain_Ah_50"
        Me._LMain_Ah_50.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_50.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_50.TabIndex = 209
        Me._LMain_Ah_50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_43
        '
        Me._LMain_Ah_43.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_43.Location = New System.Drawing.Point(714, 173)
        Me._LMain_Ah_43.Name = "_LMain_Ah_43"
        Me._LMain_Ah_43.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_43.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_43.TabIndex = 210
        Me._LMain_Ah_43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_42
        '
        Me._LMain_Ah_42.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_42.Location = New System.Drawing.Point(531, 173)
        Me._LMain_Ah_42.Name = "_LMain_Ah_42"
        Me._LMain_Ah_42.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_42.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_42.TabIndex = 205
        Me._LMain_Ah_42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_41
        '
        Me._LMain_Ah_41.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_41.Location = New System.Drawing.Point(348, 173)
        Me._LMain_Ah_41.Name = "_LMain_Ah_41"
        Me._LMain_Ah_41.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_41.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_41.TabIndex = 206
        Me._LMain_Ah_41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_40
        '
        Me._LMain_Ah_40.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_40.Location = New System.Drawing.Point(167, 173)
        Me._LMain_Ah_40.Name = "_LMain_Ah_40"
        Me._LMain_Ah_40.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_40.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_40.TabIndex = 207
        Me._LMain_Ah_40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_33
        '
        Me._LMain_Ah_33.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_33.Location = New System.Drawing.Point(714, 135)
        Me._LMain_Ah_33.Name = "_LMain_Ah_33"
        Me._LMain_Ah_33.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_33.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_33.TabIndex = 204
        Me._LMain_Ah_33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_32
        '
        Me._LMain_Ah_32.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_32.Location = New System.Drawing.Point(531, 135)
        Me._LMain_Ah_32.Name = "_LMain_Ah_32"
        Me._LMain_Ah_32.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_32.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_32.TabIndex = 219
        Me._LMain_Ah_32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_31
        '
        Me._LMain_Ah_31.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_31.Location = New System.Drawing.Point(348, 135)
        Me._LMain_Ah_31.Name = "_LMain_Ah_31"
        Me._LMain_Ah_31.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_31.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_31.TabIndex = 220
        Me._LMain_Ah_31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_30
        '
        Me._LMain_Ah_30.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_30.Location = New System.Drawing.Point(167, 135)
        Me._LMain_Ah_30.Name = "_LMain_Ah_30"
        Me._LMain_Ah_30.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_30.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_30.TabIndex = 212
        Me._LMain_Ah_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_23
        '
        Me._LMain_Ah_23.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_23.Location = New System.Drawing.Point(714, 97)
        Me._LMain_Ah_23.Name = "_LMain_Ah_23"
        Me._LMain_Ah_23.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_23.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_23.TabIndex = 211
        Me._LMain_Ah_23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_22
        '
        Me._LMain_Ah_22.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_22.Location = New System.Drawing.Point(531, 97)
        Me._LMain_Ah_22.Name = "_LMain_Ah_22"
        Me._LMain_Ah_22.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_22.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_22.TabIndex = 213
        Me._LMain_Ah_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_21
        '
        Me._LMain_Ah_21.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_21.Location = New System.Drawing.Point(348, 97)
        Me._LMain_Ah_21.Name = "_LMain_Ah_21"
        Me._LMain_Ah_21.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_21.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_21.TabIndex = 215
        Me._LMain_Ah_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_20
        '
        Me._LMain_Ah_20.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_20.Location = New System.Drawing.Point(167, 97)
        Me._LMain_Ah_20.Name = "_LMain_Ah_20"
        Me._LMain_Ah_20.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_20.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_20.TabIndex = 214
        Me._LMain_Ah_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_13
        '
        Me._LMain_Ah_13.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_13.Location = New System.Drawing.Point(714, 59)
        Me._LMain_Ah_13.Name = "_LMain_Ah_13"
        Me._LMain_Ah_13.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_13.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_13.TabIndex = 198
        Me._LMain_Ah_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_12
        '
        Me._LMain_Ah_12.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_12.Location = New System.Drawing.Point(531, 59)
        Me._LMain_Ah_12.Name = "_LMain_Ah_12"
        Me._LMain_Ah_12.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_12.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_12.TabIndex = 192
        Me._LMain_Ah_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_11
        '
        Me._LMain_Ah_11.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_11.Location = New System.Drawing.Point(348, 59)
        Me._LMain_Ah_11.Name = "_LMain_Ah_11"
        Me._LMain_Ah_11.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_11.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_11.TabIndex = 193
        Me._LMain_Ah_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_10
        '
        Me._LMain_Ah_10.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_10.Location = New System.Drawing.Point(167, 59)
        Me._LMain_Ah_10.Name = "_LMain_Ah_10"
        Me._LMain_Ah_10.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_10.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_10.TabIndex = 190
        Me._LMain_Ah_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LMain_Ah_03
        '
        Me._LMain_Ah_03.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_03.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_03.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_03.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_03.Location = New System.Drawing.Point(714, 21)
        Me._LMain_Ah_03.Name = "_LMain_Ah_03"
        Me._LMain_Ah_03.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_03.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_03.TabIndex = 191
        Me._LMain_Ah_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2_A_31
        '
        Me._L2_A_31.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_31.Location = New System.Drawing.Point(729, 273)
        Me._L2_A_31.Name = "_L2_A_31"
        Me._L2_A_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_31.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_31.TabIndex = 238
        Me._L2_A_31.Text = "31回前"
        Me._L2_A_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LMain_Ah_02
        '
        Me._LMain_Ah_02.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_02.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_02.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_02.Location = New System.Drawing.Point(531, 21)
        Me._LMain_Ah_02.Name = "_LMain_Ah_02"
        Me._LMain_Ah_02.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_02.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_02.TabIndex = 196
        Me._LMain_Ah_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2_A_30
        '
        Me._L2_A_30.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_30.Location = New System.Drawing.Point(546, 273)
        Me._L2_A_30.Name = "_L2_A_30"
        Me._L2_A_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_30.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_30.TabIndex = 237
        Me._L2_A_30.Text = "30回前"
        Me._L2_A_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LMain_Ah_01
        '
        Me._LMain_Ah_01.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_01.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_01.Location = New System.Drawing.Point(348, 21)
        Me._LMain_Ah_01.Name = "_LMain_Ah_01"
        Me._LMain_Ah_01.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_01.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_01.TabIndex = 197
        Me._LMain_Ah_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2_A_27
        '
        Me._L2_A_27.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_27.Location = New System.Drawing.Point(729, 234)
        Me._L2_A_27.Name = "_L2_A_27"
        Me._L2_A_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_27.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_27.TabIndex = 239
        Me._L2_A_27.Text = "27回前"
        Me._L2_A_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_29
        '
        Me._L2_A_29.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_29.Location = New System.Drawing.Point(363, 273)
        Me._L2_A_29.Name = "_L2_A_29"
        Me._L2_A_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_29.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_29.TabIndex = 241
        Me._L2_A_29.Text = "29回前"
        Me._L2_A_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_26
        '
        Me._L2_A_26.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_26.Location = New System.Drawing.Point(546, 234)
        Me._L2_A_26.Name = "_L2_A_26"
        Me._L2_A_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_26.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_26.TabIndex = 240
        Me._L2_A_26.Text = "26回前"
        Me._L2_A_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LMain_Ah_00
        '
        Me._LMain_Ah_00.BackColor = System.Drawing.Color.Beige
        Me._LMain_Ah_00.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_Ah_00.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_Ah_00.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_Ah_00.Location = New System.Drawing.Point(167, 21)
        Me._LMain_Ah_00.Name = "_LMain_Ah_00"
        Me._LMain_Ah_00.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me._LMain_Ah_00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_Ah_00.Size = New System.Drawing.Size(150, 23)
        Me._LMain_Ah_00.TabIndex = 194
        Me._LMain_Ah_00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2_A_23
        '
        Me._L2_A_23.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_23.Location = New System.Drawing.Point(729, 196)
        Me._L2_A_23.Name = "_L2_A_23"
        Me._L2_A_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_23.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_23.TabIndex = 236
        Me._L2_A_23.Text = "23回前"
        Me._L2_A_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_25
        '
        Me._L2_A_25.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_25.Location = New System.Drawing.Point(363, 234)
        Me._L2_A_25.Name = "_L2_A_25"
        Me._L2_A_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_25.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_25.TabIndex = 232
        Me._L2_A_25.Text = "25回前"
        Me._L2_A_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_22
        '
        Me._L2_A_22.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_22.Location = New System.Drawing.Point(546, 196)
        Me._L2_A_22.Name = "_L2_A_22"
        Me._L2_A_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_22.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_22.TabIndex = 227
        Me._L2_A_22.Text = "22回前"
        Me._L2_A_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_28
        '
        Me._L2_A_28.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_28.Location = New System.Drawing.Point(182, 273)
        Me._L2_A_28.Name = "_L2_A_28"
        Me._L2_A_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_28.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_28.TabIndex = 231
        Me._L2_A_28.Text = "28回前"
        Me._L2_A_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_19
        '
        Me._L2_A_19.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_19.Location = New System.Drawing.Point(729, 159)
        Me._L2_A_19.Name = "_L2_A_19"
        Me._L2_A_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_19.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_19.TabIndex = 233
        Me._L2_A_19.Text = "19回前"
        Me._L2_A_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_21
        '
        Me._L2_A_21.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_21.Location = New System.Drawing.Point(363, 196)
        Me._L2_A_21.Name = "_L2_A_21"
        Me._L2_A_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_21.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_21.TabIndex = 235
        Me._L2_A_21.Text = "21回前"
        Me._L2_A_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_18
        '
        Me._L2_A_18.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_18.Location = New System.Drawing.Point(546, 159)
        Me._L2_A_18.Name = "_L2_A_18"
        Me._L2_A_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_18.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_18.TabIndex = 234
        Me._L2_A_18.Text = "18回前"
        Me._L2_A_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_24
        '
        Me._L2_A_24.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_24.Location = New System.Drawing.Point(182, 234)
        Me._L2_A_24.Name = "_L2_A_24"
        Me._L2_A_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_24.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_24.TabIndex = 242
        Me._L2_A_24.Text = "24回前"
        Me._L2_A_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_15
        '
        Me._L2_A_15.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_15.Location = New System.Drawing.Point(729, 121)
        Me._L2_A_15.Name = "_L2_A_15"
        Me._L2_A_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_15.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_15.TabIndex = 250
        Me._L2_A_15.Text = "15回前"
        Me._L2_A_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_17
        '
        Me._L2_A_17.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_17.Location = New System.Drawing.Point(363, 159)
        Me._L2_A_17.Name = "_L2_A_17"
        Me._L2_A_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_17.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_17.TabIndex = 249
        Me._L2_A_17.Text = "17回前"
        Me._L2_A_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_14
        '
        Me._L2_A_14.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_14.Location = New System.Drawing.Point(546, 121)
        Me._L2_A_14.Name = "_L2_A_14"
        Me._L2_A_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_14.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_14.TabIndex = 251
        Me._L2_A_14.Text = "14回前"
        Me._L2_A_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_20
        '
        Me._L2_A_20.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_20.Location = New System.Drawing.Point(182, 196)
        Me._L2_A_20.Name = "_L2_A_20"
        Me._L2_A_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_20.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_20.TabIndex = 253
        Me._L2_A_20.Text = "20回前"
        Me._L2_A_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_11
        '
        Me._L2_A_11.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_11.Location = New System.Drawing.Point(729, 84)
        Me._L2_A_11.Name = "_L2_A_11"
        Me._L2_A_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_11.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_11.TabIndex = 252
        Me._L2_A_11.Text = "11回前"
        Me._L2_A_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_13
        '
        Me._L2_A_13.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_13.Location = New System.Drawing.Point(363, 121)
        Me._L2_A_13.Name = "_L2_A_13"
        Me._L2_A_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_13.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_13.TabIndex = 248
        Me._L2_A_13.Text = "13回前"
        Me._L2_A_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_10
        '
        Me._L2_A_10.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_10.Location = New System.Drawing.Point(546, 84)
        Me._L2_A_10.Name = "_L2_A_10"
        Me._L2_A_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_10.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_10.TabIndex = 244
        Me._L2_A_10.Text = "10回前"
        Me._L2_A_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_16
        '
        Me._L2_A_16.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_16.Location = New System.Drawing.Point(182, 159)
        Me._L2_A_16.Name = "_L2_A_16"
        Me._L2_A_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_16.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_16.TabIndex = 243
        Me._L2_A_16.Text = "16回前"
        Me._L2_A_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_7
        '
        Me._L2_A_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_7.Location = New System.Drawing.Point(729, 45)
        Me._L2_A_7.Name = "_L2_A_7"
        Me._L2_A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_7.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_7.TabIndex = 245
        Me._L2_A_7.Text = "7回前"
        Me._L2_A_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_9
        '
        Me._L2_A_9.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_9.Location = New System.Drawing.Point(363, 84)
        Me._L2_A_9.Name = "_L2_A_9"
        Me._L2_A_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_9.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_9.TabIndex = 247
        Me._L2_A_9.Text = "9回前"
        Me._L2_A_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_6
        '
        Me._L2_A_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_6.Location = New System.Drawing.Point(546, 45)
        Me._L2_A_6.Name = "_L2_A_6"
        Me._L2_A_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_6.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_6.TabIndex = 246
        Me._L2_A_6.Text = "6回前"
        Me._L2_A_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_12
        '
        Me._L2_A_12.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_12.Location = New System.Drawing.Point(182, 121)
        Me._L2_A_12.Name = "_L2_A_12"
        Me._L2_A_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_12.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_12.TabIndex = 230
        Me._L2_A_12.Text = "12回前"
        Me._L2_A_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_3
        '
        Me._L2_A_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_3.Location = New System.Drawing.Point(729, 7)
        Me._L2_A_3.Name = "_L2_A_3"
        Me._L2_A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_3.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_3.TabIndex = 224
        Me._L2_A_3.Text = "3回前"
        Me._L2_A_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_5
        '
        Me._L2_A_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_5.Location = New System.Drawing.Point(363, 45)
        Me._L2_A_5.Name = "_L2_A_5"
        Me._L2_A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_5.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_5.TabIndex = 225
        Me._L2_A_5.Text = "5回前"
        Me._L2_A_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_2
        '
        Me._L2_A_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_2.Location = New System.Drawing.Point(546, 7)
        Me._L2_A_2.Name = "_L2_A_2"
        Me._L2_A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_2.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_2.TabIndex = 222
        Me._L2_A_2.Text = "2回前"
        Me._L2_A_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_8
        '
        Me._L2_A_8.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_8.Location = New System.Drawing.Point(182, 84)
        Me._L2_A_8.Name = "_L2_A_8"
        Me._L2_A_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_8.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_8.TabIndex = 223
        Me._L2_A_8.Text = "8回前"
        Me._L2_A_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_1
        '
        Me._L2_A_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_1.Location = New System.Drawing.Point(363, 7)
        Me._L2_A_1.Name = "_L2_A_1"
        Me._L2_A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_1.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_1.TabIndex = 228
        Me._L2_A_1.Text = "1回前"
        Me._L2_A_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_4
        '
        Me._L2_A_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_4.Location = New System.Drawing.Point(182, 45)
        Me._L2_A_4.Name = "_L2_A_4"
        Me._L2_A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_4.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_4.TabIndex = 229
        Me._L2_A_4.Text = "4回前"
        Me._L2_A_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_L2_A_0
        '
        Me._L2_A_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2_A_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2_A_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2_A_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2_A_0.Location = New System.Drawing.Point(182, 7)
        Me._L2_A_0.Name = "_L2_A_0"
        Me._L2_A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2_A_0.Size = New System.Drawing.Size(120, 17)
        Me._L2_A_0.TabIndex = 226
        Me._L2_A_0.Text = "直近"
        Me._L2_A_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LMain_A_7
        '
        Me._LMain_A_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_7.Location = New System.Drawing.Point(20, 289)
        Me._LMain_A_7.Name = "_LMain_A_7"
        Me._LMain_A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_7.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_7.TabIndex = 178
        Me._LMain_A_7.Text = "109"
        Me._LMain_A_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_A_6
        '
        Me._LMain_A_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_6.Location = New System.Drawing.Point(20, 251)
        Me._LMain_A_6.Name = "_LMain_A_6"
        Me._LMain_A_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_6.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_6.TabIndex = 180
        Me._LMain_A_6.Text = "108"
        Me._LMain_A_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_A_5
        '
        Me._LMain_A_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_5.Location = New System.Drawing.Point(20, 213)
        Me._LMain_A_5.Name = "_LMain_A_5"
        Me._LMain_A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_5.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_5.TabIndex = 181
        Me._LMain_A_5.Text = "107"
        Me._LMain_A_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_A_4
        '
        Me._LMain_A_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_4.Location = New System.Drawing.Point(20, 175)
        Me._LMain_A_4.Name = "_LMain_A_4"
        Me._LMain_A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_4.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_4.TabIndex = 175
        Me._LMain_A_4.Text = "106"
        Me._LMain_A_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_A_3
        '
        Me._LMain_A_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_3.Location = New System.Drawing.Point(20, 137)
        Me._LMain_A_3.Name = "_LMain_A_3"
        Me._LMain_A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_3.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_3.TabIndex = 179
        Me._LMain_A_3.Text = "105"
        Me._LMain_A_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_A_2
        '
        Me._LMain_A_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_2.Location = New System.Drawing.Point(20, 99)
        Me._LMain_A_2.Name = "_LMain_A_2"
        Me._LMain_A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_2.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_2.TabIndex = 174
        Me._LMain_A_2.Text = "104"
        Me._LMain_A_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_A_1
        '
        Me._LMain_A_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_1.Location = New System.Drawing.Point(20, 61)
        Me._LMain_A_1.Name = "_LMain_A_1"
        Me._LMain_A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_1.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_1.TabIndex = 177
        Me._LMain_A_1.Text = "103"
        Me._LMain_A_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_LMain_A_0
        '
        Me._LMain_A_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_A_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_A_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_A_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_A_0.Location = New System.Drawing.Point(20, 23)
        Me._LMain_A_0.Name = "_LMain_A_0"
        Me._LMain_A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_A_0.Size = New System.Drawing.Size(32, 18)
        Me._LMain_A_0.TabIndex = 176
        Me._LMain_A_0.Text = "102"
        Me._LMain_A_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_L2Main_A_7
        '
        Me._L2Main_A_7.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_7.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_7.Location = New System.Drawing.Point(52, 289)
        Me._L2Main_A_7.Name = "_L2Main_A_7"
        Me._L2Main_A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_7.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_7.TabIndex = 187
        Me._L2Main_A_7.Text = "Alarm History-8"
        Me._L2Main_A_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_A_6
        '
        Me._L2Main_A_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_6.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_6.Location = New System.Drawing.Point(52, 251)
        Me._L2Main_A_6.Name = "_L2Main_A_6"
        Me._L2Main_A_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_6.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_6.TabIndex = 188
        Me._L2Main_A_6.Text = "Alarm History-7"
        Me._L2Main_A_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_A_5
        '
        Me._L2Main_A_5.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_5.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_5.Location = New System.Drawing.Point(52, 213)
        Me._L2Main_A_5.Name = "_L2Main_A_5"
        Me._L2Main_A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_5.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_5.TabIndex = 189
        Me._L2Main_A_5.Text = "Alarm History-6"
        Me._L2Main_A_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_A_4
        '
        Me._L2Main_A_4.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_4.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_4.Location = New System.Drawing.Point(52, 175)
        Me._L2Main_A_4.Name = "_L2Main_A_4"
        Me._L2Main_A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_4.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_4.TabIndex = 186
        Me._L2Main_A_4.Text = "Alarm History-5"
        Me._L2Main_A_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_A_3
        '
        Me._L2Main_A_3.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_3.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_3.Location = New System.Drawing.Point(52, 137)
        Me._L2Main_A_3.Name = "_L2Main_A_3"
        Me._L2Main_A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_3.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_3.TabIndex = 183
        Me._L2Main_A_3.Text = "Alarm History-4"
        Me._L2Main_A_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_A_2
        '
        Me._L2Main_A_2.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_2.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_2.Location = New System.Drawing.Point(52, 99)
        Me._L2Main_A_2.Name = "_L2Main_A_2"
        Me._L2Main_A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_2.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_2.TabIndex = 184
        Me._L2Main_A_2.Text = "Alarm History-3"
        Me._L2Main_A_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_A_1
        '
        Me._L2Main_A_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_1.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_1.Location = New System.Drawing.Point(52, 61)
        Me._L2Main_A_1.Name = "_L2Main_A_1"
        Me._L2Main_A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_1.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_1.TabIndex = 185
        Me._L2Main_A_1.Text = "Alarm History-2"
        Me._L2Main_A_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Main_A_0
        '
        Me._L2Main_A_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_A_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_A_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_A_0.ForeColor = System.Drawing.Color.Black
        Me._L2Main_A_0.Location = New System.Drawing.Point(52, 23)
        Me._L2Main_A_0.Name = "_L2Main_A_0"
        Me._L2Main_A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_A_0.Size = New System.Drawing.Size(109, 18)
        Me._L2Main_A_0.TabIndex = 182
        Me._L2Main_A_0.Text = "Alarm History-1"
        Me._L2Main_A_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Alaram_H
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(884, 332)
        Me.Controls.Add(Me._LMain_Ah_73)
        Me.Controls.Add(Me._LMain_Ah_72)
        Me.Controls.Add(Me._LMain_Ah_71)
        Me.Controls.Add(Me._LMain_Ah_70)
        Me.Controls.Add(Me._LMain_Ah_63)
        Me.Controls.Add(Me._LMain_Ah_62)
        Me.Controls.Add(Me._LMain_Ah_61)
        Me.Controls.Add(Me._LMain_Ah_60)
        Me.Controls.Add(Me._LMain_Ah_53)
        Me.Controls.Add(Me._LMain_Ah_52)
        Me.Controls.Add(Me._LMain_Ah_51)
        Me.Controls.Add(Me._LMain_Ah_50)
        Me.Controls.Add(Me._LMain_Ah_43)
        Me.Controls.Add(Me._LMain_Ah_42)
        Me.Controls.Add(Me._LMain_Ah_41)
        Me.Controls.Add(Me._LMain_Ah_40)
        Me.Controls.Add(Me._LMain_Ah_33)
        Me.Controls.Add(Me._LMain_Ah_32)
        Me.Controls.Add(Me._LMain_Ah_31)
        Me.Controls.Add(Me._LMain_Ah_30)
        Me.Controls.Add(Me._LMain_Ah_23)
        Me.Controls.Add(Me._LMain_Ah_22)
        Me.Controls.Add(Me._LMain_Ah_21)
        Me.Controls.Add(Me._LMain_Ah_20)
        Me.Controls.Add(Me._LMain_Ah_13)
        Me.Controls.Add(Me._LMain_Ah_12)
        Me.Controls.Add(Me._LMain_Ah_11)
        Me.Controls.Add(Me._LMain_Ah_10)
        Me.Controls.Add(Me._LMain_Ah_03)
        Me.Controls.Add(Me._L2_A_31)
        Me.Controls.Add(Me._LMain_Ah_02)
        Me.Controls.Add(Me._L2_A_30)
        Me.Controls.Add(Me._LMain_Ah_01)
        Me.Controls.Add(Me._L2_A_27)
        Me.Controls.Add(Me._L2_A_29)
        Me.Controls.Add(Me._L2_A_26)
        Me.Controls.Add(Me._LMain_Ah_00)
        Me.Controls.Add(Me._L2_A_23)
        Me.Controls.Add(Me._L2_A_25)
        Me.Controls.Add(Me._L2_A_22)
        Me.Controls.Add(Me._L2_A_28)
        Me.Controls.Add(Me._L2_A_19)
        Me.Controls.Add(Me._L2_A_21)
        Me.Controls.Add(Me._L2_A_18)
        Me.Controls.Add(Me._L2_A_24)
        Me.Controls.Add(Me._L2_A_15)
        Me.Controls.Add(Me._L2_A_17)
        Me.Controls.Add(Me._L2_A_14)
        Me.Controls.Add(Me._L2_A_20)
        Me.Controls.Add(Me._L2_A_11)
        Me.Controls.Add(Me._L2_A_13)
        Me.Controls.Add(Me._L2_A_10)
        Me.Controls.Add(Me._L2_A_16)
        Me.Controls.Add(Me._L2_A_7)
        Me.Controls.Add(Me._L2_A_9)
        Me.Controls.Add(Me._L2_A_6)
        Me.Controls.Add(Me._L2_A_12)
        Me.Controls.Add(Me._L2_A_3)
        Me.Controls.Add(Me._L2_A_5)
        Me.Controls.Add(Me._L2_A_2)
        Me.Controls.Add(Me._L2_A_8)
        Me.Controls.Add(Me._L2_A_1)
        Me.Controls.Add(Me._L2_A_4)
        Me.Controls.Add(Me._L2_A_0)
        Me.Controls.Add(Me._LMain_A_7)
        Me.Controls.Add(Me._LMain_A_6)
        Me.Controls.Add(Me._LMain_A_5)
        Me.Controls.Add(Me._LMain_A_4)
        Me.Controls.Add(Me._LMain_A_3)
        Me.Controls.Add(Me._LMain_A_2)
        Me.Controls.Add(Me._LMain_A_1)
        Me.Controls.Add(Me._LMain_A_0)
        Me.Controls.Add(Me._L2Main_A_7)
        Me.Controls.Add(Me._L2Main_A_6)
        Me.Controls.Add(Me._L2Main_A_5)
        Me.Controls.Add(Me._L2Main_A_4)
        Me.Controls.Add(Me._L2Main_A_3)
        Me.Controls.Add(Me._L2Main_A_2)
        Me.Controls.Add(Me._L2Main_A_1)
        Me.Controls.Add(Me._L2Main_A_0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Alaram_H"
        Me.Text = "Alarm History"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _LMain_Ah_73 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_72 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_71 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_70 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_63 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_62 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_61 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_60 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_53 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_52 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_51 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_50 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_43 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_42 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_41 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_40 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_33 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_32 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_31 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_30 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_23 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_22 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_21 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_20 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_13 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_12 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_11 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_10 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_03 As System.Windows.Forms.Label
    Public WithEvents _L2_A_31 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_02 As System.Windows.Forms.Label
    Public WithEvents _L2_A_30 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_01 As System.Windows.Forms.Label
    Public WithEvents _L2_A_27 As System.Windows.Forms.Label
    Public WithEvents _L2_A_29 As System.Windows.Forms.Label
    Public WithEvents _L2_A_26 As System.Windows.Forms.Label
    Public WithEvents _LMain_Ah_00 As System.Windows.Forms.Label
    Public WithEvents _L2_A_23 As System.Windows.Forms.Label
    Public WithEvents _L2_A_25 As System.Windows.Forms.Label
    Public WithEvents _L2_A_22 As System.Windows.Forms.Label
    Public WithEvents _L2_A_28 As System.Windows.Forms.Label
    Public WithEvents _L2_A_19 As System.Windows.Forms.Label
    Public WithEvents _L2_A_21 As System.Windows.Forms.Label
    Public WithEvents _L2_A_18 As System.Windows.Forms.Label
    Public WithEvents _L2_A_24 As System.Windows.Forms.Label
    Public WithEvents _L2_A_15 As System.Windows.Forms.Label
    Public WithEvents _L2_A_17 As System.Windows.Forms.Label
    Public WithEvents _L2_A_14 As System.Windows.Forms.Label
    Public WithEvents _L2_A_20 As System.Windows.Forms.Label
    Public WithEvents _L2_A_11 As System.Windows.Forms.Label
    Public WithEvents _L2_A_13 As System.Windows.Forms.Label
    Public WithEvents _L2_A_10 As System.Windows.Forms.Label
    Public WithEvents _L2_A_16 As System.Windows.Forms.Label
    Public WithEvents _L2_A_7 As System.Windows.Forms.Label
    Public WithEvents _L2_A_9 As System.Windows.Forms.Label
    Public WithEvents _L2_A_6 As System.Windows.Forms.Label
    Public WithEvents _L2_A_12 As System.Windows.Forms.Label
    Public WithEvents _L2_A_3 As System.Windows.Forms.Label
    Public WithEvents _L2_A_5 As System.Windows.Forms.Label
    Public WithEvents _L2_A_2 As System.Windows.Forms.Label
    Public WithEvents _L2_A_8 As System.Windows.Forms.Label
    Public WithEvents _L2_A_1 As System.Windows.Forms.Label
    Public WithEvents _L2_A_4 As System.Windows.Forms.Label
    Public WithEvents _L2_A_0 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_7 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_6 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_5 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_4 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_3 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_2 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_1 As System.Windows.Forms.Label
    Public WithEvents _LMain_A_0 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_7 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_6 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_5 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_4 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_3 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_2 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_1 As System.Windows.Forms.Label
    Public WithEvents _L2Main_A_0 As System.Windows.Forms.Label
End Class
