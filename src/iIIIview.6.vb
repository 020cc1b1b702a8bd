Partial Public Class iIIIview

    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iIIIview))
        '
        '_TP_ID_4
        '
        Me._TP_ID_4.Name = "_TP_ID_4"
        Me._TP_ID_4.ReadOnly = True
        Me._TP_ID_4.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_4.TabIndex = 647
        Me._TP_ID_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_ID_6
        '
        Me._TP_ID_6.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_6.Location = New System.Drawing.Point(6, 210)
        Me._TP_ID_6.Multiline = True
        Me._TP_ID_6.Name = "_TP_ID_6"
        Me._TP_ID_6.ReadOnly = True
        Me._TP_ID_6.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_6.TabIndex = 644
        Me._TP_ID_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_ID10_1
        '
        Me._TP_ID10_1.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_1.Location = New System.Drawing.Point(225, 80)
        Me._TP_ID10_1.Multiline = True
        Me._TP_ID10_1.Name = "_TP_ID10_1"
        Me._TP_ID10_1.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_1.TabIndex = 657
        Me._TP_ID10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID_3
        '
        Me._TP_ID_3.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_3.Location = New System.Drawing.Point(6, 132)
        Me._TP_ID_3.Multiline = True
        Me._TP_ID_3.Name = "_TP_ID_3"
        Me._TP_ID_3.ReadOnly = True
        Me._TP_ID_3.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_3.TabIndex = 645
        Me._TP_ID_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_ID_5
        '
        Me._TP_ID_5.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_5.Location = New System.Drawing.Point(6, 184)
        Me._TP_ID_5.Multiline = True
        Me._TP_ID_5.Name = "_TP_ID_5"
        Me._TP_ID_5.ReadOnly = True
        Me._TP_ID_5.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_5.TabIndex = 648
        Me._TP_ID_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_ID_2
        '
        Me._TP_ID_2.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_2.Location = New System.Drawing.Point(6, 106)
        Me._TP_ID_2.Multiline = True
        Me._TP_ID_2.Name = "_TP_ID_2"
        Me._TP_ID_2.ReadOnly = True
        Me._TP_ID_2.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_2.TabIndex = 651
        Me._TP_ID_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_ID10_0
        '
        Me._TP_ID10_0.BackColor = System.Drawing.Color.Beige
        Me._TP_ID10_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID10_0.Location = New System.Drawing.Point(225, 54)
        Me._TP_ID10_0.Multiline = True
        Me._TP_ID10_0.Name = "_TP_ID10_0"
        Me._TP_ID10_0.Size = New System.Drawing.Size(106, 26)
        Me._TP_ID10_0.TabIndex = 656
        Me._TP_ID10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TP_ID_1
        '
        Me._TP_ID_1.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_1.Location = New System.Drawing.Point(6, 80)
        Me._TP_ID_1.Multiline = True
        Me._TP_ID_1.Name = "_TP_ID_1"
        Me._TP_ID_1.ReadOnly = True
        Me._TP_ID_1.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_1.TabIndex = 649
        Me._TP_ID_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TP_ID_0
        '
        Me._TP_ID_0.BackColor = System.Drawing.Color.Beige
        Me._TP_ID_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TP_ID_0.Location = New System.Drawing.Point(6, 54)
        Me._TP_ID_0.Multiline = True
        Me._TP_ID_0.Name = "_TP_ID_0"
        Me._TP_ID_0.ReadOnly = True
        Me._TP_ID_0.Size = New System.Drawing.Size(50, 26)
        Me._TP_ID_0.TabIndex = 650
        Me._TP_ID_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParaBox
        '
        Me.ParaBox.BackColor = System.Drawing.Color.Beige
        Me.ParaBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ParaBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ParaBox.FormattingEnabled = True
        Me.ParaBox.Location = New System.Drawing.Point(10, 35)
        Me.ParaBox.Name = "ParaBox"
        Me.ParaBox.Size = New System.Drawing.Size(124, 244)
        Me.ParaBox.TabIndex = 643
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me._CSvCmd_1)
        Me.GroupBox5.Controls.Add(Me._CSvCmd_15)
        Me.GroupBox5.Controls.Add(Me._CSvCmd_14)
        Me.GroupBox5.Controls.Add(Me._CSvCmd_4)
        Me.GroupBox5.Controls.Add(Me._CSvCmd_5)
        Me.GroupBox5.Controls.Add(Me._CSvCmd_13)
        Me.GroupBox5.Controls.Add(Me._CSvCmd_12)
        Me.GroupBox5.Controls.Add(Me._CSvCmd_11)
        Me.GroupBox5.Location = New System.Drawing.Point(985, 26)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(335, 168)
        Me.GroupBox5.TabIndex = 656
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Command Reserved"
        Me.GroupBox5.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FLoadButton)
        Me.GroupBox4.Controls.Add(Me.FsaveButton)
        Me.GroupBox4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(10, 110)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(156, 72)
        Me.GroupBox4.TabIndex = 646
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Data Download"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me._LDigitalOut_3)
        Me.GroupBox2.Controls.Add(Me._LDigitalIn_7)
        Me.GroupBox2.Controls.Add(Me._LDigitalOut_2)
        Me.GroupBox2.Controls.Add(Me._LDigitalOut_1)
        Me.GroupBox2.Controls.Add(Me._LDigitalIn_6)
        Me.GroupBox2.Controls.Add(Me._Label1_11)
        Me.GroupBox2.Controls.Add(Me._Label1_10)
        Me.GroupBox2.Controls.Add(Me._LDigitalIn_5)
        Me.GroupBox2.Controls.Add(Me._Label1_9)
        Me.GroupBox2.Controls.Add(Me._Label1_5)
        Me.GroupBox2.Controls.Add(Me._Label1_6)
        Me.GroupBox2.Controls.Add(Me._Label1_7)
        Me.GroupBox2.Location = New System.Drawing.Point(1144, 436)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 178)
        Me.GroupBox2.TabIndex = 655
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Signal Reserved"
        Me.GroupBox2.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me._LStatus_4)
        Me.GroupBox6.Controls.Add(Me._LStatus_5)
        Me.GroupBox6.Controls.Add(Me._LStatus_7)
        Me.GroupBox6.Controls.Add(Me._LStatus_13)
        Me.GroupBox6.Location = New System.Drawing.Point(1210, 256)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(110, 165)
        Me.GroupBox6.TabIndex = 657
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Status Reserved"
        Me.GroupBox6.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.HistoryClear)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 187)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(157, 53)
        Me.GroupBox3.TabIndex = 658
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Alarm History"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Beige
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 34)
        Me.Button1.TabIndex = 596
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'HistoryClear
        '
        Me.HistoryClear.BackColor = System.Drawing.Color.Beige
        Me.HistoryClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HistoryClear.Location = New System.Drawing.Point(80, 15)
        Me.HistoryClear.Name = "HistoryClear"
        Me.HistoryClear.Size = New System.Drawing.Size(70, 34)
        Me.HistoryClear.TabIndex = 595
        Me.HistoryClear.Text = "Clear"
        Me.HistoryClear.UseVisualStyleBackColor = False
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me._CSvCmd_3)
        Me.GroupBox23.Controls.Add(Me._CSvCmd_7)
        Me.GroupBox23.Controls.Add(Me._CSvCmd_8)
        Me.GroupBox23.Controls.Add(Me._CSvCmd_9)
        Me.GroupBox23.Controls.Add(Me._CSvCmd_10)
        Me.GroupBox23.Controls.Add(Me._CSvCmd_6)
        Me.GroupBox23.Controls.Add(Me._CSvCmd_2)
        Me.GroupBox23.Controls.Add(Me._CSvCmd_0)
        Me.GroupBox23.Location = New System.Drawing.Point(172, 1)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(140, 239)
        Me.GroupBox23.TabIndex = 659
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Drive Command"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(330, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(94, 18)
        Me.Label27.TabIndex = 660
        Me.Label27.Text = "[℃]"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iIIIview
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(919, 682)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Lang_Set)
        Me.Controls.Add(Me._LSel_P_17)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Frame14)
        Me.Controls.Add(Me._RCOM_2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Debug_View)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me._UART_G_0)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PortOpen)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.ComButtun1)
        Me.Controls.Add(Me.COMbox)
        Me.Controls.Add(Me.TabPage)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "iIIIview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EU9343 ver. 3.0.0"
        Me.TopMost = True
        Me.TabPage.ResumeLayout(False)
        Me.Pulse_Ctrl.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.ParamTab.ResumeLayout(False)
        Me.Basic.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.PIO.ResumeLayout(False)
        Me.ControlPara_P.ResumeLayout(False)
        Me.ControlPara_P.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Comm.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me._UART_G_3.ResumeLayout(False)
        Me._UART_G_1.ResumeLayout(False)
        Me._UART_G_2.ResumeLayout(False)
        Me.alarm.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Motor.ResumeLayout(False)
        Me.demo_step1.ResumeLayout(False)
        Me.demo_step1.PerformLayout()
        Me.Driver.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Orign.ResumeLayout(False)
        Me.Orign.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.debug.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.DemoControl.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.demo_step2.ResumeLayout(False)
        Me.demo_step2.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.homing_L2.ResumeLayout(False)
        Me.Communication.ResumeLayout(False)
        Me.Communication.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Designer.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Frame14.ResumeLayout(False)
        Me.Frame14.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Debug_View.ResumeLayout(False)
        Me.Debug_View.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
