Partial Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'inputmask_7_shift
        '
        Me.inputmask_7_shift.Location = New System.Drawing.Point(37, 228)
        Me.inputmask_7_shift.MultiColumn = True
        Me.inputmask_7_shift.Name = "inputmask_7_shift"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_7_shift, 2)
        Me.inputmask_7_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_7_shift.TabIndex = 126
        '
        'inputmask_7_falling
        '
        Me.inputmask_7_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_7_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_7_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_7_falling.CheckOnClick = True
        Me.inputmask_7_falling.ColumnWidth = 60
        Me.inputmask_7_falling.Location = New System.Drawing.Point(196, 228)
        Me.inputmask_7_falling.MultiColumn = True
        Me.inputmask_7_falling.Name = "inputmask_7_falling"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_7_falling, 2)
        Me.inputmask_7_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_7_falling.TabIndex = 127
        '
        'inputmask_7_rising
        '
        Me.inputmask_7_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_7_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_7_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_7_rising.CheckOnClick = True
        Me.inputmask_7_rising.ColumnWidth = 60
        Me.inputmask_7_rising.Location = New System.Drawing.Point(354, 228)
        Me.inputmask_7_rising.MultiColumn = True
        Me.inputmask_7_rising.Name = "inputmask_7_rising"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_7_rising, 2)
        Me.inputmask_7_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_7_rising.TabIndex = 128
        '
        'inputmask_5_cmda
        '
        Me.inputmask_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_5_cmda.FormattingEnabled = True
        Me.inputmask_5_cmda.Location = New System.Drawing.Point(566, 26)
        Me.inputmask_5_cmda.Name = "inputmask_5_cmda"
        Me.inputmask_5_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_5_cmda.TabIndex = 132
        '
        'inputmask_5_cmdb
        '
        Me.inputmask_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_5_cmdb.FormattingEnabled = True
        Me.inputmask_5_cmdb.Location = New System.Drawing.Point(566, 60)
        Me.inputmask_5_cmdb.Name = "inputmask_5_cmdb"
        Me.inputmask_5_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_5_cmdb.TabIndex = 133
        '
        'inputmask_6_cmda
        '
        Me.inputmask_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_6_cmda.FormattingEnabled = True
        Me.inputmask_6_cmda.Location = New System.Drawing.Point(566, 128)
        Me.inputmask_6_cmda.Name = "inputmask_6_cmda"
        Me.inputmask_6_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_6_cmda.TabIndex = 134
        '
        'inputmask_6_cmdb
        '
        Me.inputmask_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_6_cmdb.FormattingEnabled = True
        Me.inputmask_6_cmdb.Location = New System.Drawing.Point(566, 162)
        Me.inputmask_6_cmdb.Name = "inputmask_6_cmdb"
        Me.inputmask_6_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_6_cmdb.TabIndex = 135
        '
        'inputmask_7_cmda
        '
        Me.inputmask_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_7_cmda.FormattingEnabled = True
        Me.inputmask_7_cmda.Location = New System.Drawing.Point(566, 230)
        Me.inputmask_7_cmda.Name = "inputmask_7_cmda"
        Me.inputmask_7_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_7_cmda.TabIndex = 136
        '
        'inputmask_7_cmdb
        '
        Me.inputmask_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_7_cmdb.FormattingEnabled = True
        Me.inputmask_7_cmdb.Location = New System.Drawing.Point(566, 264)
        Me.inputmask_7_cmdb.Name = "inputmask_7_cmdb"
        Me.inputmask_7_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_7_cmdb.TabIndex = 137
        '
        'inputmask_8_cmda
        '
        Me.inputmask_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_8_cmda.FormattingEnabled = True
        Me.inputmask_8_cmda.Location = New System.Drawing.Point(566, 332)
        Me.inputmask_8_cmda.Name = "inputmask_8_cmda"
        Me.inputmask_8_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_8_cmda.TabIndex = 138
        '
        'inputmask_8_cmdb
        '
        Me.inputmask_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_8_cmdb.FormattingEnabled = True
        Me.inputmask_8_cmdb.Location = New System.Drawing.Point(566, 373)
        Me.inputmask_8_cmdb.Name = "inputmask_8_cmdb"
        Me.inputmask_8_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_8_cmdb.TabIndex = 139
        '
        'Label81
        '
        Me.Label81.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(502, 30)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(58, 13)
        Me.Label81.TabIndex = 140
        Me.Label81.Text = "Unit"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(502, 64)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(58, 13)
        Me.Label82.TabIndex = 141
        Me.Label82.Text = "Command"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(502, 132)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(58, 13)
        Me.Label83.TabIndex = 144
        Me.Label83.Text = "Unit"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(502, 234)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(58, 13)
        Me.Label84.TabIndex = 142
        Me.Label84.Text = "Unit"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label85
        '
        Me.Label85.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(502, 336)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(58, 13)
        Me.Label85.TabIndex = 143
        Me.Label85.Text = "Unit"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Me.Label86.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(502, 166)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(58, 13)
        Me.Label86.TabIndex = 145
        Me.Label86.Text = "Command"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(502, 268)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(58, 13)
        Me.Label87.TabIndex = 146
        Me.Label87.Text = "Command"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(502, 377)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(58, 13)
        Me.Label88.TabIndex = 147
        Me.Label88.Text = "Command"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label128
        '
        Me.Label128.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(3, 30)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(19, 13)
        Me.Label128.TabIndex = 153
        Me.Label128.Text = "5"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(3, 132)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(19, 13)
        Me.Label129.TabIndex = 154
        Me.Label129.Text = "6"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(3, 234)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(19, 13)
        Me.Label127.TabIndex = 152
        Me.Label127.Text = "7"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(3, 336)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(19, 13)
        Me.Label126.TabIndex = 151
        Me.Label126.Text = "8"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel10)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(783, 436)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "9 .. 12"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 6
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 158.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_12_rising, 3, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_12_falling, 2, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_12_shift, 1, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_9_falling, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label89, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_9_shift, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label90, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label91, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_9_rising, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_10_shift, 1, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_10_falling, 2, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_10_rising, 3, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_11_shift, 1, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_11_falling, 2, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_11_rising, 3, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_9_cmda, 5, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_9_cmdb, 5, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_10_cmda, 5, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_10_cmdb, 5, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_11_cmda, 5, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_11_cmdb, 5, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_12_cmda, 5, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.inputmask_12_cmdb, 5, 11)
        Me.TableLayoutPanel10.Controls.Add(Me.Label92, 4, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label93, 4, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label94, 4, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Label95, 4, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.Label96, 4, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.Label97, 4, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Label98, 4, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.Label99, 4, 11)
        Me.TableLayoutPanel10.Controls.Add(Me.Label122, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label123, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Label124, 0, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.Label125, 0, 10)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 13
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(777, 435)
        Me.TableLayoutPanel10.TabIndex = 3
        '
        'inputmask_12_rising
        '
        Me.inputmask_12_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_12_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_12_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_12_rising.CheckOnClick = True
        Me.inputmask_12_rising.ColumnWidth = 60
        Me.inputmask_12_rising.Location = New System.Drawing.Point(354, 337)
        Me.inputmask_12_rising.MultiColumn = True
        Me.inputmask_12_rising.Name = "inputmask_12_rising"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_12_rising, 2)
        Me.inputmask_12_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_12_rising.TabIndex = 131
        '
        'inputmask_12_falling
        '
        Me.inputmask_12_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_12_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_12_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_12_falling.CheckOnClick = True
        Me.inputmask_12_falling.ColumnWidth = 60
        Me.inputmask_12_falling.Location = New System.Drawing.Point(196, 337)
        Me.inputmask_12_falling.MultiColumn = True
        Me.inputmask_12_falling.Name = "inputmask_12_falling"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_12_falling, 2)
        Me.inputmask_12_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_12_falling.TabIndex = 130
        '
        'inputmask_12_shift
        '
        Me.inputmask_12_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_12_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_12_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_12_shift.CheckOnClick = True
        Me.inputmask_12_shift.ColumnWidth = 60
        Me.inputmask_12_shift.Location = New System.Drawing.Point(37, 337)
        Me.inputmask_12_shift.MultiColumn = True
        Me.inputmask_12_shift.Name = "inputmask_12_shift"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_12_shift, 2)
        Me.inputmask_12_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_12_shift.TabIndex = 129
        '
        'inputmask_9_falling
        '
        Me.inputmask_9_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_9_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_9_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_9_falling.CheckOnClick = True
        Me.inputmask_9_falling.ColumnWidth = 60
        Me.inputmask_9_falling.Location = New System.Drawing.Point(196, 24)
        Me.inputmask_9_falling.MultiColumn = True
        Me.inputmask_9_falling.Name = "inputmask_9_falling"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_9_falling, 2)
        Me.inputmask_9_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_9_falling.TabIndex = 2
        '
        'Label89
        '
        Me.Label89.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(28, 3)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(152, 13)
        Me.Label89.TabIndex = 117
        Me.Label89.Text = "Shift"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_9_shift
        '
        Me.inputmask_9_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_9_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_9_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_9_shift.CheckOnClick = True
        Me.inputmask_9_shift.ColumnWidth = 60
        Me.inputmask_9_shift.Location = New System.Drawing.Point(37, 24)
        Me.inputmask_9_shift.MultiColumn = True
        Me.inputmask_9_shift.Name = "inputmask_9_shift"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_9_shift, 2)
        Me.inputmask_9_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_9_shift.TabIndex = 1
        '
        'Label90
        '
        Me.Label90.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(186, 3)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(154, 13)
        Me.Label90.TabIndex = 118
        Me.Label90.Text = "Falling"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(346, 3)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(150, 13)
        Me.Label91.TabIndex = 119
        Me.Label91.Text = "Rising"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_9_rising
        '
        Me.inputmask_9_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_9_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_9_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_9_rising.CheckOnClick = True
        Me.inputmask_9_rising.ColumnWidth = 60
        Me.inputmask_9_rising.Location = New System.Drawing.Point(354, 24)
        Me.inputmask_9_rising.MultiColumn = True
        Me.inputmask_9_rising.Name = "inputmask_9_rising"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_9_rising, 2)
        Me.inputmask_9_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_9_rising.TabIndex = 122
        '
        'inputmask_10_shift
        '
        Me.inputmask_10_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_10_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_10_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_10_shift.CheckOnClick = True
        Me.inputmask_10_shift.ColumnWidth = 60
        Me.inputmask_10_shift.Location = New System.Drawing.Point(37, 126)
        Me.inputmask_10_shift.MultiColumn = True
        Me.inputmask_10_shift.Name = "inputmask_10_shift"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_10_shift, 2)
        Me.inputmask_10_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_10_shift.TabIndex = 123
        '
        'inputmask_10_falling
        '
        Me.inputmask_10_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_10_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_10_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_10_falling.CheckOnClick = True
        Me.inputmask_10_falling.ColumnWidth = 60
        Me.inputmask_10_falling.Location = New System.Drawing.Point(196, 126)
        Me.inputmask_10_falling.MultiColumn = True
        Me.inputmask_10_falling.Name = "inputmask_10_falling"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_10_falling, 2)
        Me.inputmask_10_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_10_falling.TabIndex = 124
        '
        'inputmask_10_rising
        '
        Me.inputmask_10_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_10_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_10_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_10_rising.CheckOnClick = True
        Me.inputmask_10_rising.ColumnWidth = 60
        Me.inputmask_10_rising.Location = New System.Drawing.Point(354, 126)
        Me.inputmask_10_rising.MultiColumn = True
        Me.inputmask_10_rising.Name = "inputmask_10_rising"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_10_rising, 2)
        Me.inputmask_10_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_10_rising.TabIndex = 125
        '
        'inputmask_11_shift
        '
        Me.inputmask_11_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_11_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_11_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_11_shift.CheckOnClick = True
        Me.inputmask_11_shift.ColumnWidth = 60
        Me.inputmask_11_shift.Location = New System.Drawing.Point(37, 228)
        Me.inputmask_11_shift.MultiColumn = True
        Me.inputmask_11_shift.Name = "inputmask_11_shift"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_11_shift, 2)
        Me.inputmask_11_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_11_shift.TabIndex = 126
        '
        'inputmask_11_falling
        '
        Me.inputmask_11_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_11_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_11_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_11_falling.CheckOnClick = True
        Me.inputmask_11_falling.ColumnWidth = 60
        Me.inputmask_11_falling.Location = New System.Drawing.Point(196, 228)
        Me.inputmask_11_falling.MultiColumn = True
        Me.inputmask_11_falling.Name = "inputmask_11_falling"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_11_falling, 2)
        Me.inputmask_11_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_11_falling.TabIndex = 127
        '
        'inputmask_11_rising
        '
        Me.inputmask_11_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_11_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_11_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_11_rising.CheckOnClick = True
        Me.inputmask_11_rising.ColumnWidth = 60
        Me.inputmask_11_rising.Location = New System.Drawing.Point(354, 228)
        Me.inputmask_11_rising.MultiColumn = True
        Me.inputmask_11_rising.Name = "inputmask_11_rising"
        Me.TableLayoutPanel10.SetRowSpan(Me.inputmask_11_rising, 2)
        Me.inputmask_11_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_11_rising.TabIndex = 128
        '
        'inputmask_9_cmda
        '
        Me.inputmask_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_9_cmda.FormattingEnabled = True
        Me.inputmask_9_cmda.Location = New System.Drawing.Point(566, 26)
        Me.inputmask_9_cmda.Name = "inputmask_9_cmda"
        Me.inputmask_9_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_9_cmda.TabIndex = 132
        '
        'inputmask_9_cmdb
        '
        Me.inputmask_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_9_cmdb.FormattingEnabled = True
        Me.inputmask_9_cmdb.Location = New System.Drawing.Point(566, 60)
        Me.inputmask_9_cmdb.Name = "inputmask_9_cmdb"
        Me.inputmask_9_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_9_cmdb.TabIndex = 133
        '
        'inputmask_10_cmda
        '
        Me.inputmask_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_10_cmda.FormattingEnabled = True
        Me.inputmask_10_cmda.Location = New System.Drawing.Point(566, 128)
        Me.inputmask_10_cmda.Name = "inputmask_10_cmda"
        Me.inputmask_10_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_10_cmda.TabIndex = 134
        '
        'inputmask_10_cmdb
        '
        Me.inputmask_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_10_cmdb.FormattingEnabled = True
        Me.inputmask_10_cmdb.Location = New System.Drawing.Point(566, 162)
        Me.inputmask_10_cmdb.Name = "inputmask_10_cmdb"
        Me.inputmask_10_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_10_cmdb.TabIndex = 135
        '
        'inputmask_11_cmda
        '
        Me.inputmask_11_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_11_cmda.FormattingEnabled = True
        Me.inputmask_11_cmda.Location = New System.Drawing.Point(566, 230)
        Me.inputmask_11_cmda.Name = "inputmask_11_cmda"
        Me.inputmask_11_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_11_cmda.TabIndex = 136
        '
        'inputmask_11_cmdb
        '
        Me.inputmask_11_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_11_cmdb.FormattingEnabled = True
        Me.inputmask_11_cmdb.Location = New System.Drawing.Point(566, 264)
        Me.inputmask_11_cmdb.Name = "inputmask_11_cmdb"
        Me.inputmask_11_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_11_cmdb.TabIndex = 137
        '
        'inputmask_12_cmda
        '
        Me.inputmask_12_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_12_cmda.FormattingEnabled = True
        Me.inputmask_12_cmda.Location = New System.Drawing.Point(566, 332)
        Me.inputmask_12_cmda.Name = "inputmask_12_cmda"
        Me.inputmask_12_cmda.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_12_cmda.TabIndex = 138
        '
        'inputmask_12_cmdb
        '
        Me.inputmask_12_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_12_cmdb.FormattingEnabled = True
        Me.inputmask_12_cmdb.Location = New System.Drawing.Point(566, 373)
        Me.inputmask_12_cmdb.Name = "inputmask_12_cmdb"
        Me.inputmask_12_cmdb.Size = New System.Drawing.Size(208, 21)
        Me.inputmask_12_cmdb.TabIndex = 139
        '
        'Label92
        '
        Me.Label92.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(502, 30)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(58, 13)
        Me.Label92.TabIndex = 140
        Me.Label92.Text = "Unit"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(502, 64)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(58, 13)
        Me.Label93.TabIndex = 141
        Me.Label93.Text = "Command"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Me.Label94.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(502, 132)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(58, 13)
        Me.Label94.TabIndex = 144
        Me.Label94.Text = "Unit"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(502, 234)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(58, 13)
        Me.Label95.TabIndex = 142
        Me.Label95.Text = "Unit"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label96
        '
        Me.Label96.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(502, 336)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(58, 13)
        Me.Label96.TabIndex = 143
        Me.Label96.Text = "Unit"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label97
        '
        Me.Label97.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(502, 166)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(58, 13)
        Me.Label97.TabIndex = 145
        Me.Label97.Text = "Command"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Me.Label98.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(502, 268)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(58, 13)
        Me.Label98.TabIndex = 146
        Me.Label98.Text = "Command"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(502, 377)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(58, 13)
        Me.Label99.TabIndex = 147
        Me.Label99.Text = "Command"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label122
        '
        Me.Label122.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(3, 30)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(19, 13)
        Me.Label122.TabIndex = 151
        Me.Label122.Text = "9"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(3, 132)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(19, 13)
        Me.Label123.TabIndex = 152
        Me.Label123.Text = "10"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(3, 234)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(19, 13)
        Me.Label124.TabIndex = 153
        Me.Label124.Text = "11"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(3, 336)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(19, 13)
        Me.Label125.TabIndex = 154
        Me.Label125.Text = "12"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TableLayoutPanel11)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(783, 436)
        Me.TabPage9.TabIndex = 3
        Me.TabPage9.Text = "13 .. 16"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 6
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 158.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_16_rising, 3, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_16_falling, 2, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_16_shift, 1, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_13_falling, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label100, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_13_shift, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label101, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label102, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_13_rising, 3, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_14_shift, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_14_falling, 2, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_14_rising, 3, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_15_shift, 1, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_15_falling, 2, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_15_rising, 3, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_13_cmda, 5, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_13_cmdb, 5, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_14_cmda, 5, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_14_cmdb, 5, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_15_cmda, 5, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_15_cmdb, 5, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_16_cmda, 5, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.inputmask_16_cmdb, 5, 11)
        Me.TableLayoutPanel11.Controls.Add(Me.Label103, 4, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label104, 4, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label105, 4, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label106, 4, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label107, 4, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.Label108, 4, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Label109, 4, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.Label110, 4, 11)
        Me.TableLayoutPanel11.Controls.Add(Me.Label118, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label119, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label120, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label121, 0, 10)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 13
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(777, 435)
        Me.TableLayoutPanel11.TabIndex = 3
        '
        'inputmask_16_rising
        '
        Me.inputmask_16_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_16_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_16_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_16_rising.CheckOnClick = True
        Me.inputmask_16_rising.ColumnWidth = 60
        Me.inputmask_16_rising.Location = New System.Drawing.Point(354, 337)
        Me.inputmask_16_rising.MultiColumn = True
        Me.inputmask_16_rising.Name = "inputmask_16_rising"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_16_rising, 2)
        Me.inputmask_16_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_16_rising.TabIndex = 131
        '
        'inputmask_16_falling
        '
        Me.inputmask_16_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_16_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_16_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_16_falling.CheckOnClick = True
        Me.inputmask_16_falling.ColumnWidth = 60
        Me.inputmask_16_falling.Location = New System.Drawing.Point(196, 337)
        Me.inputmask_16_falling.MultiColumn = True
        Me.inputmask_16_falling.Name = "inputmask_16_falling"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_16_falling, 2)
        Me.inputmask_16_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_16_falling.TabIndex = 130
        '
        'inputmask_16_shift
        '
        Me.inputmask_16_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_16_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_16_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_16_shift.CheckOnClick = True
        Me.inputmask_16_shift.ColumnWidth = 60
        Me.inputmask_16_shift.Location = New System.Drawing.Point(37, 337)
        Me.inputmask_16_shift.MultiColumn = True
        Me.inputmask_16_shift.Name = "inputmask_16_shift"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_16_shift, 2)
        Me.inputmask_16_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_16_shift.TabIndex = 129
        '
        'inputmask_13_falling
        '
        Me.inputmask_13_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_13_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_13_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_13_falling.CheckOnClick = True
        Me.inputmask_13_falling.ColumnWidth = 60
        Me.inputmask_13_falling.Location = New System.Drawing.Point(196, 24)
        Me.inputmask_13_falling.MultiColumn = True
        Me.inputmask_13_falling.Name = "inputmask_13_falling"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_13_falling, 2)
        Me.inputmask_13_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_13_falling.TabIndex = 2
        '
        'Label100
        '
        Me.Label100.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(28, 3)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(152, 13)
        Me.Label100.TabIndex = 117
        Me.Label100.Text = "Shift"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_13_shift
        '
        Me.inputmask_13_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_13_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_13_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_13_shift.CheckOnClick = True
        Me.inputmask_13_shift.ColumnWidth = 60
        Me.inputmask_13_shift.Location = New System.Drawing.Point(37, 24)
        Me.inputmask_13_shift.MultiColumn = True
        Me.inputmask_13_shift.Name = "inputmask_13_shift"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_13_shift, 2)
        Me.inputmask_13_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_13_shift.TabIndex = 1
        '
        'Label101
        '
        Me.Label101.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(186, 3)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(154, 13)
        Me.Label101.TabIndex = 118
        Me.Label101.Text = "Falling"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(346, 3)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(150, 13)
        Me.Label102.TabIndex = 119
        Me.Label102.Text = "Rising"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_13_rising
        '
        Me.inputmask_13_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_13_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_13_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_13_rising.CheckOnClick = True
        Me.inputmask_13_rising.ColumnWidth = 60
        Me.inputmask_13_rising.Location = New System.Drawing.Point(354, 24)
        Me.inputmask_13_rising.MultiColumn = True
        Me.inputmask_13_rising.Name = "inputmask_13_rising"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_13_rising, 2)
        Me.inputmask_13_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_13_rising.TabIndex = 122
        '
        'inputmask_14_shift
        '
        Me.inputmask_14_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_14_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_14_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_14_shift.CheckOnClick = True
        Me.inputmask_14_shift.ColumnWidth = 60
        Me.inputmask_14_shift.Location = New System.Drawing.Point(37, 126)
        Me.inputmask_14_shift.MultiColumn = True
        Me.inputmask_14_shift.Name = "inputmask_14_shift"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_14_shift, 2)
        Me.inputmask_14_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_14_shift.TabIndex = 123
        '
        'inputmask_14_falling
        '
        Me.inputmask_14_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_14_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_14_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_14_falling.CheckOnClick = True
        Me.inputmask_14_falling.ColumnWidth = 60
        Me.inputmask_14_falling.Location = New System.Drawing.Point(196, 126)
        Me.inputmask_14_falling.MultiColumn = True
        Me.inputmask_14_falling.Name = "inputmask_14_falling"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_14_falling, 2)
        Me.inputmask_14_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_14_falling.TabIndex = 124
        '
        'inputmask_14_rising
        '
        Me.inputmask_14_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_14_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_14_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_14_rising.CheckOnClick = True
        Me.inputmask_14_rising.ColumnWidth = 60
        Me.inputmask_14_rising.Location = New System.Drawing.Point(354, 126)
        Me.inputmask_14_rising.MultiColumn = True
        Me.inputmask_14_rising.Name = "inputmask_14_rising"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_14_rising, 2)
        Me.inputmask_14_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_14_rising.TabIndex = 125
        '
        'inputmask_15_shift
        '
        Me.inputmask_15_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_15_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_15_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_15_shift.CheckOnClick = True
        Me.inputmask_15_shift.ColumnWidth = 60
        Me.inputmask_15_shift.Location = New System.Drawing.Point(37, 228)
        Me.inputmask_15_shift.MultiColumn = True
        Me.inputmask_15_shift.Name = "inputmask_15_shift"
        Me.TableLayoutPanel11.SetRowSpan(Me.inputmask_15_shift, 2)
    End Sub

End Class
