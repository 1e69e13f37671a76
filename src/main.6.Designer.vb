Partial Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'inputmask_15_shift
        '
        Me.inputmask_15_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_15_shift.TabIndex = 126
        '
        'inputmask_15_falling
        '
        Me.inputmask_15_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_15_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_15_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_15_falling.CheckOnClick = True
        Me.inputmask_15_falling.ColumnWidth = 60
        Me.inputmask_15_falling.Location = New System.Drawing.Point(196, 228)
        Me.inputmask_15_falling.MultiColumn = True
        Me.inputmask_15_falling.Name = "inputmask_15_falling"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_15_falling, 2)
        Me.inputmask_15_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_15_falling.TabIndex = 127
        '
        'inputmask_15_rising
        '
        Me.inputmask_15_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_15_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_15_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_15_rising.CheckOnClick = True
        Me.inputmask_15_rising.ColumnWidth = 60
        Me.inputmask_15_rising.Location = New System.Drawing.Point(354, 228)
        Me.inputmask_15_rising.MultiColumn = True
        Me.inputmask_15_rising.Name = "inputmask_15_rising"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_15_rising, 2)
        Me.inputmask_15_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_15_rising.TabIndex = 128
        '
        'inputmask_13_cmda
        '
        Me.inputmask_13_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_13_cmda.FormattingEnabled = True
        Me.inputmask_13_cmda.Location = New System.Drawing.Point(566, 26)
        Me.inputmask_13_cmda.Name = "inputmask_13_cmda"
        Me.inputmask_13_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_13_cmda.TabIndex = 132
        '
        'inputmask_13_cmdb
        '
        Me.inputmask_13_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_13_cmdb.FormattingEnabled = True
        Me.inputmask_13_cmdb.Location = New System.Drawing.Point(566, 60)
        Me.inputmask_13_cmdb.Name = "inputmask_13_cmdb"
        Me.inputmask_13_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_13_cmdb.TabIndex = 133
        '
        'inputmask_14_cmda
        '
        Me.inputmask_14_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_14_cmda.FormattingEnabled = True
        Me.inputmask_14_cmda.Location = New System.Drawing.Point(566, 128)
        Me.inputmask_14_cmda.Name = "inputmask_14_cmda"
        Me.inputmask_14_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_14_cmda.TabIndex = 134
        '
        'inputmask_14_cmdb
        '
        Me.inputmask_14_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_14_cmdb.FormattingEnabled = True
        Me.inputmask_14_cmdb.Location = New System.Drawing.Point(566, 162)
        Me.inputmask_14_cmdb.Name = "inputmask_14_cmdb"
        Me.inputmask_14_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_14_cmdb.TabIndex = 135
        '
        'inputmask_15_cmda
        '
        Me.inputmask_15_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_15_cmda.FormattingEnabled = True
        Me.inputmask_15_cmda.Location = New System.Drawing.Point(566, 230)
        Me.inputmask_15_cmda.Name = "inputmask_15_cmda"
        Me.inputmask_15_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_15_cmda.TabIndex = 136
        '
        'inputmask_15_cmdb
        '
        Me.inputmask_15_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_15_cmdb.FormattingEnabled = True
        Me.inputmask_15_cmdb.Location = New System.Drawing.Point(566, 264)
        Me.inputmask_15_cmdb.Name = "inputmask_15_cmdb"
        Me.inputmask_15_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_15_cmdb.TabIndex = 137
        '
        'inputmask_16_cmda
        '
        Me.inputmask_16_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_16_cmda.FormattingEnabled = True
        Me.inputmask_16_cmda.Location = New System.Drawing.Point(566, 332)
        Me.inputmask_16_cmda.Name = "inputmask_16_cmda"
        Me.inputmask_16_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_16_cmda.TabIndex = 138
        '
        'inputmask_16_cmdb
        '
        Me.inputmask_16_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_16_cmdb.FormattingEnabled = True
        Me.inputmask_16_cmdb.Location = New System.Drawing.Point(566, 373)
        Me.inputmask_16_cmdb.Name = "inputmask_16_cmdb"
        Me.inputmask_16_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_16_cmdb.TabIndex = 139
        '
        'Label103
        '
        Me.Label103.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(502, 30)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(58, 13)
        Me.Label103.TabIndex = 140
        Me.Label103.Text = "Unit"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label104
        '
        Me.Label104.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(502, 64)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(58, 13)
        Me.Label104.TabIndex = 141
        Me.Label104.Text = "Command"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(502, 132)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(58, 13)
        Me.Label105.TabIndex = 144
        Me.Label105.Text = "Unit"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(502, 234)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(58, 13)
        Me.Label106.TabIndex = 142
        Me.Label106.Text = "Unit"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label107
        '
        Me.Label107.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(502, 336)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(58, 13)
        Me.Label107.TabIndex = 143
        Me.Label107.Text = "Unit"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(502, 166)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(58, 13)
        Me.Label108.TabIndex = 145
        Me.Label108.Text = "Command"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(502, 268)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(58, 13)
        Me.Label109.TabIndex = 146
        Me.Label109.Text = "Command"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(502, 377)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(58, 13)
        Me.Label110.TabIndex = 147
        Me.Label110.Text = "Command"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(3, 30)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(19, 13)
        Me.Label118.TabIndex = 148
        Me.Label118.Text = "13"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(3, 132)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(19, 13)
        Me.Label119.TabIndex = 149
        Me.Label119.Text = "14"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(3, 234)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(19, 13)
        Me.Label120.TabIndex = 150
        Me.Label120.Text = "15"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(3, 336)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(19, 13)
        Me.Label121.TabIndex = 151
        Me.Label121.Text = "16"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TabControl3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(802, 472)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Scripts"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Controls.Add(Me.TabPage13)
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(789, 459)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel12)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(781, 433)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Script 1"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 5
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label147, 0, 8)
        Me.TableLayoutPanel12.Controls.Add(Me.Label141, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_1_minute, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_1_cmda, 3, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label135, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label136, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label138, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label137, 4, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label140, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label142, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.Label143, 0, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.Label144, 0, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.Label145, 0, 6)
        Me.TableLayoutPanel12.Controls.Add(Me.Label146, 0, 7)
        Me.TableLayoutPanel12.Controls.Add(Me.Label150, 0, 9)
        Me.TableLayoutPanel12.Controls.Add(Me.Label151, 0, 10)
        Me.TableLayoutPanel12.Controls.Add(Me.Label149, 0, 11)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_2_minute, 1, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_3_minute, 1, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_4_minute, 1, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_5_minute, 1, 6)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_7_minute, 1, 8)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_9_minute, 1, 10)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_8_minute, 1, 9)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_6_minute, 1, 7)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_10_minute, 1, 11)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_2_cmda, 3, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_3_cmda, 3, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_4_cmda, 3, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_5_cmda, 3, 6)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_6_cmda, 3, 7)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_7_cmda, 3, 8)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_8_cmda, 3, 9)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_9_cmda, 3, 10)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_10_cmda, 3, 11)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel12.Controls.Add(Me.script_1_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel12.Controls.Add(Me.Label134, 1, 0)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 19
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel12.TabIndex = 1
        '
        'Label147
        '
        Me.Label147.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(3, 218)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(29, 13)
        Me.Label147.TabIndex = 152
        Me.Label147.Text = "7"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(3, 38)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(29, 13)
        Me.Label141.TabIndex = 146
        Me.Label141.Text = "1"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_1_step_1_minute
        '
        Me.script_1_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_1_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_1_minute.Name = "script_1_step_1_minute"
        Me.script_1_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_1_minute.TabIndex = 137
        '
        'script_1_step_1_sekunde
        '
        Me.script_1_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_1_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_1_sekunde.Name = "script_1_step_1_sekunde"
        Me.script_1_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_1_sekunde.TabIndex = 138
        '
        'script_1_step_1_cmda
        '
        Me.script_1_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_1_cmda.FormattingEnabled = True
        Me.script_1_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_1_step_1_cmda.Name = "script_1_step_1_cmda"
        Me.script_1_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_1_cmda.TabIndex = 135
        '
        'script_1_step_1_cmdb
        '
        Me.script_1_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_1_cmdb.FormattingEnabled = True
        Me.script_1_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_1_step_1_cmdb.Name = "script_1_step_1_cmdb"
        Me.script_1_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_1_cmdb.TabIndex = 134
        '
        'Label135
        '
        Me.Label135.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(38, 16)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(54, 12)
        Me.Label135.TabIndex = 140
        Me.Label135.Text = "Minute"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(98, 16)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(54, 12)
        Me.Label136.TabIndex = 141
        Me.Label136.Text = "Sec."
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(158, 8)
        Me.Label138.Name = "Label138"
        Me.TableLayoutPanel12.SetRowSpan(Me.Label138, 2)
        Me.Label138.Size = New System.Drawing.Size(301, 13)
        Me.Label138.TabIndex = 143
        Me.Label138.Text = "Unit"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(465, 8)
        Me.Label137.Name = "Label137"
        Me.TableLayoutPanel12.SetRowSpan(Me.Label137, 2)
        Me.Label137.Size = New System.Drawing.Size(301, 13)
        Me.Label137.TabIndex = 142
        Me.Label137.Text = "Command"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(3, 8)
        Me.Label140.Name = "Label140"
        Me.TableLayoutPanel12.SetRowSpan(Me.Label140, 2)
        Me.Label140.Size = New System.Drawing.Size(29, 13)
        Me.Label140.TabIndex = 145
        Me.Label140.Text = "Step"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(3, 68)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(29, 13)
        Me.Label142.TabIndex = 147
        Me.Label142.Text = "2"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(3, 98)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(29, 13)
        Me.Label143.TabIndex = 148
        Me.Label143.Text = "3"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(3, 128)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(29, 13)
        Me.Label144.TabIndex = 149
        Me.Label144.Text = "4"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(3, 158)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(29, 13)
        Me.Label145.TabIndex = 150
        Me.Label145.Text = "5"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(3, 188)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(29, 13)
        Me.Label146.TabIndex = 151
        Me.Label146.Text = "6"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(3, 248)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(29, 13)
        Me.Label150.TabIndex = 155
        Me.Label150.Text = "8"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(3, 278)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(29, 13)
        Me.Label151.TabIndex = 156
        Me.Label151.Text = "9"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(3, 308)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(29, 13)
        Me.Label149.TabIndex = 154
        Me.Label149.Text = "10"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_1_step_2_minute
        '
        Me.script_1_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_1_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_2_minute.Name = "script_1_step_2_minute"
        Me.script_1_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_2_minute.TabIndex = 170
        '
        'script_1_step_3_minute
        '
        Me.script_1_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_1_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_3_minute.Name = "script_1_step_3_minute"
        Me.script_1_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_3_minute.TabIndex = 162
        '
        'script_1_step_4_minute
        '
        Me.script_1_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_1_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_4_minute.Name = "script_1_step_4_minute"
        Me.script_1_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_4_minute.TabIndex = 168
        '
        'script_1_step_5_minute
        '
        Me.script_1_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_1_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_5_minute.Name = "script_1_step_5_minute"
        Me.script_1_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_5_minute.TabIndex = 172
        '
        'script_1_step_7_minute
        '
        Me.script_1_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_1_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_7_minute.Name = "script_1_step_7_minute"
        Me.script_1_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_7_minute.TabIndex = 166
        '
        'script_1_step_9_minute
        '
        Me.script_1_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_1_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_9_minute.Name = "script_1_step_9_minute"
        Me.script_1_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_9_minute.TabIndex = 174
        '
        'script_1_step_2_sekunde
        '
        Me.script_1_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_1_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_2_sekunde.Name = "script_1_step_2_sekunde"
        Me.script_1_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_2_sekunde.TabIndex = 180
        '
        'script_1_step_8_minute
        '
        Me.script_1_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_1_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_8_minute.Name = "script_1_step_8_minute"
        Me.script_1_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_8_minute.TabIndex = 176
        '
        'script_1_step_3_sekunde
        '
        Me.script_1_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_1_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_3_sekunde.Name = "script_1_step_3_sekunde"
        Me.script_1_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_3_sekunde.TabIndex = 179
        '
        'script_1_step_4_sekunde
        '
        Me.script_1_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_1_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_4_sekunde.Name = "script_1_step_4_sekunde"
        Me.script_1_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_4_sekunde.TabIndex = 169
        '
        'script_1_step_6_minute
        '
        Me.script_1_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_1_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_6_minute.Name = "script_1_step_6_minute"
        Me.script_1_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_6_minute.TabIndex = 181
        '
        'script_1_step_5_sekunde
        '
        Me.script_1_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_1_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_5_sekunde.Name = "script_1_step_5_sekunde"
        Me.script_1_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_5_sekunde.TabIndex = 178
        '
        'script_1_step_8_sekunde
        '
        Me.script_1_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_1_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_8_sekunde.Name = "script_1_step_8_sekunde"
        Me.script_1_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_8_sekunde.TabIndex = 171
        '
        'script_1_step_7_sekunde
        '
        Me.script_1_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_1_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_7_sekunde.Name = "script_1_step_7_sekunde"
        Me.script_1_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_7_sekunde.TabIndex = 175
        '
        'script_1_step_6_sekunde
        '
        Me.script_1_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_1_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_6_sekunde.Name = "script_1_step_6_sekunde"
        Me.script_1_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_6_sekunde.TabIndex = 177
        '
        'script_1_step_10_minute
        '
        Me.script_1_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_1_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_10_minute.Name = "script_1_step_10_minute"
        Me.script_1_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_10_minute.TabIndex = 182
        '
        'script_1_step_10_sekunde
        '
        Me.script_1_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_1_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_10_sekunde.Name = "script_1_step_10_sekunde"
        Me.script_1_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_10_sekunde.TabIndex = 183
        '
        'script_1_step_9_sekunde
        '
        Me.script_1_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_1_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_1_step_9_sekunde.Name = "script_1_step_9_sekunde"
        Me.script_1_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_1_step_9_sekunde.TabIndex = 173
        '
        'script_1_step_2_cmda
        '
        Me.script_1_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_2_cmda.FormattingEnabled = True
        Me.script_1_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_1_step_2_cmda.Name = "script_1_step_2_cmda"
        Me.script_1_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_2_cmda.TabIndex = 185
        '
        'script_1_step_3_cmda
        '
        Me.script_1_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_3_cmda.FormattingEnabled = True
        Me.script_1_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_1_step_3_cmda.Name = "script_1_step_3_cmda"
        Me.script_1_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_3_cmda.TabIndex = 187
        '
        'script_1_step_4_cmda
        '
        Me.script_1_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_4_cmda.FormattingEnabled = True
        Me.script_1_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_1_step_4_cmda.Name = "script_1_step_4_cmda"
        Me.script_1_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_4_cmda.TabIndex = 188
        '
        'script_1_step_5_cmda
        '
        Me.script_1_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_5_cmda.FormattingEnabled = True
        Me.script_1_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_1_step_5_cmda.Name = "script_1_step_5_cmda"
        Me.script_1_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_5_cmda.TabIndex = 189
        '
        'script_1_step_6_cmda
        '
        Me.script_1_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_6_cmda.FormattingEnabled = True
        Me.script_1_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_1_step_6_cmda.Name = "script_1_step_6_cmda"
        Me.script_1_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_6_cmda.TabIndex = 184
        '
        'script_1_step_7_cmda
        '
        Me.script_1_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_7_cmda.FormattingEnabled = True
        Me.script_1_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_1_step_7_cmda.Name = "script_1_step_7_cmda"
        Me.script_1_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_7_cmda.TabIndex = 186
        '
        'script_1_step_8_cmda
        '
        Me.script_1_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_8_cmda.FormattingEnabled = True
        Me.script_1_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_1_step_8_cmda.Name = "script_1_step_8_cmda"
        Me.script_1_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_8_cmda.TabIndex = 191
        '
        'script_1_step_9_cmda
        '
        Me.script_1_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_9_cmda.FormattingEnabled = True
        Me.script_1_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_1_step_9_cmda.Name = "script_1_step_9_cmda"
        Me.script_1_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_9_cmda.TabIndex = 190
        '
        'script_1_step_10_cmda
        '
        Me.script_1_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_10_cmda.FormattingEnabled = True
        Me.script_1_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_1_step_10_cmda.Name = "script_1_step_10_cmda"
        Me.script_1_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_10_cmda.TabIndex = 192
        '
        'script_1_step_2_cmdb
        '
        Me.script_1_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_2_cmdb.FormattingEnabled = True
        Me.script_1_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_1_step_2_cmdb.Name = "script_1_step_2_cmdb"
        Me.script_1_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_2_cmdb.TabIndex = 200
        '
        'script_1_step_3_cmdb
        '
        Me.script_1_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_3_cmdb.FormattingEnabled = True
        Me.script_1_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_1_step_3_cmdb.Name = "script_1_step_3_cmdb"
        Me.script_1_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_3_cmdb.TabIndex = 197
        '
        'script_1_step_4_cmdb
        '
        Me.script_1_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_4_cmdb.FormattingEnabled = True
        Me.script_1_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_1_step_4_cmdb.Name = "script_1_step_4_cmdb"
        Me.script_1_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_4_cmdb.TabIndex = 193
        '
        'script_1_step_5_cmdb
        '
        Me.script_1_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_5_cmdb.FormattingEnabled = True
        Me.script_1_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_1_step_5_cmdb.Name = "script_1_step_5_cmdb"
        Me.script_1_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_5_cmdb.TabIndex = 195
        '
        'script_1_step_6_cmdb
        '
        Me.script_1_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_6_cmdb.FormattingEnabled = True
        Me.script_1_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_1_step_6_cmdb.Name = "script_1_step_6_cmdb"
        Me.script_1_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_6_cmdb.TabIndex = 198
        '
        'script_1_step_7_cmdb
        '
        Me.script_1_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_7_cmdb.FormattingEnabled = True
    End Sub
End Class
