Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'sequence_7_freitag
        '
        Me.sequence_7_freitag.Location = New System.Drawing.Point(494, 228)
        Me.sequence_7_freitag.Name = "sequence_7_freitag"
        Me.sequence_7_freitag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_7_freitag.TabIndex = 236
        Me.sequence_7_freitag.UseVisualStyleBackColor = True
        '
        'sequence_7_samstag
        '
        Me.sequence_7_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_7_samstag.AutoSize = True
        Me.sequence_7_samstag.Location = New System.Drawing.Point(521, 228)
        Me.sequence_7_samstag.Name = "sequence_7_samstag"
        Me.sequence_7_samstag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_7_samstag.TabIndex = 238
        Me.sequence_7_samstag.UseVisualStyleBackColor = True
        '
        'sequence_7_sonntag
        '
        Me.sequence_7_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_7_sonntag.AutoSize = True
        Me.sequence_7_sonntag.Location = New System.Drawing.Point(548, 228)
        Me.sequence_7_sonntag.Name = "sequence_7_sonntag"
        Me.sequence_7_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_7_sonntag.TabIndex = 221
        Me.sequence_7_sonntag.UseVisualStyleBackColor = True
        '
        'sequence_8_montag
        '
        Me.sequence_8_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_montag.AutoSize = True
        Me.sequence_8_montag.Location = New System.Drawing.Point(386, 258)
        Me.sequence_8_montag.Name = "sequence_8_montag"
        Me.sequence_8_montag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_montag.TabIndex = 240
        Me.sequence_8_montag.UseVisualStyleBackColor = True
        '
        'sequence_8_dienstag
        '
        Me.sequence_8_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_dienstag.AutoSize = True
        Me.sequence_8_dienstag.Location = New System.Drawing.Point(413, 258)
        Me.sequence_8_dienstag.Name = "sequence_8_dienstag"
        Me.sequence_8_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_dienstag.TabIndex = 241
        Me.sequence_8_dienstag.UseVisualStyleBackColor = True
        '
        'sequence_8_mittwoch
        '
        Me.sequence_8_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_mittwoch.AutoSize = True
        Me.sequence_8_mittwoch.Location = New System.Drawing.Point(440, 258)
        Me.sequence_8_mittwoch.Name = "sequence_8_mittwoch"
        Me.sequence_8_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_mittwoch.TabIndex = 239
        Me.sequence_8_mittwoch.UseVisualStyleBackColor = True
        '
        'sequence_8_donnerstag
        '
        Me.sequence_8_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_donnerstag.AutoSize = True
        Me.sequence_8_donnerstag.Location = New System.Drawing.Point(467, 258)
        Me.sequence_8_donnerstag.Name = "sequence_8_donnerstag"
        Me.sequence_8_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_donnerstag.TabIndex = 242
        Me.sequence_8_donnerstag.UseVisualStyleBackColor = True
        '
        'sequence_8_freitag
        '
        Me.sequence_8_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_freitag.AutoSize = True
        Me.sequence_8_freitag.Location = New System.Drawing.Point(494, 258)
        Me.sequence_8_freitag.Name = "sequence_8_freitag"
        Me.sequence_8_freitag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_freitag.TabIndex = 237
        Me.sequence_8_freitag.UseVisualStyleBackColor = True
        '
        'sequence_8_samstag
        '
        Me.sequence_8_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_samstag.AutoSize = True
        Me.sequence_8_samstag.Location = New System.Drawing.Point(521, 258)
        Me.sequence_8_samstag.Name = "sequence_8_samstag"
        Me.sequence_8_samstag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_samstag.TabIndex = 234
        Me.sequence_8_samstag.UseVisualStyleBackColor = True
        '
        'sequence_8_sonntag
        '
        Me.sequence_8_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_sonntag.AutoSize = True
        Me.sequence_8_sonntag.Location = New System.Drawing.Point(548, 258)
        Me.sequence_8_sonntag.Name = "sequence_8_sonntag"
        Me.sequence_8_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_sonntag.TabIndex = 235
        Me.sequence_8_sonntag.UseVisualStyleBackColor = True
        '
        'sequence_2_cmda
        '
        Me.sequence_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_2_cmda.FormattingEnabled = True
        Me.sequence_2_cmda.Location = New System.Drawing.Point(572, 74)
        Me.sequence_2_cmda.Name = "sequence_2_cmda"
        Me.sequence_2_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_2_cmda.TabIndex = 244
        '
        'sequence_2_cmdb
        '
        Me.sequence_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_2_cmdb.FormattingEnabled = True
        Me.sequence_2_cmdb.Location = New System.Drawing.Point(672, 74)
        Me.sequence_2_cmdb.Name = "sequence_2_cmdb"
        Me.sequence_2_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_2_cmdb.TabIndex = 243
        '
        'sequence_3_cmda
        '
        Me.sequence_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_3_cmda.FormattingEnabled = True
        Me.sequence_3_cmda.Location = New System.Drawing.Point(572, 104)
        Me.sequence_3_cmda.Name = "sequence_3_cmda"
        Me.sequence_3_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_3_cmda.TabIndex = 261
        '
        'sequence_3_cmdb
        '
        Me.sequence_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_3_cmdb.FormattingEnabled = True
        Me.sequence_3_cmdb.Location = New System.Drawing.Point(672, 104)
        Me.sequence_3_cmdb.Name = "sequence_3_cmdb"
        Me.sequence_3_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_3_cmdb.TabIndex = 260
        '
        'sequence_4_cmda
        '
        Me.sequence_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_4_cmda.FormattingEnabled = True
        Me.sequence_4_cmda.Location = New System.Drawing.Point(572, 134)
        Me.sequence_4_cmda.Name = "sequence_4_cmda"
        Me.sequence_4_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_4_cmda.TabIndex = 259
        '
        'sequence_4_cmdb
        '
        Me.sequence_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_4_cmdb.FormattingEnabled = True
        Me.sequence_4_cmdb.Location = New System.Drawing.Point(672, 134)
        Me.sequence_4_cmdb.Name = "sequence_4_cmdb"
        Me.sequence_4_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_4_cmdb.TabIndex = 255
        '
        'sequence_5_cmda
        '
        Me.sequence_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_5_cmda.FormattingEnabled = True
        Me.sequence_5_cmda.Location = New System.Drawing.Point(572, 164)
        Me.sequence_5_cmda.Name = "sequence_5_cmda"
        Me.sequence_5_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_5_cmda.TabIndex = 258
        '
        'sequence_5_cmdb
        '
        Me.sequence_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_5_cmdb.FormattingEnabled = True
        Me.sequence_5_cmdb.Location = New System.Drawing.Point(672, 164)
        Me.sequence_5_cmdb.Name = "sequence_5_cmdb"
        Me.sequence_5_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_5_cmdb.TabIndex = 262
        '
        'sequence_6_cmda
        '
        Me.sequence_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_6_cmda.FormattingEnabled = True
        Me.sequence_6_cmda.Location = New System.Drawing.Point(572, 194)
        Me.sequence_6_cmda.Name = "sequence_6_cmda"
        Me.sequence_6_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_6_cmda.TabIndex = 252
        '
        'sequence_6_cmdb
        '
        Me.sequence_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_6_cmdb.FormattingEnabled = True
        Me.sequence_6_cmdb.Location = New System.Drawing.Point(672, 194)
        Me.sequence_6_cmdb.Name = "sequence_6_cmdb"
        Me.sequence_6_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_6_cmdb.TabIndex = 251
        '
        'sequence_7_cmda
        '
        Me.sequence_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_7_cmda.FormattingEnabled = True
        Me.sequence_7_cmda.Location = New System.Drawing.Point(572, 224)
        Me.sequence_7_cmda.Name = "sequence_7_cmda"
        Me.sequence_7_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_7_cmda.TabIndex = 254
        '
        'sequence_8_cmda
        '
        Me.sequence_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_8_cmda.FormattingEnabled = True
        Me.sequence_8_cmda.Location = New System.Drawing.Point(572, 254)
        Me.sequence_8_cmda.Name = "sequence_8_cmda"
        Me.sequence_8_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_8_cmda.TabIndex = 250
        '
        'sequence_7_cmdb
        '
        Me.sequence_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_7_cmdb.FormattingEnabled = True
        Me.sequence_7_cmdb.Location = New System.Drawing.Point(672, 224)
        Me.sequence_7_cmdb.Name = "sequence_7_cmdb"
        Me.sequence_7_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_7_cmdb.TabIndex = 253
        '
        'sequence_8_cmdb
        '
        Me.sequence_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_8_cmdb.FormattingEnabled = True
        Me.sequence_8_cmdb.Location = New System.Drawing.Point(672, 254)
        Me.sequence_8_cmdb.Name = "sequence_8_cmdb"
        Me.sequence_8_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_8_cmdb.TabIndex = 249
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TabControl2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(802, 472)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Inputs"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Location = New System.Drawing.Point(4, 4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(791, 462)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel8)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(783, 436)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "1 .. 4"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 6
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 158.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_4_rising, 3, 10)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_4_falling, 2, 10)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_4_shift, 1, 10)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_1_falling, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label52, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_1_shift, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label54, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label56, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_1_rising, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_2_shift, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_2_falling, 2, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_2_rising, 3, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_3_shift, 1, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_3_falling, 2, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_3_rising, 3, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_1_cmda, 5, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_1_cmdb, 5, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_2_cmda, 5, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_2_cmdb, 5, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_3_cmda, 5, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_3_cmdb, 5, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_4_cmda, 5, 10)
        Me.TableLayoutPanel8.Controls.Add(Me.inputmask_4_cmdb, 5, 11)
        Me.TableLayoutPanel8.Controls.Add(Me.Label70, 4, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label71, 4, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label74, 4, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label72, 4, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.Label73, 4, 10)
        Me.TableLayoutPanel8.Controls.Add(Me.Label75, 4, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label76, 4, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.Label77, 4, 11)
        Me.TableLayoutPanel8.Controls.Add(Me.Label130, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label131, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label132, 0, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.Label133, 0, 10)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 13
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(777, 435)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'inputmask_4_rising
        '
        Me.inputmask_4_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_4_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_4_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_4_rising.CheckOnClick = True
        Me.inputmask_4_rising.ColumnWidth = 60
        Me.inputmask_4_rising.Location = New System.Drawing.Point(349, 337)
        Me.inputmask_4_rising.MultiColumn = True
        Me.inputmask_4_rising.Name = "inputmask_4_rising"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_4_rising, 2)
        Me.inputmask_4_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_4_rising.TabIndex = 131
        '
        'inputmask_4_falling
        '
        Me.inputmask_4_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_4_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_4_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_4_falling.CheckOnClick = True
        Me.inputmask_4_falling.ColumnWidth = 60
        Me.inputmask_4_falling.Location = New System.Drawing.Point(191, 337)
        Me.inputmask_4_falling.MultiColumn = True
        Me.inputmask_4_falling.Name = "inputmask_4_falling"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_4_falling, 2)
        Me.inputmask_4_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_4_falling.TabIndex = 130
        '
        'inputmask_4_shift
        '
        Me.inputmask_4_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_4_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_4_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_4_shift.CheckOnClick = True
        Me.inputmask_4_shift.ColumnWidth = 60
        Me.inputmask_4_shift.Location = New System.Drawing.Point(32, 337)
        Me.inputmask_4_shift.MultiColumn = True
        Me.inputmask_4_shift.Name = "inputmask_4_shift"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_4_shift, 2)
        Me.inputmask_4_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_4_shift.TabIndex = 129
        '
        'inputmask_1_falling
        '
        Me.inputmask_1_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_1_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_1_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_1_falling.CheckOnClick = True
        Me.inputmask_1_falling.ColumnWidth = 60
        Me.inputmask_1_falling.Location = New System.Drawing.Point(191, 24)
        Me.inputmask_1_falling.MultiColumn = True
        Me.inputmask_1_falling.Name = "inputmask_1_falling"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_1_falling, 2)
        Me.inputmask_1_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_1_falling.TabIndex = 2
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(23, 3)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(152, 13)
        Me.Label52.TabIndex = 117
        Me.Label52.Text = "Shift"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_1_shift
        '
        Me.inputmask_1_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_1_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_1_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_1_shift.CheckOnClick = True
        Me.inputmask_1_shift.ColumnWidth = 60
        Me.inputmask_1_shift.Location = New System.Drawing.Point(32, 24)
        Me.inputmask_1_shift.MultiColumn = True
        Me.inputmask_1_shift.Name = "inputmask_1_shift"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_1_shift, 2)
        Me.inputmask_1_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_1_shift.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(181, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(154, 13)
        Me.Label54.TabIndex = 118
        Me.Label54.Text = "Falling"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(341, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(150, 13)
        Me.Label56.TabIndex = 119
        Me.Label56.Text = "Rising"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_1_rising
        '
        Me.inputmask_1_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_1_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_1_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_1_rising.CheckOnClick = True
        Me.inputmask_1_rising.ColumnWidth = 60
        Me.inputmask_1_rising.Location = New System.Drawing.Point(349, 24)
        Me.inputmask_1_rising.MultiColumn = True
        Me.inputmask_1_rising.Name = "inputmask_1_rising"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_1_rising, 2)
        Me.inputmask_1_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_1_rising.TabIndex = 122
        '
        'inputmask_2_shift
        '
        Me.inputmask_2_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_2_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_2_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_2_shift.CheckOnClick = True
        Me.inputmask_2_shift.ColumnWidth = 60
        Me.inputmask_2_shift.Location = New System.Drawing.Point(32, 126)
        Me.inputmask_2_shift.MultiColumn = True
        Me.inputmask_2_shift.Name = "inputmask_2_shift"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_2_shift, 2)
        Me.inputmask_2_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_2_shift.TabIndex = 123
        '
        'inputmask_2_falling
        '
        Me.inputmask_2_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_2_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_2_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_2_falling.CheckOnClick = True
        Me.inputmask_2_falling.ColumnWidth = 60
        Me.inputmask_2_falling.Location = New System.Drawing.Point(191, 126)
        Me.inputmask_2_falling.MultiColumn = True
        Me.inputmask_2_falling.Name = "inputmask_2_falling"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_2_falling, 2)
        Me.inputmask_2_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_2_falling.TabIndex = 124
        '
        'inputmask_2_rising
        '
        Me.inputmask_2_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_2_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_2_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_2_rising.CheckOnClick = True
        Me.inputmask_2_rising.ColumnWidth = 60
        Me.inputmask_2_rising.Location = New System.Drawing.Point(349, 126)
        Me.inputmask_2_rising.MultiColumn = True
        Me.inputmask_2_rising.Name = "inputmask_2_rising"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_2_rising, 2)
        Me.inputmask_2_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_2_rising.TabIndex = 125
        '
        'inputmask_3_shift
        '
        Me.inputmask_3_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_3_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_3_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_3_shift.CheckOnClick = True
        Me.inputmask_3_shift.ColumnWidth = 60
        Me.inputmask_3_shift.Location = New System.Drawing.Point(32, 228)
        Me.inputmask_3_shift.MultiColumn = True
        Me.inputmask_3_shift.Name = "inputmask_3_shift"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_3_shift, 2)
        Me.inputmask_3_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_3_shift.TabIndex = 126
        '
        'inputmask_3_falling
        '
        Me.inputmask_3_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_3_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_3_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_3_falling.CheckOnClick = True
        Me.inputmask_3_falling.ColumnWidth = 60
        Me.inputmask_3_falling.Location = New System.Drawing.Point(191, 228)
        Me.inputmask_3_falling.MultiColumn = True
        Me.inputmask_3_falling.Name = "inputmask_3_falling"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_3_falling, 2)
        Me.inputmask_3_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_3_falling.TabIndex = 127
        '
        'inputmask_3_rising
        '
        Me.inputmask_3_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_3_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_3_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_3_rising.CheckOnClick = True
        Me.inputmask_3_rising.ColumnWidth = 60
        Me.inputmask_3_rising.Location = New System.Drawing.Point(349, 228)
        Me.inputmask_3_rising.MultiColumn = True
        Me.inputmask_3_rising.Name = "inputmask_3_rising"
        Me.TableLayoutPanel8.SetRowSpan(Me.inputmask_3_rising, 2)
        Me.inputmask_3_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_3_rising.TabIndex = 128
        '
        'inputmask_1_cmda
        '
        Me.inputmask_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_1_cmda.FormattingEnabled = True
        Me.inputmask_1_cmda.Location = New System.Drawing.Point(561, 26)
        Me.inputmask_1_cmda.Name = "inputmask_1_cmda"
        Me.inputmask_1_cmda.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_1_cmda.TabIndex = 132
        '
        'inputmask_1_cmdb
        '
        Me.inputmask_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_1_cmdb.FormattingEnabled = True
        Me.inputmask_1_cmdb.Location = New System.Drawing.Point(561, 60)
        Me.inputmask_1_cmdb.Name = "inputmask_1_cmdb"
        Me.inputmask_1_cmdb.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_1_cmdb.TabIndex = 133
        '
        'inputmask_2_cmda
        '
        Me.inputmask_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_2_cmda.FormattingEnabled = True
        Me.inputmask_2_cmda.Location = New System.Drawing.Point(561, 128)
        Me.inputmask_2_cmda.Name = "inputmask_2_cmda"
        Me.inputmask_2_cmda.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_2_cmda.TabIndex = 134
        '
        'inputmask_2_cmdb
        '
        Me.inputmask_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_2_cmdb.FormattingEnabled = True
        Me.inputmask_2_cmdb.Location = New System.Drawing.Point(561, 162)
        Me.inputmask_2_cmdb.Name = "inputmask_2_cmdb"
        Me.inputmask_2_cmdb.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_2_cmdb.TabIndex = 135
        '
        'inputmask_3_cmda
        '
        Me.inputmask_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_3_cmda.FormattingEnabled = True
        Me.inputmask_3_cmda.Location = New System.Drawing.Point(561, 230)
        Me.inputmask_3_cmda.Name = "inputmask_3_cmda"
        Me.inputmask_3_cmda.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_3_cmda.TabIndex = 136
        '
        'inputmask_3_cmdb
        '
        Me.inputmask_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_3_cmdb.FormattingEnabled = True
        Me.inputmask_3_cmdb.Location = New System.Drawing.Point(561, 264)
        Me.inputmask_3_cmdb.Name = "inputmask_3_cmdb"
        Me.inputmask_3_cmdb.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_3_cmdb.TabIndex = 137
        '
        'inputmask_4_cmda
        '
        Me.inputmask_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_4_cmda.FormattingEnabled = True
        Me.inputmask_4_cmda.Location = New System.Drawing.Point(561, 332)
        Me.inputmask_4_cmda.Name = "inputmask_4_cmda"
        Me.inputmask_4_cmda.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_4_cmda.TabIndex = 138
        '
        'inputmask_4_cmdb
        '
        Me.inputmask_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inputmask_4_cmdb.FormattingEnabled = True
        Me.inputmask_4_cmdb.Location = New System.Drawing.Point(561, 373)
        Me.inputmask_4_cmdb.Name = "inputmask_4_cmdb"
        Me.inputmask_4_cmdb.Size = New System.Drawing.Size(213, 21)
        Me.inputmask_4_cmdb.TabIndex = 139
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(497, 30)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(58, 13)
        Me.Label70.TabIndex = 140
        Me.Label70.Text = "Unit"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(497, 64)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(58, 13)
        Me.Label71.TabIndex = 141
        Me.Label71.Text = "Command"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(497, 132)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(58, 13)
        Me.Label74.TabIndex = 144
        Me.Label74.Text = "Unit"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(497, 234)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(58, 13)
        Me.Label72.TabIndex = 142
        Me.Label72.Text = "Unit"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(497, 336)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(58, 13)
        Me.Label73.TabIndex = 143
        Me.Label73.Text = "Unit"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(497, 166)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(58, 13)
        Me.Label75.TabIndex = 145
        Me.Label75.Text = "Command"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(497, 268)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(58, 13)
        Me.Label76.TabIndex = 146
        Me.Label76.Text = "Command"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(497, 377)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(58, 13)
        Me.Label77.TabIndex = 147
        Me.Label77.Text = "Command"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label130
        '
        Me.Label130.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(3, 30)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(14, 13)
        Me.Label130.TabIndex = 151
        Me.Label130.Text = "1"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(3, 132)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 152
        Me.Label131.Text = "2"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(3, 234)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(14, 13)
        Me.Label132.TabIndex = 153
        Me.Label132.Text = "3"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(3, 336)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(14, 13)
        Me.Label133.TabIndex = 154
        Me.Label133.Text = "4"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TableLayoutPanel9)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(783, 436)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "5 .. 8"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 6
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 158.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_8_rising, 3, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_8_falling, 2, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_8_shift, 1, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_5_falling, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label78, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_5_shift, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label79, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label80, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_5_rising, 3, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_6_shift, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_6_falling, 2, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_6_rising, 3, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_7_shift, 1, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_7_falling, 2, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_7_rising, 3, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_5_cmda, 5, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_5_cmdb, 5, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_6_cmda, 5, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_6_cmdb, 5, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_7_cmda, 5, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_7_cmdb, 5, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_8_cmda, 5, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.inputmask_8_cmdb, 5, 11)
        Me.TableLayoutPanel9.Controls.Add(Me.Label81, 4, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label82, 4, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label83, 4, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label84, 4, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.Label85, 4, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.Label86, 4, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Label87, 4, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.Label88, 4, 11)
        Me.TableLayoutPanel9.Controls.Add(Me.Label128, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label129, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label127, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.Label126, 0, 10)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 13
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(777, 435)
        Me.TableLayoutPanel9.TabIndex = 3
        '
        'inputmask_8_rising
        '
        Me.inputmask_8_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_8_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_8_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_8_rising.CheckOnClick = True
        Me.inputmask_8_rising.ColumnWidth = 60
        Me.inputmask_8_rising.Location = New System.Drawing.Point(354, 337)
        Me.inputmask_8_rising.MultiColumn = True
        Me.inputmask_8_rising.Name = "inputmask_8_rising"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_8_rising, 2)
        Me.inputmask_8_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_8_rising.TabIndex = 131
        '
        'inputmask_8_falling
        '
        Me.inputmask_8_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_8_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_8_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_8_falling.CheckOnClick = True
        Me.inputmask_8_falling.ColumnWidth = 60
        Me.inputmask_8_falling.Location = New System.Drawing.Point(196, 337)
        Me.inputmask_8_falling.MultiColumn = True
        Me.inputmask_8_falling.Name = "inputmask_8_falling"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_8_falling, 2)
        Me.inputmask_8_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_8_falling.TabIndex = 130
        '
        'inputmask_8_shift
        '
        Me.inputmask_8_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_8_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_8_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_8_shift.CheckOnClick = True
        Me.inputmask_8_shift.ColumnWidth = 60
        Me.inputmask_8_shift.Location = New System.Drawing.Point(37, 337)
        Me.inputmask_8_shift.MultiColumn = True
        Me.inputmask_8_shift.Name = "inputmask_8_shift"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_8_shift, 2)
        Me.inputmask_8_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_8_shift.TabIndex = 129
        '
        'inputmask_5_falling
        '
        Me.inputmask_5_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_5_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_5_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_5_falling.CheckOnClick = True
        Me.inputmask_5_falling.ColumnWidth = 60
        Me.inputmask_5_falling.Location = New System.Drawing.Point(196, 24)
        Me.inputmask_5_falling.MultiColumn = True
        Me.inputmask_5_falling.Name = "inputmask_5_falling"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_5_falling, 2)
        Me.inputmask_5_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_5_falling.TabIndex = 2
        '
        'Label78
        '
        Me.Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(28, 3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(152, 13)
        Me.Label78.TabIndex = 117
        Me.Label78.Text = "Shift"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_5_shift
        '
        Me.inputmask_5_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_5_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_5_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_5_shift.CheckOnClick = True
        Me.inputmask_5_shift.ColumnWidth = 60
        Me.inputmask_5_shift.Location = New System.Drawing.Point(37, 24)
        Me.inputmask_5_shift.MultiColumn = True
        Me.inputmask_5_shift.Name = "inputmask_5_shift"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_5_shift, 2)
        Me.inputmask_5_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_5_shift.TabIndex = 1
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(186, 3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(154, 13)
        Me.Label79.TabIndex = 118
        Me.Label79.Text = "Falling"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(346, 3)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(150, 13)
        Me.Label80.TabIndex = 119
        Me.Label80.Text = "Rising"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inputmask_5_rising
        '
        Me.inputmask_5_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_5_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_5_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_5_rising.CheckOnClick = True
        Me.inputmask_5_rising.ColumnWidth = 60
        Me.inputmask_5_rising.Location = New System.Drawing.Point(354, 24)
        Me.inputmask_5_rising.MultiColumn = True
        Me.inputmask_5_rising.Name = "inputmask_5_rising"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_5_rising, 2)
        Me.inputmask_5_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_5_rising.TabIndex = 122
        '
        'inputmask_6_shift
        '
        Me.inputmask_6_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_6_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_6_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_6_shift.CheckOnClick = True
        Me.inputmask_6_shift.ColumnWidth = 60
        Me.inputmask_6_shift.Location = New System.Drawing.Point(37, 126)
        Me.inputmask_6_shift.MultiColumn = True
        Me.inputmask_6_shift.Name = "inputmask_6_shift"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_6_shift, 2)
        Me.inputmask_6_shift.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_6_shift.TabIndex = 123
        '
        'inputmask_6_falling
        '
        Me.inputmask_6_falling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_6_falling.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_6_falling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_6_falling.CheckOnClick = True
        Me.inputmask_6_falling.ColumnWidth = 60
        Me.inputmask_6_falling.Location = New System.Drawing.Point(196, 126)
        Me.inputmask_6_falling.MultiColumn = True
        Me.inputmask_6_falling.Name = "inputmask_6_falling"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_6_falling, 2)
        Me.inputmask_6_falling.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_6_falling.TabIndex = 124
        '
        'inputmask_6_rising
        '
        Me.inputmask_6_rising.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_6_rising.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_6_rising.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_6_rising.CheckOnClick = True
        Me.inputmask_6_rising.ColumnWidth = 60
        Me.inputmask_6_rising.Location = New System.Drawing.Point(354, 126)
        Me.inputmask_6_rising.MultiColumn = True
        Me.inputmask_6_rising.Name = "inputmask_6_rising"
        Me.TableLayoutPanel9.SetRowSpan(Me.inputmask_6_rising, 2)
        Me.inputmask_6_rising.Size = New System.Drawing.Size(134, 60)
        Me.inputmask_6_rising.TabIndex = 125
        '
        'inputmask_7_shift
        '
        Me.inputmask_7_shift.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.inputmask_7_shift.BackColor = System.Drawing.SystemColors.Control
        Me.inputmask_7_shift.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputmask_7_shift.CheckOnClick = True
        Me.inputmask_7_shift.ColumnWidth = 60
    End Sub

End Class
