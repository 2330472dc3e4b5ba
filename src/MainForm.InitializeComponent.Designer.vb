Partial Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me._OutButton_5 = New System.Windows.Forms.CheckBox
		Me._OutButton_4 = New System.Windows.Forms.CheckBox
		Me.TristateButton = New System.Windows.Forms.CheckBox
		Me._OutButton_3 = New System.Windows.Forms.CheckBox
		Me._OutButton_2 = New System.Windows.Forms.CheckBox
		Me._OutButton_1 = New System.Windows.Forms.CheckBox
		Me._OutButton_0 = New System.Windows.Forms.CheckBox
		Me.ReadTime = New System.Windows.Forms.Timer(components)
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.LowLevel = New System.Windows.Forms.PictureBox
		Me.HighLevel = New System.Windows.Forms.PictureBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me._LevelImage_47 = New System.Windows.Forms.PictureBox
		Me._LevelImage_46 = New System.Windows.Forms.PictureBox
		Me._LevelImage_45 = New System.Windows.Forms.PictureBox
		Me._LevelImage_44 = New System.Windows.Forms.PictureBox
		Me._LevelImage_43 = New System.Windows.Forms.PictureBox
		Me._LevelImage_42 = New System.Windows.Forms.PictureBox
		Me._LevelImage_41 = New System.Windows.Forms.PictureBox
		Me._LevelImage_40 = New System.Windows.Forms.PictureBox
		Me._LevelImage_39 = New System.Windows.Forms.PictureBox
		Me._LevelImage_38 = New System.Windows.Forms.PictureBox
		Me._LevelImage_37 = New System.Windows.Forms.PictureBox
		Me._LevelImage_36 = New System.Windows.Forms.PictureBox
		Me._LevelImage_35 = New System.Windows.Forms.PictureBox
		Me._LevelImage_34 = New System.Windows.Forms.PictureBox
		Me._LevelImage_33 = New System.Windows.Forms.PictureBox
		Me._LevelImage_32 = New System.Windows.Forms.PictureBox
		Me._BitLabelA_15 = New System.Windows.Forms.Label
		Me._BitLabelA_14 = New System.Windows.Forms.Label
		Me._BitLabelA_13 = New System.Windows.Forms.Label
		Me._BitLabelA_12 = New System.Windows.Forms.Label
		Me._BitLabelA_11 = New System.Windows.Forms.Label
		Me._BitLabelA_10 = New System.Windows.Forms.Label
		Me._BitLabelA_9 = New System.Windows.Forms.Label
		Me._BitLabelA_8 = New System.Windows.Forms.Label
		Me._BitLabelB_15 = New System.Windows.Forms.Label
		Me._BitLabelB_14 = New System.Windows.Forms.Label
		Me._BitLabelB_13 = New System.Windows.Forms.Label
		Me._BitLabelB_12 = New System.Windows.Forms.Label
		Me._BitLabelB_11 = New System.Windows.Forms.Label
		Me._BitLabelB_10 = New System.Windows.Forms.Label
		Me._BitLabelB_9 = New System.Windows.Forms.Label
		Me._BitLabelB_8 = New System.Windows.Forms.Label
		Me._BitLabelD_7 = New System.Windows.Forms.Label
		Me._BitLabelD_6 = New System.Windows.Forms.Label
		Me._BitLabelD_5 = New System.Windows.Forms.Label
		Me._BitLabelD_4 = New System.Windows.Forms.Label
		Me._BitLabelD_3 = New System.Windows.Forms.Label
		Me._BitLabelD_2 = New System.Windows.Forms.Label
		Me._BitLabelD_1 = New System.Windows.Forms.Label
		Me._BitLabelD_0 = New System.Windows.Forms.Label
		Me._BitLabelC_7 = New System.Windows.Forms.Label
		Me._BitLabelC_6 = New System.Windows.Forms.Label
		Me._BitLabelC_5 = New System.Windows.Forms.Label
		Me._BitLabelC_4 = New System.Windows.Forms.Label
		Me._BitLabelC_3 = New System.Windows.Forms.Label
		Me._BitLabelC_2 = New System.Windows.Forms.Label
		Me._BitLabelC_1 = New System.Windows.Forms.Label
		Me._BitLabelC_0 = New System.Windows.Forms.Label
		Me._BitLabelB_7 = New System.Windows.Forms.Label
		Me._BitLabelB_6 = New System.Windows.Forms.Label
		Me._BitLabelB_5 = New System.Windows.Forms.Label
		Me._BitLabelB_4 = New System.Windows.Forms.Label
		Me._BitLabelB_3 = New System.Windows.Forms.Label
		Me._BitLabelB_2 = New System.Windows.Forms.Label
		Me._BitLabelB_1 = New System.Windows.Forms.Label
		Me._BitLabelB_0 = New System.Windows.Forms.Label
		Me._BitLabelA_7 = New System.Windows.Forms.Label
		Me._BitLabelA_6 = New System.Windows.Forms.Label
		Me._BitLabelA_5 = New System.Windows.Forms.Label
		Me._BitLabelA_4 = New System.Windows.Forms.Label
		Me._BitLabelA_3 = New System.Windows.Forms.Label
		Me._BitLabelA_2 = New System.Windows.Forms.Label
		Me._BitLabelA_1 = New System.Windows.Forms.Label
		Me._BitLabelA_0 = New System.Windows.Forms.Label
		Me._LevelImage_31 = New System.Windows.Forms.PictureBox
		Me._LevelImage_30 = New System.Windows.Forms.PictureBox
		Me._LevelImage_29 = New System.Windows.Forms.PictureBox
		Me._LevelImage_28 = New System.Windows.Forms.PictureBox
		Me._LevelImage_27 = New System.Windows.Forms.PictureBox
		Me._LevelImage_26 = New System.Windows.Forms.PictureBox
		Me._LevelImage_25 = New System.Windows.Forms.PictureBox
		Me._LevelImage_24 = New System.Windows.Forms.PictureBox
		Me._LevelImage_23 = New System.Windows.Forms.PictureBox
		Me._LevelImage_22 = New System.Windows.Forms.PictureBox
		Me._LevelImage_21 = New System.Windows.Forms.PictureBox
		Me._LevelImage_20 = New System.Windows.Forms.PictureBox
		Me._LevelImage_19 = New System.Windows.Forms.PictureBox
		Me._LevelImage_18 = New System.Windows.Forms.PictureBox
		Me._LevelImage_17 = New System.Windows.Forms.PictureBox
		Me._LevelImage_16 = New System.Windows.Forms.PictureBox
		Me._LevelImage_15 = New System.Windows.Forms.PictureBox
		Me._LevelImage_14 = New System.Windows.Forms.PictureBox
		Me._LevelImage_13 = New System.Windows.Forms.PictureBox
		Me._LevelImage_12 = New System.Windows.Forms.PictureBox
		Me._LevelImage_11 = New System.Windows.Forms.PictureBox
		Me._LevelImage_10 = New System.Windows.Forms.PictureBox
		Me._LevelImage_9 = New System.Windows.Forms.PictureBox
		Me._LevelImage_8 = New System.Windows.Forms.PictureBox
		Me._LevelImage_7 = New System.Windows.Forms.PictureBox
		Me._LevelImage_6 = New System.Windows.Forms.PictureBox
		Me._LevelImage_5 = New System.Windows.Forms.PictureBox
		Me._LevelImage_4 = New System.Windows.Forms.PictureBox
		Me._LevelImage_3 = New System.Windows.Forms.PictureBox
		Me._LevelImage_2 = New System.Windows.Forms.PictureBox
		Me._LevelImage_1 = New System.Windows.Forms.PictureBox
		Me._LevelImage_0 = New System.Windows.Forms.PictureBox
		Me.Label16 = New System.Windows.Forms.Label
		BitLabelA = New System.Windows.Forms.Label() {_BitLabelA_0, _BitLabelA_1, _BitLabelA_2, _BitLabelA_3, _BitLabelA_4, _BitLabelA_5, _BitLabelA_6, _BitLabelA_7, _BitLabelA_8, _BitLabelA_9, _BitLabelA_10, _BitLabelA_11, _BitLabelA_12, _BitLabelA_13, _BitLabelA_14, _BitLabelA_15}
		BitLabelB = New System.Windows.Forms.Label() {_BitLabelB_0, _BitLabelB_1, _BitLabelB_2, _BitLabelB_3, _BitLabelB_4, _BitLabelB_5, _BitLabelB_6, _BitLabelB_7, _BitLabelB_8, _BitLabelB_9, _BitLabelB_10, _BitLabelB_11, _BitLabelB_12, _BitLabelB_13, _BitLabelB_14, _BitLabelB_15}
		BitLabelC = New System.Windows.Forms.Label() {_BitLabelC_0, _BitLabelC_1, _BitLabelC_2, _BitLabelC_3, _BitLabelC_4, _BitLabelC_5, _BitLabelC_6, _BitLabelC_7}
		BitLabelD = New System.Windows.Forms.Label() {_BitLabelD_0, _BitLabelD_1, _BitLabelD_2, _BitLabelD_3, _BitLabelD_4, _BitLabelD_5, _BitLabelD_6, _BitLabelD_7}
		LevelImage = New System.Windows.Forms.PictureBox() {_LevelImage_0, _LevelImage_1, _LevelImage_2, _LevelImage_3, _LevelImage_4, _LevelImage_5, _LevelImage_6, _LevelImage_7, _LevelImage_8, _LevelImage_9, _LevelImage_10, _LevelImage_11, _LevelImage_12, _LevelImage_13, _LevelImage_14, _LevelImage_15, _LevelImage_16, _LevelImage_17, _LevelImage_18, _LevelImage_19, _LevelImage_20, _LevelImage_21, _LevelImage_22, _LevelImage_23, _LevelImage_24, _LevelImage_25, _LevelImage_26, _LevelImage_27, _LevelImage_28, _LevelImage_29, _LevelImage_30, _LevelImage_31, _LevelImage_32, _LevelImage_33, _LevelImage_34, _LevelImage_35, _LevelImage_36, _LevelImage_37, _LevelImage_38, _LevelImage_39, _LevelImage_40, _LevelImage_41, _LevelImage_42, _LevelImage_43, _LevelImage_44, _LevelImage_45, _LevelImage_46, _LevelImage_47}
		OutButton = New System.Windows.Forms.CheckBox() {_OutButton_0, _OutButton_1, _OutButton_2, _OutButton_3, _OutButton_4, _OutButton_5}
		Me.SuspendLayout()
		'
		'MainForm
		'
		Me.ToolTip1.Active = True
		Me.Text = "USB-DIO-32 Sample"
		Me.ClientSize = New System.Drawing.Size(657, 537)
		Me.Location = New System.Drawing.Point(232, 321)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "MainForm"
		'
		'Command2
		'
		Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command2.Text = "USB"
		Me.Command2.Enabled = False
		Me.Command2.Size = New System.Drawing.Size(81, 41)
		Me.Command2.Location = New System.Drawing.Point(16, 264)
		Me.Command2.TabIndex = 56
		Me.Command2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.CausesValidation = True
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.TabStop = True
		Me.Command2.Name = "Command2"
		'
		'Command1
		'
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command1.BackColor = System.Drawing.Color.Black
		Me.Command1.Text = "LED"
		Me.Command1.Enabled = False
		Me.Command1.Size = New System.Drawing.Size(49, 25)
		Me.Command1.Location = New System.Drawing.Point(16, 208)
		Me.Command1.TabIndex = 55
		Me.Command1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.CausesValidation = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		'
		'_OutButton_5
		'
		Me._OutButton_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._OutButton_5.Text = "Output Port C Group 1"
		Me._OutButton_5.Size = New System.Drawing.Size(193, 25)
		Me._OutButton_5.Location = New System.Drawing.Point(24, 72)
		Me._OutButton_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._OutButton_5.TabIndex = 38
		Me._OutButton_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutButton_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OutButton_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._OutButton_5.BackColor = System.Drawing.SystemColors.Control
		Me._OutButton_5.CausesValidation = True
		Me._OutButton_5.Enabled = True
		Me._OutButton_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OutButton_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutButton_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutButton_5.TabStop = True
		Me._OutButton_5.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._OutButton_5.Visible = True
		Me._OutButton_5.Name = "_OutButton_5"
		'
		'_OutButton_4
		'
		Me._OutButton_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._OutButton_4.Text = "Output Port B Group 1"
		Me._OutButton_4.Size = New System.Drawing.Size(193, 25)
		Me._OutButton_4.Location = New System.Drawing.Point(224, 72)
		Me._OutButton_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._OutButton_4.TabIndex = 37
		Me._OutButton_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutButton_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OutButton_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._OutButton_4.BackColor = System.Drawing.SystemColors.Control
		Me._OutButton_4.CausesValidation = True
		Me._OutButton_4.Enabled = True
		Me._OutButton_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OutButton_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutButton_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutButton_4.TabStop = True
		Me._OutButton_4.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._OutButton_4.Visible = True
		Me._OutButton_4.Name = "_OutButton_4"
		'
		'TristateButton
		'
		Me.TristateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.TristateButton.Text = "Tristate All"
		Me.TristateButton.Size = New System.Drawing.Size(185, 25)
		Me.TristateButton.Location = New System.Drawing.Point(240, 264)
		Me.TristateButton.Appearance = System.Windows.Forms.Appearance.Button
		Me.TristateButton.TabIndex = 4
		Me.TristateButton.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TristateButton.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TristateButton.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.TristateButton.BackColor = System.Drawing.SystemColors.Control
		Me.TristateButton.CausesValidation = True
		Me.TristateButton.Enabled = True
		Me.TristateButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TristateButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.TristateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TristateButton.TabStop = True
		Me.TristateButton.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me.TristateButton.Visible = True
		Me.TristateButton.Name = "TristateButton"
		'
		'_OutButton_3
		'
		Me._OutButton_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._OutButton_3.Text = "Output Port A Group 1"
		Me._OutButton_3.Size = New System.Drawing.Size(193, 25)
		Me._OutButton_3.Location = New System.Drawing.Point(424, 72)
		Me._OutButton_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._OutButton_3.TabIndex = 3
		Me._OutButton_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutButton_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OutButton_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._OutButton_3.BackColor = System.Drawing.SystemColors.Control
		Me._OutButton_3.CausesValidation = True
		Me._OutButton_3.Enabled = True
		Me._OutButton_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OutButton_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutButton_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutButton_3.TabStop = True
		Me._OutButton_3.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._OutButton_3.Visible = True
		Me._OutButton_3.Name = "_OutButton_3"
		'
		'_OutButton_2
		'
		Me._OutButton_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._OutButton_2.Text = "Output Port C Group 0"
		Me._OutButton_2.Size = New System.Drawing.Size(193, 25)
		Me._OutButton_2.Location = New System.Drawing.Point(456, 456)
		Me._OutButton_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._OutButton_2.TabIndex = 2
		Me._OutButton_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutButton_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OutButton_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._OutButton_2.BackColor = System.Drawing.SystemColors.Control
		Me._OutButton_2.CausesValidation = True
		Me._OutButton_2.Enabled = True
		Me._OutButton_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OutButton_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutButton_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutButton_2.TabStop = True
		Me._OutButton_2.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._OutButton_2.Visible = True
		Me._OutButton_2.Name = "_OutButton_2"
		'
		'_OutButton_1
		'
		Me._OutButton_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._OutButton_1.Text = "Output Port B Group 0"
		Me._OutButton_1.Size = New System.Drawing.Size(193, 25)
		Me._OutButton_1.Location = New System.Drawing.Point(256, 456)
		Me._OutButton_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._OutButton_1.TabIndex = 1
		Me._OutButton_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutButton_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OutButton_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._OutButton_1.BackColor = System.Drawing.SystemColors.Control
		Me._OutButton_1.CausesValidation = True
		Me._OutButton_1.Enabled = True
		Me._OutButton_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OutButton_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutButton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutButton_1.TabStop = True
		Me._OutButton_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._OutButton_1.Visible = True
		Me._OutButton_1.Name = "_OutButton_1"
		'
		'_OutButton_0
		'
		Me._OutButton_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._OutButton_0.Text = "Output Port A Group 0"
		Me._OutButton_0.Size = New System.Drawing.Size(193, 25)
		Me._OutButton_0.Location = New System.Drawing.Point(56, 456)
		Me._OutButton_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._OutButton_0.TabIndex = 0
		Me._OutButton_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OutButton_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OutButton_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._OutButton_0.BackColor = System.Drawing.SystemColors.Control
		Me._OutButton_0.CausesValidation = True
		Me._OutButton_0.Enabled = True
		Me._OutButton_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OutButton_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._OutButton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OutButton_0.TabStop = True
		Me._OutButton_0.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._OutButton_0.Visible = True
		Me._OutButton_0.Name = "_OutButton_0"
		'
		'ReadTime
		'
		Me.ReadTime.Enabled = False
		Me.ReadTime.Interval = 1
		'
		'Label19
		'
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label19.Text = "+5V"
		Me.Label19.Size = New System.Drawing.Size(25, 17)
		Me.Label19.Location = New System.Drawing.Point(24, 480)
		Me.Label19.TabIndex = 66
		Me.Label19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Enabled = True
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.UseMnemonic = True
		Me.Label19.Visible = True
		Me.Label19.AutoSize = False
		Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label19.Name = "Label19"
		'
		'Label18
		'
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label18.Text = "+5V"
		Me.Label18.Size = New System.Drawing.Size(25, 17)
		Me.Label18.Location = New System.Drawing.Point(624, 64)
		Me.Label18.TabIndex = 65
		Me.Label18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Enabled = True
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.UseMnemonic = True
		Me.Label18.Visible = True
		Me.Label18.AutoSize = False
		Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label18.Name = "Label18"
		'
		'Label14
		'
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label14.Text = "Pin 49"
		Me.Label14.Size = New System.Drawing.Size(41, 17)
		Me.Label14.Location = New System.Drawing.Point(16, 464)
		Me.Label14.TabIndex = 63
		Me.Label14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Enabled = True
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.UseMnemonic = True
		Me.Label14.Visible = True
		Me.Label14.AutoSize = False
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label14.Name = "Label14"
		'
		'LowLevel
		'
		Me.LowLevel.Enabled = False
		Me.LowLevel.Size = New System.Drawing.Size(24, 24)
		Me.LowLevel.Location = New System.Drawing.Point(0, 0)
		Me.LowLevel.Image = CType(resources.GetObject("LowLevel.Image"), System.Drawing.Image)
		Me.LowLevel.Visible = False
		Me.LowLevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.LowLevel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me.LowLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.LowLevel.Name = "LowLevel"
		'
		'HighLevel
		'
		Me.HighLevel.Enabled = False
		Me.HighLevel.Size = New System.Drawing.Size(24, 24)
		Me.HighLevel.Location = New System.Drawing.Point(24, 0)
		Me.HighLevel.Image = CType(resources.GetObject("HighLevel.Image"), System.Drawing.Image)
		Me.HighLevel.Visible = False
		Me.HighLevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.HighLevel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me.HighLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.HighLevel.Name = "HighLevel"
		'
		'Label12
		'
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label12.Text = "Pins 1 to 15 odd"
		Me.Label12.Size = New System.Drawing.Size(193, 17)
		Me.Label12.Location = New System.Drawing.Point(24, 8)
		Me.Label12.TabIndex = 62
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Enabled = True
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.UseMnemonic = True
		Me.Label12.Visible = True
		Me.Label12.AutoSize = False
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label12.Name = "Label12"
		'
		'Label11
		'
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label11.Text = "Pins 17 to 31 odd"
		Me.Label11.Size = New System.Drawing.Size(193, 17)
		Me.Label11.Location = New System.Drawing.Point(224, 8)
		Me.Label11.TabIndex = 61
		Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Enabled = True
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.UseMnemonic = True
		Me.Label11.Visible = True
		Me.Label11.AutoSize = False
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label11.Name = "Label11"
		'
		'Label10
		'
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label10.Text = "Pins 33 to 47 odd"
		Me.Label10.Size = New System.Drawing.Size(193, 17)
		Me.Label10.Location = New System.Drawing.Point(424, 8)
		Me.Label10.TabIndex = 60
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Enabled = True
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.UseMnemonic = True
		Me.Label10.Visible = True
		Me.Label10.AutoSize = False
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label10.Name = "Label10"
		'
		'Label9
		'
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label9.Text = "Pins 47 to 33 odd"
		Me.Label9.Size = New System.Drawing.Size(193, 17)
		Me.Label9.Location = New System.Drawing.Point(56, 440)
		Me.Label9.TabIndex = 59
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Enabled = True
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.UseMnemonic = True
		Me.Label9.Visible = True
		Me.Label9.AutoSize = False
		Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label9.Name = "Label9"
		'
		'Label8
		'
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label8.Text = "Pins 31 to 17 odd"
		Me.Label8.Size = New System.Drawing.Size(193, 17)
		Me.Label8.Location = New System.Drawing.Point(256, 440)
		Me.Label8.TabIndex = 58
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Enabled = True
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.UseMnemonic = True
		Me.Label8.Visible = True
		Me.Label8.AutoSize = False
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label8.Name = "Label8"
		'
		'Label7
		'
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label7.Text = "Pins 15 to 1 odd"
		Me.Label7.Size = New System.Drawing.Size(193, 17)
		Me.Label7.Location = New System.Drawing.Point(456, 440)
		Me.Label7.TabIndex = 57
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Enabled = True
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.UseMnemonic = True
		Me.Label7.Visible = True
		Me.Label7.AutoSize = False
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label7.Name = "Label7"
		'
		'_LevelImage_47
		'
		Me._LevelImage_47.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_47.Location = New System.Drawing.Point(24, 40)
		Me._LevelImage_47.Enabled = True
		Me._LevelImage_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_47.Visible = True
		Me._LevelImage_47.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_47.Name = "_LevelImage_47"
		'
		'_LevelImage_46
		'
		Me._LevelImage_46.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_46.Location = New System.Drawing.Point(48, 40)
		Me._LevelImage_46.Enabled = True
		Me._LevelImage_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_46.Visible = True
		Me._LevelImage_46.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_46.Name = "_LevelImage_46"
		'
		'_LevelImage_45
		'
		Me._LevelImage_45.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_45.Location = New System.Drawing.Point(72, 40)
		Me._LevelImage_45.Enabled = True
		Me._LevelImage_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_45.Visible = True
		Me._LevelImage_45.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_45.Name = "_LevelImage_45"
		'
		'_LevelImage_44
		'
		Me._LevelImage_44.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_44.Location = New System.Drawing.Point(96, 40)
		Me._LevelImage_44.Enabled = True
		Me._LevelImage_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_44.Visible = True
		Me._LevelImage_44.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_44.Name = "_LevelImage_44"
		'
		'_LevelImage_43
		'
		Me._LevelImage_43.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_43.Location = New System.Drawing.Point(120, 40)
		Me._LevelImage_43.Enabled = True
		Me._LevelImage_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_43.Visible = True
		Me._LevelImage_43.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_43.Name = "_LevelImage_43"
		'
		'_LevelImage_42
		'
		Me._LevelImage_42.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_42.Location = New System.Drawing.Point(144, 40)
		Me._LevelImage_42.Enabled = True
		Me._LevelImage_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_42.Visible = True
		Me._LevelImage_42.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_42.Name = "_LevelImage_42"
		'
		'_LevelImage_41
		'
		Me._LevelImage_41.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_41.Location = New System.Drawing.Point(168, 40)
		Me._LevelImage_41.Enabled = True
		Me._LevelImage_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_41.Visible = True
		Me._LevelImage_41.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_41.Name = "_LevelImage_41"
		'
		'_LevelImage_40
		'
		Me._LevelImage_40.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_40.Location = New System.Drawing.Point(192, 40)
		Me._LevelImage_40.Enabled = True
		Me._LevelImage_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_40.Visible = True
		Me._LevelImage_40.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_40.Name = "_LevelImage_40"
		'
		'_LevelImage_39
		'
		Me._LevelImage_39.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_39.Location = New System.Drawing.Point(224, 40)
		Me._LevelImage_39.Enabled = True
		Me._LevelImage_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_39.Visible = True
		Me._LevelImage_39.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_39.Name = "_LevelImage_39"
		'
		'_LevelImage_38
		'
		Me._LevelImage_38.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_38.Location = New System.Drawing.Point(248, 40)
		Me._LevelImage_38.Enabled = True
		Me._LevelImage_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_38.Visible = True
		Me._LevelImage_38.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_38.Name = "_LevelImage_38"
		'
		'_LevelImage_37
		'
		Me._LevelImage_37.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_37.Location = New System.Drawing.Point(272, 40)
		Me._LevelImage_37.Enabled = True
		Me._LevelImage_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_37.Visible = True
		Me._LevelImage_37.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_37.Name = "_LevelImage_37"
		'
		'_LevelImage_36
		'
		Me._LevelImage_36.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_36.Location = New System.Drawing.Point(296, 40)
		Me._LevelImage_36.Enabled = True
		Me._LevelImage_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_36.Visible = True
		Me._LevelImage_36.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_36.Name = "_LevelImage_36"
		'
		'_LevelImage_35
		'
		Me._LevelImage_35.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_35.Location = New System.Drawing.Point(320, 40)
		Me._LevelImage_35.Enabled = True
		Me._LevelImage_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_35.Visible = True
		Me._LevelImage_35.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_35.Name = "_LevelImage_35"
		'
		'_LevelImage_34
		'
		Me._LevelImage_34.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_34.Location = New System.Drawing.Point(344, 40)
		Me._LevelImage_34.Enabled = True
		Me._LevelImage_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_34.Visible = True
		Me._LevelImage_34.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_34.Name = "_LevelImage_34"
		'
		'_LevelImage_33
		'
		Me._LevelImage_33.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_33.Location = New System.Drawing.Point(368, 40)
		Me._LevelImage_33.Enabled = True
		Me._LevelImage_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_33.Visible = True
		Me._LevelImage_33.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_33.Name = "_LevelImage_33"
		'
		'_LevelImage_32
		'
		Me._LevelImage_32.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_32.Location = New System.Drawing.Point(392, 40)
		Me._LevelImage_32.Enabled = True
		Me._LevelImage_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_32.Visible = True
		Me._LevelImage_32.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_32.Name = "_LevelImage_32"
		'
		'_BitLabelA_15
		'
		Me._BitLabelA_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_15.Text = "0"
		Me._BitLabelA_15.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_15.Location = New System.Drawing.Point(192, 24)
		Me._BitLabelA_15.TabIndex = 54
		Me._BitLabelA_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_15.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_15.Enabled = True
		Me._BitLabelA_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_15.UseMnemonic = True
		Me._BitLabelA_15.Visible = True
		Me._BitLabelA_15.AutoSize = False
		Me._BitLabelA_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_15.Name = "_BitLabelA_15"
		'
		'_BitLabelA_14
		'
		Me._BitLabelA_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_14.Text = "1"
		Me._BitLabelA_14.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_14.Location = New System.Drawing.Point(168, 24)
		Me._BitLabelA_14.TabIndex = 53
		Me._BitLabelA_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_14.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_14.Enabled = True
		Me._BitLabelA_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_14.UseMnemonic = True
		Me._BitLabelA_14.Visible = True
		Me._BitLabelA_14.AutoSize = False
		Me._BitLabelA_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_14.Name = "_BitLabelA_14"
		'
		'_BitLabelA_13
		'
		Me._BitLabelA_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_13.Text = "2"
		Me._BitLabelA_13.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_13.Location = New System.Drawing.Point(144, 24)
		Me._BitLabelA_13.TabIndex = 52
		Me._BitLabelA_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_13.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_13.Enabled = True
		Me._BitLabelA_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_13.UseMnemonic = True
		Me._BitLabelA_13.Visible = True
		Me._BitLabelA_13.AutoSize = False
		Me._BitLabelA_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_13.Name = "_BitLabelA_13"
		'
		'_BitLabelA_12
		'
		Me._BitLabelA_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_12.Text = "3"
		Me._BitLabelA_12.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_12.Location = New System.Drawing.Point(120, 24)
		Me._BitLabelA_12.TabIndex = 51
		Me._BitLabelA_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_12.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_12.Enabled = True
		Me._BitLabelA_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_12.UseMnemonic = True
		Me._BitLabelA_12.Visible = True
		Me._BitLabelA_12.AutoSize = False
		Me._BitLabelA_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_12.Name = "_BitLabelA_12"
		'
		'_BitLabelA_11
		'
		Me._BitLabelA_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_11.Text = "4"
		Me._BitLabelA_11.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_11.Location = New System.Drawing.Point(96, 24)
		Me._BitLabelA_11.TabIndex = 50
		Me._BitLabelA_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_11.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_11.Enabled = True
		Me._BitLabelA_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_11.UseMnemonic = True
		Me._BitLabelA_11.Visible = True
		Me._BitLabelA_11.AutoSize = False
		Me._BitLabelA_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_11.Name = "_BitLabelA_11"
		'
		'_BitLabelA_10
		'
		Me._BitLabelA_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_10.Text = "5"
		Me._BitLabelA_10.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_10.Location = New System.Drawing.Point(72, 24)
		Me._BitLabelA_10.TabIndex = 49
		Me._BitLabelA_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_10.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_10.Enabled = True
		Me._BitLabelA_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_10.UseMnemonic = True
		Me._BitLabelA_10.Visible = True
		Me._BitLabelA_10.AutoSize = False
		Me._BitLabelA_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_10.Name = "_BitLabelA_10"
		'
		'_BitLabelA_9
		'
		Me._BitLabelA_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_9.Text = "6"
		Me._BitLabelA_9.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_9.Location = New System.Drawing.Point(48, 24)
		Me._BitLabelA_9.TabIndex = 48
		Me._BitLabelA_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_9.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_9.Enabled = True
		Me._BitLabelA_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_9.UseMnemonic = True
		Me._BitLabelA_9.Visible = True
		Me._BitLabelA_9.AutoSize = False
		Me._BitLabelA_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_9.Name = "_BitLabelA_9"
		'
		'_BitLabelA_8
		'
		Me._BitLabelA_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_8.Text = "7"
		Me._BitLabelA_8.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_8.Location = New System.Drawing.Point(24, 24)
		Me._BitLabelA_8.TabIndex = 47
		Me._BitLabelA_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_8.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_8.Enabled = True
		Me._BitLabelA_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_8.UseMnemonic = True
		Me._BitLabelA_8.Visible = True
		Me._BitLabelA_8.AutoSize = False
		Me._BitLabelA_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_8.Name = "_BitLabelA_8"
		'
		'_BitLabelB_15
		'
		Me._BitLabelB_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_15.Text = "0"
		Me._BitLabelB_15.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_15.Location = New System.Drawing.Point(392, 24)
		Me._BitLabelB_15.TabIndex = 46
		Me._BitLabelB_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_15.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_15.Enabled = True
		Me._BitLabelB_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_15.UseMnemonic = True
		Me._BitLabelB_15.Visible = True
		Me._BitLabelB_15.AutoSize = False
		Me._BitLabelB_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_15.Name = "_BitLabelB_15"
		'
		'_BitLabelB_14
		'
		Me._BitLabelB_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_14.Text = "1"
		Me._BitLabelB_14.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_14.Location = New System.Drawing.Point(368, 24)
		Me._BitLabelB_14.TabIndex = 45
		Me._BitLabelB_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_14.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_14.Enabled = True
		Me._BitLabelB_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_14.UseMnemonic = True
		Me._BitLabelB_14.Visible = True
		Me._BitLabelB_14.AutoSize = False
		Me._BitLabelB_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_14.Name = "_BitLabelB_14"
		'
		'_BitLabelB_13
		'
		Me._BitLabelB_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_13.Text = "2"
		Me._BitLabelB_13.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_13.Location = New System.Drawing.Point(344, 24)
		Me._BitLabelB_13.TabIndex = 44
		Me._BitLabelB_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_13.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_13.Enabled = True
		Me._BitLabelB_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_13.UseMnemonic = True
		Me._BitLabelB_13.Visible = True
		Me._BitLabelB_13.AutoSize = False
		Me._BitLabelB_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_13.Name = "_BitLabelB_13"
		'
		'_BitLabelB_12
		'
		Me._BitLabelB_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_12.Text = "3"
		Me._BitLabelB_12.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_12.Location = New System.Drawing.Point(320, 24)
		Me._BitLabelB_12.TabIndex = 43
		Me._BitLabelB_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_12.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_12.Enabled = True
		Me._BitLabelB_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_12.UseMnemonic = True
		Me._BitLabelB_12.Visible = True
		Me._BitLabelB_12.AutoSize = False
		Me._BitLabelB_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_12.Name = "_BitLabelB_12"
		'
		'_BitLabelB_11
		'
		Me._BitLabelB_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_11.Text = "4"
		Me._BitLabelB_11.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_11.Location = New System.Drawing.Point(296, 24)
		Me._BitLabelB_11.TabIndex = 42
		Me._BitLabelB_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_11.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_11.Enabled = True
		Me._BitLabelB_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_11.UseMnemonic = True
		Me._BitLabelB_11.Visible = True
		Me._BitLabelB_11.AutoSize = False
		Me._BitLabelB_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_11.Name = "_BitLabelB_11"
		'
		'_BitLabelB_10
		'
		Me._BitLabelB_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_10.Text = "5"
		Me._BitLabelB_10.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_10.Location = New System.Drawing.Point(272, 24)
		Me._BitLabelB_10.TabIndex = 41
		Me._BitLabelB_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_10.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_10.Enabled = True
		Me._BitLabelB_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_10.UseMnemonic = True
		Me._BitLabelB_10.Visible = True
		Me._BitLabelB_10.AutoSize = False
		Me._BitLabelB_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_10.Name = "_BitLabelB_10"
		'
		'_BitLabelB_9
		'
		Me._BitLabelB_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_9.Text = "6"
		Me._BitLabelB_9.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_9.Location = New System.Drawing.Point(248, 24)
		Me._BitLabelB_9.TabIndex = 40
		Me._BitLabelB_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_9.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_9.Enabled = True
		Me._BitLabelB_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_9.UseMnemonic = True
		Me._BitLabelB_9.Visible = True
		Me._BitLabelB_9.AutoSize = False
		Me._BitLabelB_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_9.Name = "_BitLabelB_9"
		'
		'_BitLabelB_8
		'
		Me._BitLabelB_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_8.Text = "7"
		Me._BitLabelB_8.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_8.Location = New System.Drawing.Point(224, 24)
		Me._BitLabelB_8.TabIndex = 39
		Me._BitLabelB_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_8.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_8.Enabled = True
		Me._BitLabelB_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_8.UseMnemonic = True
		Me._BitLabelB_8.Visible = True
		Me._BitLabelB_8.AutoSize = False
		Me._BitLabelB_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_8.Name = "_BitLabelB_8"
		'
		'_BitLabelD_7
		'
		Me._BitLabelD_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_7.Text = "7"
		Me._BitLabelD_7.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_7.Location = New System.Drawing.Point(424, 24)
		Me._BitLabelD_7.TabIndex = 36
		Me._BitLabelD_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_7.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_7.Enabled = True
		Me._BitLabelD_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_7.UseMnemonic = True
		Me._BitLabelD_7.Visible = True
		Me._BitLabelD_7.AutoSize = False
		Me._BitLabelD_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_7.Name = "_BitLabelD_7"
		'
		'_BitLabelD_6
		'
		Me._BitLabelD_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_6.Text = "6"
		Me._BitLabelD_6.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_6.Location = New System.Drawing.Point(448, 24)
		Me._BitLabelD_6.TabIndex = 35
		Me._BitLabelD_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_6.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_6.Enabled = True
		Me._BitLabelD_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_6.UseMnemonic = True
		Me._BitLabelD_6.Visible = True
		Me._BitLabelD_6.AutoSize = False
		Me._BitLabelD_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_6.Name = "_BitLabelD_6"
		'
		'_BitLabelD_5
		'
		Me._BitLabelD_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_5.Text = "5"
		Me._BitLabelD_5.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_5.Location = New System.Drawing.Point(472, 24)
		Me._BitLabelD_5.TabIndex = 34
		Me._BitLabelD_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_5.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_5.Enabled = True
		Me._BitLabelD_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_5.UseMnemonic = True
		Me._BitLabelD_5.Visible = True
		Me._BitLabelD_5.AutoSize = False
		Me._BitLabelD_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_5.Name = "_BitLabelD_5"
		'
		'_BitLabelD_4
		'
		Me._BitLabelD_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_4.Text = "4"
		Me._BitLabelD_4.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_4.Location = New System.Drawing.Point(496, 24)
		Me._BitLabelD_4.TabIndex = 33
		Me._BitLabelD_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_4.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_4.Enabled = True
		Me._BitLabelD_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_4.UseMnemonic = True
		Me._BitLabelD_4.Visible = True
		Me._BitLabelD_4.AutoSize = False
		Me._BitLabelD_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_4.Name = "_BitLabelD_4"
		'
		'_BitLabelD_3
		'
		Me._BitLabelD_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_3.Text = "3"
		Me._BitLabelD_3.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_3.Location = New System.Drawing.Point(520, 24)
		Me._BitLabelD_3.TabIndex = 32
		Me._BitLabelD_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_3.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_3.Enabled = True
		Me._BitLabelD_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_3.UseMnemonic = True
		Me._BitLabelD_3.Visible = True
		Me._BitLabelD_3.AutoSize = False
		Me._BitLabelD_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_3.Name = "_BitLabelD_3"
		'
		'_BitLabelD_2
		'
		Me._BitLabelD_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_2.Text = "2"
		Me._BitLabelD_2.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_2.Location = New System.Drawing.Point(544, 24)
		Me._BitLabelD_2.TabIndex = 31
		Me._BitLabelD_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_2.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_2.Enabled = True
		Me._BitLabelD_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_2.UseMnemonic = True
		Me._BitLabelD_2.Visible = True
		Me._BitLabelD_2.AutoSize = False
		Me._BitLabelD_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_2.Name = "_BitLabelD_2"
		'
		'_BitLabelD_1
		'
		Me._BitLabelD_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_1.Text = "1"
		Me._BitLabelD_1.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_1.Location = New System.Drawing.Point(568, 24)
		Me._BitLabelD_1.TabIndex = 30
		Me._BitLabelD_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_1.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_1.Enabled = True
		Me._BitLabelD_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_1.UseMnemonic = True
		Me._BitLabelD_1.Visible = True
		Me._BitLabelD_1.AutoSize = False
		Me._BitLabelD_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_1.Name = "_BitLabelD_1"
		'
		'_BitLabelD_0
		'
		Me._BitLabelD_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelD_0.Text = "0"
		Me._BitLabelD_0.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelD_0.Location = New System.Drawing.Point(592, 24)
		Me._BitLabelD_0.TabIndex = 29
		Me._BitLabelD_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelD_0.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelD_0.Enabled = True
		Me._BitLabelD_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelD_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelD_0.UseMnemonic = True
		Me._BitLabelD_0.Visible = True
		Me._BitLabelD_0.AutoSize = False
		Me._BitLabelD_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelD_0.Name = "_BitLabelD_0"
		'
		'_BitLabelC_7
		'
		Me._BitLabelC_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_7.Text = "7"
		Me._BitLabelC_7.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_7.Location = New System.Drawing.Point(456, 520)
		Me._BitLabelC_7.TabIndex = 28
		Me._BitLabelC_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_7.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_7.Enabled = True
		Me._BitLabelC_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_7.UseMnemonic = True
		Me._BitLabelC_7.Visible = True
		Me._BitLabelC_7.AutoSize = False
		Me._BitLabelC_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_7.Name = "_BitLabelC_7"
		'
		'_BitLabelC_6
		'
		Me._BitLabelC_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_6.Text = "6"
		Me._BitLabelC_6.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_6.Location = New System.Drawing.Point(480, 520)
		Me._BitLabelC_6.TabIndex = 27
		Me._BitLabelC_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_6.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_6.Enabled = True
		Me._BitLabelC_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_6.UseMnemonic = True
		Me._BitLabelC_6.Visible = True
		Me._BitLabelC_6.AutoSize = False
		Me._BitLabelC_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_6.Name = "_BitLabelC_6"
		'
		'_BitLabelC_5
		'
		Me._BitLabelC_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_5.Text = "5"
		Me._BitLabelC_5.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_5.Location = New System.Drawing.Point(504, 520)
		Me._BitLabelC_5.TabIndex = 26
		Me._BitLabelC_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_5.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_5.Enabled = True
		Me._BitLabelC_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_5.UseMnemonic = True
		Me._BitLabelC_5.Visible = True
		Me._BitLabelC_5.AutoSize = False
		Me._BitLabelC_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_5.Name = "_BitLabelC_5"
		'
		'_BitLabelC_4
		'
		Me._BitLabelC_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_4.Text = "4"
		Me._BitLabelC_4.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_4.Location = New System.Drawing.Point(528, 520)
		Me._BitLabelC_4.TabIndex = 25
		Me._BitLabelC_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_4.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_4.Enabled = True
		Me._BitLabelC_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_4.UseMnemonic = True
		Me._BitLabelC_4.Visible = True
		Me._BitLabelC_4.AutoSize = False
		Me._BitLabelC_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_4.Name = "_BitLabelC_4"
		'
		'_BitLabelC_3
		'
		Me._BitLabelC_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_3.Text = "3"
		Me._BitLabelC_3.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_3.Location = New System.Drawing.Point(552, 520)
		Me._BitLabelC_3.TabIndex = 24
		Me._BitLabelC_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_3.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_3.Enabled = True
		Me._BitLabelC_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_3.UseMnemonic = True
		Me._BitLabelC_3.Visible = True
		Me._BitLabelC_3.AutoSize = False
		Me._BitLabelC_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_3.Name = "_BitLabelC_3"
		'
		'_BitLabelC_2
		'
		Me._BitLabelC_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_2.Text = "2"
		Me._BitLabelC_2.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_2.Location = New System.Drawing.Point(576, 520)
		Me._BitLabelC_2.TabIndex = 23
		Me._BitLabelC_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_2.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_2.Enabled = True
		Me._BitLabelC_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_2.UseMnemonic = True
		Me._BitLabelC_2.Visible = True
		Me._BitLabelC_2.AutoSize = False
		Me._BitLabelC_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_2.Name = "_BitLabelC_2"
		'
		'_BitLabelC_1
		'
		Me._BitLabelC_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_1.Text = "1"
		Me._BitLabelC_1.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_1.Location = New System.Drawing.Point(600, 520)
		Me._BitLabelC_1.TabIndex = 22
		Me._BitLabelC_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_1.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_1.Enabled = True
		Me._BitLabelC_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_1.UseMnemonic = True
		Me._BitLabelC_1.Visible = True
		Me._BitLabelC_1.AutoSize = False
		Me._BitLabelC_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_1.Name = "_BitLabelC_1"
		'
		'_BitLabelC_0
		'
		Me._BitLabelC_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelC_0.Text = "0"
		Me._BitLabelC_0.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelC_0.Location = New System.Drawing.Point(624, 520)
		Me._BitLabelC_0.TabIndex = 21
		Me._BitLabelC_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelC_0.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelC_0.Enabled = True
		Me._BitLabelC_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelC_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelC_0.UseMnemonic = True
		Me._BitLabelC_0.Visible = True
		Me._BitLabelC_0.AutoSize = False
		Me._BitLabelC_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelC_0.Name = "_BitLabelC_0"
		'
		'_BitLabelB_7
		'
		Me._BitLabelB_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_7.Text = "7"
		Me._BitLabelB_7.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_7.Location = New System.Drawing.Point(256, 520)
		Me._BitLabelB_7.TabIndex = 20
		Me._BitLabelB_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_7.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_7.Enabled = True
		Me._BitLabelB_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_7.UseMnemonic = True
		Me._BitLabelB_7.Visible = True
		Me._BitLabelB_7.AutoSize = False
		Me._BitLabelB_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_7.Name = "_BitLabelB_7"
		'
		'_BitLabelB_6
		'
		Me._BitLabelB_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_6.Text = "6"
		Me._BitLabelB_6.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_6.Location = New System.Drawing.Point(280, 520)
		Me._BitLabelB_6.TabIndex = 19
		Me._BitLabelB_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_6.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_6.Enabled = True
		Me._BitLabelB_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_6.UseMnemonic = True
		Me._BitLabelB_6.Visible = True
		Me._BitLabelB_6.AutoSize = False
		Me._BitLabelB_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_6.Name = "_BitLabelB_6"
		'
		'_BitLabelB_5
		'
		Me._BitLabelB_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_5.Text = "5"
		Me._BitLabelB_5.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_5.Location = New System.Drawing.Point(304, 520)
		Me._BitLabelB_5.TabIndex = 18
		Me._BitLabelB_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_5.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_5.Enabled = True
		Me._BitLabelB_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_5.UseMnemonic = True
		Me._BitLabelB_5.Visible = True
		Me._BitLabelB_5.AutoSize = False
		Me._BitLabelB_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_5.Name = "_BitLabelB_5"
		'
		'_BitLabelB_4
		'
		Me._BitLabelB_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_4.Text = "4"
		Me._BitLabelB_4.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_4.Location = New System.Drawing.Point(328, 520)
		Me._BitLabelB_4.TabIndex = 17
		Me._BitLabelB_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_4.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_4.Enabled = True
		Me._BitLabelB_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_4.UseMnemonic = True
		Me._BitLabelB_4.Visible = True
		Me._BitLabelB_4.AutoSize = False
		Me._BitLabelB_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_4.Name = "_BitLabelB_4"
		'
		'_BitLabelB_3
		'
		Me._BitLabelB_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_3.Text = "3"
		Me._BitLabelB_3.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_3.Location = New System.Drawing.Point(352, 520)
		Me._BitLabelB_3.TabIndex = 16
		Me._BitLabelB_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_3.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_3.Enabled = True
		Me._BitLabelB_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_3.UseMnemonic = True
		Me._BitLabelB_3.Visible = True
		Me._BitLabelB_3.AutoSize = False
		Me._BitLabelB_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_3.Name = "_BitLabelB_3"
		'
		'_BitLabelB_2
		'
		Me._BitLabelB_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_2.Text = "2"
		Me._BitLabelB_2.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_2.Location = New System.Drawing.Point(376, 520)
		Me._BitLabelB_2.TabIndex = 15
		Me._BitLabelB_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_2.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_2.Enabled = True
		Me._BitLabelB_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_2.UseMnemonic = True
		Me._BitLabelB_2.Visible = True
		Me._BitLabelB_2.AutoSize = False
		Me._BitLabelB_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_2.Name = "_BitLabelB_2"
		'
		'_BitLabelB_1
		'
		Me._BitLabelB_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_1.Text = "1"
		Me._BitLabelB_1.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_1.Location = New System.Drawing.Point(400, 520)
		Me._BitLabelB_1.TabIndex = 14
		Me._BitLabelB_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_1.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_1.Enabled = True
		Me._BitLabelB_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_1.UseMnemonic = True
		Me._BitLabelB_1.Visible = True
		Me._BitLabelB_1.AutoSize = False
		Me._BitLabelB_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_1.Name = "_BitLabelB_1"
		'
		'_BitLabelB_0
		'
		Me._BitLabelB_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelB_0.Text = "0"
		Me._BitLabelB_0.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelB_0.Location = New System.Drawing.Point(424, 520)
		Me._BitLabelB_0.TabIndex = 13
		Me._BitLabelB_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelB_0.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelB_0.Enabled = True
		Me._BitLabelB_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelB_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelB_0.UseMnemonic = True
		Me._BitLabelB_0.Visible = True
		Me._BitLabelB_0.AutoSize = False
		Me._BitLabelB_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelB_0.Name = "_BitLabelB_0"
		'
		'_BitLabelA_7
		'
		Me._BitLabelA_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_7.Text = "7"
		Me._BitLabelA_7.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_7.Location = New System.Drawing.Point(56, 520)
		Me._BitLabelA_7.TabIndex = 12
		Me._BitLabelA_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_7.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_7.Enabled = True
		Me._BitLabelA_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_7.UseMnemonic = True
		Me._BitLabelA_7.Visible = True
		Me._BitLabelA_7.AutoSize = False
		Me._BitLabelA_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_7.Name = "_BitLabelA_7"
		'
		'_BitLabelA_6
		'
		Me._BitLabelA_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_6.Text = "6"
		Me._BitLabelA_6.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_6.Location = New System.Drawing.Point(80, 520)
		Me._BitLabelA_6.TabIndex = 11
		Me._BitLabelA_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_6.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_6.Enabled = True
		Me._BitLabelA_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_6.UseMnemonic = True
		Me._BitLabelA_6.Visible = True
		Me._BitLabelA_6.AutoSize = False
		Me._BitLabelA_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_6.Name = "_BitLabelA_6"
		'
		'_BitLabelA_5
		'
		Me._BitLabelA_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_5.Text = "5"
		Me._BitLabelA_5.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_5.Location = New System.Drawing.Point(104, 520)
		Me._BitLabelA_5.TabIndex = 10
		Me._BitLabelA_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_5.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_5.Enabled = True
		Me._BitLabelA_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_5.UseMnemonic = True
		Me._BitLabelA_5.Visible = True
		Me._BitLabelA_5.AutoSize = False
		Me._BitLabelA_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_5.Name = "_BitLabelA_5"
		'
		'_BitLabelA_4
		'
		Me._BitLabelA_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_4.Text = "4"
		Me._BitLabelA_4.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_4.Location = New System.Drawing.Point(128, 520)
		Me._BitLabelA_4.TabIndex = 9
		Me._BitLabelA_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_4.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_4.Enabled = True
		Me._BitLabelA_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_4.UseMnemonic = True
		Me._BitLabelA_4.Visible = True
		Me._BitLabelA_4.AutoSize = False
		Me._BitLabelA_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_4.Name = "_BitLabelA_4"
		'
		'_BitLabelA_3
		'
		Me._BitLabelA_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_3.Text = "3"
		Me._BitLabelA_3.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_3.Location = New System.Drawing.Point(152, 520)
		Me._BitLabelA_3.TabIndex = 8
		Me._BitLabelA_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_3.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_3.Enabled = True
		Me._BitLabelA_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_3.UseMnemonic = True
		Me._BitLabelA_3.Visible = True
		Me._BitLabelA_3.AutoSize = False
		Me._BitLabelA_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_3.Name = "_BitLabelA_3"
		'
		'_BitLabelA_2
		'
		Me._BitLabelA_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_2.Text = "2"
		Me._BitLabelA_2.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_2.Location = New System.Drawing.Point(176, 520)
		Me._BitLabelA_2.TabIndex = 7
		Me._BitLabelA_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_2.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_2.Enabled = True
		Me._BitLabelA_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_2.UseMnemonic = True
		Me._BitLabelA_2.Visible = True
		Me._BitLabelA_2.AutoSize = False
		Me._BitLabelA_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_2.Name = "_BitLabelA_2"
		'
		'_BitLabelA_1
		'
		Me._BitLabelA_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_1.Text = "1"
		Me._BitLabelA_1.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_1.Location = New System.Drawing.Point(200, 520)
		Me._BitLabelA_1.TabIndex = 6
		Me._BitLabelA_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_1.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_1.Enabled = True
		Me._BitLabelA_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_1.UseMnemonic = True
		Me._BitLabelA_1.Visible = True
		Me._BitLabelA_1.AutoSize = False
		Me._BitLabelA_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_1.Name = "_BitLabelA_1"
		'
		'_BitLabelA_0
		'
		Me._BitLabelA_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._BitLabelA_0.Text = "0"
		Me._BitLabelA_0.Size = New System.Drawing.Size(25, 13)
		Me._BitLabelA_0.Location = New System.Drawing.Point(224, 520)
		Me._BitLabelA_0.TabIndex = 5
		Me._BitLabelA_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._BitLabelA_0.BackColor = System.Drawing.SystemColors.Control
		Me._BitLabelA_0.Enabled = True
		Me._BitLabelA_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._BitLabelA_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._BitLabelA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._BitLabelA_0.UseMnemonic = True
		Me._BitLabelA_0.Visible = True
		Me._BitLabelA_0.AutoSize = False
		Me._BitLabelA_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._BitLabelA_0.Name = "_BitLabelA_0"
		'
		'_LevelImage_31
		'
		Me._LevelImage_31.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_31.Location = New System.Drawing.Point(424, 40)
		Me._LevelImage_31.Enabled = True
		Me._LevelImage_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_31.Visible = True
		Me._LevelImage_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_31.Name = "_LevelImage_31"
		'
		'_LevelImage_30
		'
		Me._LevelImage_30.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_30.Location = New System.Drawing.Point(448, 40)
		Me._LevelImage_30.Enabled = True
		Me._LevelImage_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_30.Visible = True
		Me._LevelImage_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_30.Name = "_LevelImage_30"
		'
		'_LevelImage_29
		'
		Me._LevelImage_29.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_29.Location = New System.Drawing.Point(472, 40)
		Me._LevelImage_29.Enabled = True
		Me._LevelImage_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_29.Visible = True
		Me._LevelImage_29.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_29.Name = "_LevelImage_29"
		'
		'_LevelImage_28
		'
		Me._LevelImage_28.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_28.Location = New System.Drawing.Point(496, 40)
		Me._LevelImage_28.Enabled = True
		Me._LevelImage_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_28.Visible = True
		Me._LevelImage_28.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_28.Name = "_LevelImage_28"
		'
		'_LevelImage_27
		'
		Me._LevelImage_27.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_27.Location = New System.Drawing.Point(520, 40)
		Me._LevelImage_27.Enabled = True
		Me._LevelImage_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_27.Visible = True
		Me._LevelImage_27.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_27.Name = "_LevelImage_27"
		'
		'_LevelImage_26
		'
		Me._LevelImage_26.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_26.Location = New System.Drawing.Point(544, 40)
		Me._LevelImage_26.Enabled = True
		Me._LevelImage_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_26.Visible = True
		Me._LevelImage_26.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_26.Name = "_LevelImage_26"
		'
		'_LevelImage_25
		'
		Me._LevelImage_25.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_25.Location = New System.Drawing.Point(568, 40)
		Me._LevelImage_25.Enabled = True
		Me._LevelImage_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_25.Visible = True
		Me._LevelImage_25.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_25.Name = "_LevelImage_25"
		'
		'_LevelImage_24
		'
		Me._LevelImage_24.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_24.Location = New System.Drawing.Point(592, 40)
		Me._LevelImage_24.Enabled = True
		Me._LevelImage_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_24.Visible = True
		Me._LevelImage_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_24.Name = "_LevelImage_24"
		'
		'_LevelImage_23
		'
		Me._LevelImage_23.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_23.Location = New System.Drawing.Point(456, 488)
		Me._LevelImage_23.Enabled = True
		Me._LevelImage_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_23.Visible = True
		Me._LevelImage_23.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_23.Name = "_LevelImage_23"
		'
		'_LevelImage_22
		'
		Me._LevelImage_22.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_22.Location = New System.Drawing.Point(480, 488)
		Me._LevelImage_22.Enabled = True
		Me._LevelImage_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_22.Visible = True
		Me._LevelImage_22.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_22.Name = "_LevelImage_22"
		'
		'_LevelImage_21
		'
		Me._LevelImage_21.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_21.Location = New System.Drawing.Point(504, 488)
		Me._LevelImage_21.Enabled = True
		Me._LevelImage_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_21.Visible = True
		Me._LevelImage_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_21.Name = "_LevelImage_21"
		'
		'_LevelImage_20
		'
		Me._LevelImage_20.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_20.Location = New System.Drawing.Point(528, 488)
		Me._LevelImage_20.Enabled = True
		Me._LevelImage_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_20.Visible = True
		Me._LevelImage_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_20.Name = "_LevelImage_20"
		'
		'_LevelImage_19
		'
		Me._LevelImage_19.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_19.Location = New System.Drawing.Point(552, 488)
		Me._LevelImage_19.Enabled = True
		Me._LevelImage_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_19.Visible = True
		Me._LevelImage_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_19.Name = "_LevelImage_19"
		'
		'_LevelImage_18
		'
		Me._LevelImage_18.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_18.Location = New System.Drawing.Point(576, 488)
		Me._LevelImage_18.Enabled = True
		Me._LevelImage_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_18.Visible = True
		Me._LevelImage_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_18.Name = "_LevelImage_18"
		'
		'_LevelImage_17
		'
		Me._LevelImage_17.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_17.Location = New System.Drawing.Point(600, 488)
		Me._LevelImage_17.Enabled = True
		Me._LevelImage_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_17.Visible = True
		Me._LevelImage_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_17.Name = "_LevelImage_17"
		'
		'_LevelImage_16
		'
		Me._LevelImage_16.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_16.Location = New System.Drawing.Point(624, 488)
		Me._LevelImage_16.Enabled = True
		Me._LevelImage_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_16.Visible = True
		Me._LevelImage_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_16.Name = "_LevelImage_16"
		'
		'_LevelImage_15
		'
		Me._LevelImage_15.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_15.Location = New System.Drawing.Point(256, 488)
		Me._LevelImage_15.Enabled = True
		Me._LevelImage_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_15.Visible = True
		Me._LevelImage_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_15.Name = "_LevelImage_15"
		'
		'_LevelImage_14
		'
		Me._LevelImage_14.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_14.Location = New System.Drawing.Point(280, 488)
		Me._LevelImage_14.Enabled = True
		Me._LevelImage_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_14.Visible = True
		Me._LevelImage_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_14.Name = "_LevelImage_14"
		'
		'_LevelImage_13
		'
		Me._LevelImage_13.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_13.Location = New System.Drawing.Point(304, 488)
		Me._LevelImage_13.Enabled = True
		Me._LevelImage_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_13.Visible = True
		Me._LevelImage_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_13.Name = "_LevelImage_13"
		'
		'_LevelImage_12
		'
		Me._LevelImage_12.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_12.Location = New System.Drawing.Point(328, 488)
		Me._LevelImage_12.Enabled = True
		Me._LevelImage_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_12.Visible = True
		Me._LevelImage_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_12.Name = "_LevelImage_12"
		'
		'_LevelImage_11
		'
		Me._LevelImage_11.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_11.Location = New System.Drawing.Point(352, 488)
		Me._LevelImage_11.Enabled = True
		Me._LevelImage_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_11.Visible = True
		Me._LevelImage_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_11.Name = "_LevelImage_11"
		'
		'_LevelImage_10
		'
		Me._LevelImage_10.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_10.Location = New System.Drawing.Point(376, 488)
		Me._LevelImage_10.Enabled = True
		Me._LevelImage_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_10.Visible = True
		Me._LevelImage_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_10.Name = "_LevelImage_10"
		'
		'_LevelImage_9
		'
		Me._LevelImage_9.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_9.Location = New System.Drawing.Point(400, 488)
		Me._LevelImage_9.Enabled = True
		Me._LevelImage_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_9.Visible = True
		Me._LevelImage_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_9.Name = "_LevelImage_9"
		'
		'_LevelImage_8
		'
		Me._LevelImage_8.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_8.Location = New System.Drawing.Point(424, 488)
		Me._LevelImage_8.Enabled = True
		Me._LevelImage_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_8.Visible = True
		Me._LevelImage_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_8.Name = "_LevelImage_8"
		'
		'_LevelImage_7
		'
		Me._LevelImage_7.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_7.Location = New System.Drawing.Point(56, 488)
		Me._LevelImage_7.Enabled = True
		Me._LevelImage_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_7.Visible = True
		Me._LevelImage_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_7.Name = "_LevelImage_7"
		'
		'_LevelImage_6
		'
		Me._LevelImage_6.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_6.Location = New System.Drawing.Point(80, 488)
		Me._LevelImage_6.Enabled = True
		Me._LevelImage_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_6.Visible = True
		Me._LevelImage_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_6.Name = "_LevelImage_6"
		'
		'_LevelImage_5
		'
		Me._LevelImage_5.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_5.Location = New System.Drawing.Point(104, 488)
		Me._LevelImage_5.Enabled = True
		Me._LevelImage_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_5.Visible = True
		Me._LevelImage_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_5.Name = "_LevelImage_5"
		'
		'_LevelImage_4
		'
		Me._LevelImage_4.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_4.Location = New System.Drawing.Point(128, 488)
		Me._LevelImage_4.Enabled = True
		Me._LevelImage_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_4.Visible = True
		Me._LevelImage_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_4.Name = "_LevelImage_4"
		'
		'_LevelImage_3
		'
		Me._LevelImage_3.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_3.Location = New System.Drawing.Point(152, 488)
		Me._LevelImage_3.Enabled = True
		Me._LevelImage_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_3.Visible = True
		Me._LevelImage_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_3.Name = "_LevelImage_3"
		'
		'_LevelImage_2
		'
		Me._LevelImage_2.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_2.Location = New System.Drawing.Point(176, 488)
		Me._LevelImage_2.Enabled = True
		Me._LevelImage_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_2.Visible = True
		Me._LevelImage_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_2.Name = "_LevelImage_2"
		'
		'_LevelImage_1
		'
		Me._LevelImage_1.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_1.Location = New System.Drawing.Point(200, 488)
		Me._LevelImage_1.Enabled = True
		Me._LevelImage_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_1.Visible = True
		Me._LevelImage_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_1.Name = "_LevelImage_1"
		'
		'_LevelImage_0
		'
		Me._LevelImage_0.Size = New System.Drawing.Size(25, 25)
		Me._LevelImage_0.Location = New System.Drawing.Point(224, 488)
		Me._LevelImage_0.Enabled = True
		Me._LevelImage_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LevelImage_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._LevelImage_0.Visible = True
		Me._LevelImage_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LevelImage_0.Name = "_LevelImage_0"
		'
		'Label16
		'
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label16.Text = "Pin 49"
		Me.Label16.Size = New System.Drawing.Size(41, 17)
		Me.Label16.Location = New System.Drawing.Point(616, 48)
		Me.Label16.TabIndex = 64
		Me.Label16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Enabled = True
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.UseMnemonic = True
		Me.Label16.Visible = True
		Me.Label16.AutoSize = False
		Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label16.Name = "Label16"
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(_OutButton_5)
		Me.Controls.Add(_OutButton_4)
		Me.Controls.Add(TristateButton)
		Me.Controls.Add(_OutButton_3)
		Me.Controls.Add(_OutButton_2)
		Me.Controls.Add(_OutButton_1)
		Me.Controls.Add(_OutButton_0)
		Me.Controls.Add(Label19)
		Me.Controls.Add(Label18)
		Me.Controls.Add(Label14)
		Me.Controls.Add(LowLevel)
		Me.Controls.Add(HighLevel)
		Me.Controls.Add(Label12)
		Me.Controls.Add(Label11)
		Me.Controls.Add(Label10)
		Me.Controls.Add(Label9)
		Me.Controls.Add(Label8)
		Me.Controls.Add(Label7)
		Me.Controls.Add(_LevelImage_47)
		Me.Controls.Add(_LevelImage_46)
		Me.Controls.Add(_LevelImage_45)
		Me.Controls.Add(_LevelImage_44)
		Me.Controls.Add(_LevelImage_43)
		Me.Controls.Add(_LevelImage_42)
		Me.Controls.Add(_LevelImage_41)
		Me.Controls.Add(_LevelImage_40)
		Me.Controls.Add(_LevelImage_39)
		Me.Controls.Add(_LevelImage_38)
		Me.Controls.Add(_LevelImage_37)
		Me.Controls.Add(_LevelImage_36)
		Me.Controls.Add(_LevelImage_35)
		Me.Controls.Add(_LevelImage_34)
		Me.Controls.Add(_LevelImage_33)
		Me.Controls.Add(_LevelImage_32)
		Me.Controls.Add(_BitLabelA_15)
		Me.Controls.Add(_BitLabelA_14)
		Me.Controls.Add(_BitLabelA_13)
		Me.Controls.Add(_BitLabelA_12)
		Me.Controls.Add(_BitLabelA_11)
		Me.Controls.Add(_BitLabelA_10)
		Me.Controls.Add(_BitLabelA_9)
		Me.Controls.Add(_BitLabelA_8)
		Me.Controls.Add(_BitLabelB_15)
		Me.Controls.Add(_BitLabelB_14)
		Me.Controls.Add(_BitLabelB_13)
		Me.Controls.Add(_BitLabelB_12)
		Me.Controls.Add(_BitLabelB_11)
		Me.Controls.Add(_BitLabelB_10)
		Me.Controls.Add(_BitLabelB_9)
		Me.Controls.Add(_BitLabelB_8)
		Me.Controls.Add(_BitLabelD_7)
		Me.Controls.Add(_BitLabelD_6)
		Me.Controls.Add(_BitLabelD_5)
		Me.Controls.Add(_BitLabelD_4)
		Me.Controls.Add(_BitLabelD_3)
		Me.Controls.Add(_BitLabelD_2)
		Me.Controls.Add(_BitLabelD_1)
		Me.Controls.Add(_BitLabelD_0)
		Me.Controls.Add(_BitLabelC_7)
		Me.Controls.Add(_BitLabelC_6)
		Me.Controls.Add(_BitLabelC_5)
		Me.Controls.Add(_BitLabelC_4)
		Me.Controls.Add(_BitLabelC_3)
		Me.Controls.Add(_BitLabelC_2)
		Me.Controls.Add(_BitLabelC_1)
		Me.Controls.Add(_BitLabelC_0)
		Me.Controls.Add(_BitLabelB_7)
		Me.Controls.Add(_BitLabelB_6)
		Me.Controls.Add(_BitLabelB_5)
		Me.Controls.Add(_BitLabelB_4)
		Me.Controls.Add(_BitLabelB_3)
		Me.Controls.Add(_BitLabelB_2)
		Me.Controls.Add(_BitLabelB_1)
		Me.Controls.Add(_BitLabelB_0)
		Me.Controls.Add(_BitLabelA_7)
		Me.Controls.Add(_BitLabelA_6)
		Me.Controls.Add(_BitLabelA_5)
		Me.Controls.Add(_BitLabelA_4)
		Me.Controls.Add(_BitLabelA_3)
		Me.Controls.Add(_BitLabelA_2)
		Me.Controls.Add(_BitLabelA_1)
		Me.Controls.Add(_BitLabelA_0)
		Me.Controls.Add(_LevelImage_31)
		Me.Controls.Add(_LevelImage_30)
		Me.Controls.Add(_LevelImage_29)
		Me.Controls.Add(_LevelImage_28)
		Me.Controls.Add(_LevelImage_27)
		Me.Controls.Add(_LevelImage_26)
		Me.Controls.Add(_LevelImage_25)
		Me.Controls.Add(_LevelImage_24)
		Me.Controls.Add(_LevelImage_23)
		Me.Controls.Add(_LevelImage_22)
		Me.Controls.Add(_LevelImage_21)
		Me.Controls.Add(_LevelImage_20)
		Me.Controls.Add(_LevelImage_19)
		Me.Controls.Add(_LevelImage_18)
		Me.Controls.Add(_LevelImage_17)
		Me.Controls.Add(_LevelImage_16)
		Me.Controls.Add(_LevelImage_15)
		Me.Controls.Add(_LevelImage_14)
		Me.Controls.Add(_LevelImage_13)
		Me.Controls.Add(_LevelImage_12)
		Me.Controls.Add(_LevelImage_11)
		Me.Controls.Add(_LevelImage_10)
		Me.Controls.Add(_LevelImage_9)
		Me.Controls.Add(_LevelImage_8)
		Me.Controls.Add(_LevelImage_7)
		Me.Controls.Add(_LevelImage_6)
		Me.Controls.Add(_LevelImage_5)
		Me.Controls.Add(_LevelImage_4)
		Me.Controls.Add(_LevelImage_3)
		Me.Controls.Add(_LevelImage_2)
		Me.Controls.Add(_LevelImage_1)
		Me.Controls.Add(_LevelImage_0)
		Me.Controls.Add(Label16)
		Dim iBit As Integer
		For iBit = 0 To UBound(BitLabelA)
			BitLabelA(iBit).Tag = iBit
		Next iBit
		For iBit = 0 To UBound(BitLabelB)
			BitLabelB(iBit).Tag = iBit
		Next iBit
		For iBit = 0 To UBound(BitLabelC)
			BitLabelC(iBit).Tag = iBit
		Next iBit
		For iBit = 0 To UBound(BitLabelD)
			BitLabelD(iBit).Tag = iBit
		Next iBit
		For iBit = 0 To UBound(LevelImage)
			LevelImage(iBit).Tag = iBit
		Next iBit
		For iBit = 0 To UBound(OutButton)
			OutButton(iBit).Tag = iBit
		Next iBit
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
