Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'script_6_step_7_cmdb
        '
        Me.script_6_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_7_cmdb.FormattingEnabled = True
        Me.script_6_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_6_step_7_cmdb.Name = "script_6_step_7_cmdb"
        Me.script_6_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_7_cmdb.TabIndex = 194
        '
        'script_6_step_8_cmdb
        '
        Me.script_6_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_8_cmdb.FormattingEnabled = True
        Me.script_6_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_6_step_8_cmdb.Name = "script_6_step_8_cmdb"
        Me.script_6_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_8_cmdb.TabIndex = 196
        '
        'script_6_step_9_cmdb
        '
        Me.script_6_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_9_cmdb.FormattingEnabled = True
        Me.script_6_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_6_step_9_cmdb.Name = "script_6_step_9_cmdb"
        Me.script_6_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_9_cmdb.TabIndex = 201
        '
        'script_6_step_10_cmdb
        '
        Me.script_6_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_10_cmdb.FormattingEnabled = True
        Me.script_6_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_6_step_10_cmdb.Name = "script_6_step_10_cmdb"
        Me.script_6_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_10_cmdb.TabIndex = 199
        '
        'Label229
        '
        Me.Label229.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label229.AutoSize = True
        Me.TableLayoutPanel17.SetColumnSpan(Me.Label229, 2)
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(38, 1)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(114, 12)
        Me.Label229.TabIndex = 202
        Me.Label229.Text = "Wait Time"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.TableLayoutPanel18)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(781, 433)
        Me.TabPage16.TabIndex = 6
        Me.TabPage16.Text = "Script 7"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 5
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label230, 0, 8)
        Me.TableLayoutPanel18.Controls.Add(Me.Label231, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_1_minute, 1, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_1_cmda, 3, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Label232, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label233, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label234, 3, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label235, 4, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label236, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label237, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Label238, 0, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.Label239, 0, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.Label240, 0, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.Label241, 0, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.Label242, 0, 9)
        Me.TableLayoutPanel18.Controls.Add(Me.Label243, 0, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.Label244, 0, 11)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_2_minute, 1, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_3_minute, 1, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_4_minute, 1, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_5_minute, 1, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_7_minute, 1, 8)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_9_minute, 1, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_8_minute, 1, 9)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_6_minute, 1, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_10_minute, 1, 11)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_2_cmda, 3, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_3_cmda, 3, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_4_cmda, 3, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_5_cmda, 3, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_6_cmda, 3, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_7_cmda, 3, 8)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_8_cmda, 3, 9)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_9_cmda, 3, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_10_cmda, 3, 11)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.script_7_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel18.Controls.Add(Me.Label245, 1, 0)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 19
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel18.TabIndex = 7
        '
        'Label230
        '
        Me.Label230.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(3, 218)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(29, 13)
        Me.Label230.TabIndex = 152
        Me.Label230.Text = "7"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(3, 38)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(29, 13)
        Me.Label231.TabIndex = 146
        Me.Label231.Text = "1"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_7_step_1_minute
        '
        Me.script_7_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_7_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_1_minute.Name = "script_7_step_1_minute"
        Me.script_7_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_1_minute.TabIndex = 137
        '
        'script_7_step_1_sekunde
        '
        Me.script_7_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_7_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_1_sekunde.Name = "script_7_step_1_sekunde"
        Me.script_7_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_1_sekunde.TabIndex = 138
        '
        'script_7_step_1_cmda
        '
        Me.script_7_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_1_cmda.FormattingEnabled = True
        Me.script_7_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_7_step_1_cmda.Name = "script_7_step_1_cmda"
        Me.script_7_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_1_cmda.TabIndex = 135
        '
        'script_7_step_1_cmdb
        '
        Me.script_7_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_1_cmdb.FormattingEnabled = True
        Me.script_7_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_7_step_1_cmdb.Name = "script_7_step_1_cmdb"
        Me.script_7_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_1_cmdb.TabIndex = 134
        '
        'Label232
        '
        Me.Label232.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(38, 16)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(54, 12)
        Me.Label232.TabIndex = 140
        Me.Label232.Text = "Minute"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label233
        '
        Me.Label233.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(98, 16)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(54, 12)
        Me.Label233.TabIndex = 141
        Me.Label233.Text = "Sec."
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(158, 8)
        Me.Label234.Name = "Label234"
        Me.TableLayoutPanel18.SetRowSpan(Me.Label234, 2)
        Me.Label234.Size = New System.Drawing.Size(301, 13)
        Me.Label234.TabIndex = 143
        Me.Label234.Text = "Unit"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(465, 8)
        Me.Label235.Name = "Label235"
        Me.TableLayoutPanel18.SetRowSpan(Me.Label235, 2)
        Me.Label235.Size = New System.Drawing.Size(301, 13)
        Me.Label235.TabIndex = 142
        Me.Label235.Text = "Command"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(3, 8)
        Me.Label236.Name = "Label236"
        Me.TableLayoutPanel18.SetRowSpan(Me.Label236, 2)
        Me.Label236.Size = New System.Drawing.Size(29, 13)
        Me.Label236.TabIndex = 145
        Me.Label236.Text = "Step"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label237
        '
        Me.Label237.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(3, 68)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(29, 13)
        Me.Label237.TabIndex = 147
        Me.Label237.Text = "2"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(3, 98)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(29, 13)
        Me.Label238.TabIndex = 148
        Me.Label238.Text = "3"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(3, 128)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(29, 13)
        Me.Label239.TabIndex = 149
        Me.Label239.Text = "4"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(3, 158)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(29, 13)
        Me.Label240.TabIndex = 150
        Me.Label240.Text = "5"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(3, 188)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(29, 13)
        Me.Label241.TabIndex = 151
        Me.Label241.Text = "6"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label242
        '
        Me.Label242.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(3, 248)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(29, 13)
        Me.Label242.TabIndex = 155
        Me.Label242.Text = "8"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Me.Label243.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(3, 278)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(29, 13)
        Me.Label243.TabIndex = 156
        Me.Label243.Text = "9"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label244
        '
        Me.Label244.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(3, 308)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(29, 13)
        Me.Label244.TabIndex = 154
        Me.Label244.Text = "10"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_7_step_2_minute
        '
        Me.script_7_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_7_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_2_minute.Name = "script_7_step_2_minute"
        Me.script_7_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_2_minute.TabIndex = 170
        '
        'script_7_step_3_minute
        '
        Me.script_7_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_7_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_3_minute.Name = "script_7_step_3_minute"
        Me.script_7_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_3_minute.TabIndex = 162
        '
        'script_7_step_4_minute
        '
        Me.script_7_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_7_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_4_minute.Name = "script_7_step_4_minute"
        Me.script_7_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_4_minute.TabIndex = 168
        '
        'script_7_step_5_minute
        '
        Me.script_7_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_7_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_5_minute.Name = "script_7_step_5_minute"
        Me.script_7_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_5_minute.TabIndex = 172
        '
        'script_7_step_7_minute
        '
        Me.script_7_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_7_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_7_minute.Name = "script_7_step_7_minute"
        Me.script_7_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_7_minute.TabIndex = 166
        '
        'script_7_step_9_minute
        '
        Me.script_7_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_7_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_9_minute.Name = "script_7_step_9_minute"
        Me.script_7_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_9_minute.TabIndex = 174
        '
        'script_7_step_2_sekunde
        '
        Me.script_7_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_7_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_2_sekunde.Name = "script_7_step_2_sekunde"
        Me.script_7_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_2_sekunde.TabIndex = 180
        '
        'script_7_step_8_minute
        '
        Me.script_7_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_7_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_8_minute.Name = "script_7_step_8_minute"
        Me.script_7_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_8_minute.TabIndex = 176
        '
        'script_7_step_3_sekunde
        '
        Me.script_7_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_7_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_3_sekunde.Name = "script_7_step_3_sekunde"
        Me.script_7_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_3_sekunde.TabIndex = 179
        '
        'script_7_step_4_sekunde
        '
        Me.script_7_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_7_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_4_sekunde.Name = "script_7_step_4_sekunde"
        Me.script_7_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_4_sekunde.TabIndex = 169
        '
        'script_7_step_6_minute
        '
        Me.script_7_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_7_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_6_minute.Name = "script_7_step_6_minute"
        Me.script_7_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_6_minute.TabIndex = 181
        '
        'script_7_step_5_sekunde
        '
        Me.script_7_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_7_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_5_sekunde.Name = "script_7_step_5_sekunde"
        Me.script_7_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_5_sekunde.TabIndex = 178
        '
        'script_7_step_8_sekunde
        '
        Me.script_7_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_7_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_8_sekunde.Name = "script_7_step_8_sekunde"
        Me.script_7_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_8_sekunde.TabIndex = 171
        '
        'script_7_step_7_sekunde
        '
        Me.script_7_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_7_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_7_sekunde.Name = "script_7_step_7_sekunde"
        Me.script_7_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_7_sekunde.TabIndex = 175
        '
        'script_7_step_6_sekunde
        '
        Me.script_7_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_7_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_6_sekunde.Name = "script_7_step_6_sekunde"
        Me.script_7_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_6_sekunde.TabIndex = 177
        '
        'script_7_step_10_minute
        '
        Me.script_7_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_7_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_10_minute.Name = "script_7_step_10_minute"
        Me.script_7_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_10_minute.TabIndex = 182
        '
        'script_7_step_10_sekunde
        '
        Me.script_7_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_7_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_10_sekunde.Name = "script_7_step_10_sekunde"
        Me.script_7_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_10_sekunde.TabIndex = 183
        '
        'script_7_step_9_sekunde
        '
        Me.script_7_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_7_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_7_step_9_sekunde.Name = "script_7_step_9_sekunde"
        Me.script_7_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_7_step_9_sekunde.TabIndex = 173
        '
        'script_7_step_2_cmda
        '
        Me.script_7_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_2_cmda.FormattingEnabled = True
        Me.script_7_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_7_step_2_cmda.Name = "script_7_step_2_cmda"
        Me.script_7_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_2_cmda.TabIndex = 185
        '
        'script_7_step_3_cmda
        '
        Me.script_7_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_3_cmda.FormattingEnabled = True
        Me.script_7_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_7_step_3_cmda.Name = "script_7_step_3_cmda"
        Me.script_7_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_3_cmda.TabIndex = 187
        '
        'script_7_step_4_cmda
        '
        Me.script_7_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_4_cmda.FormattingEnabled = True
        Me.script_7_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_7_step_4_cmda.Name = "script_7_step_4_cmda"
        Me.script_7_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_4_cmda.TabIndex = 188
        '
        'script_7_step_5_cmda
        '
        Me.script_7_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_5_cmda.FormattingEnabled = True
        Me.script_7_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_7_step_5_cmda.Name = "script_7_step_5_cmda"
        Me.script_7_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_5_cmda.TabIndex = 189
        '
        'script_7_step_6_cmda
        '
        Me.script_7_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_6_cmda.FormattingEnabled = True
        Me.script_7_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_7_step_6_cmda.Name = "script_7_step_6_cmda"
        Me.script_7_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_6_cmda.TabIndex = 184
        '
        'script_7_step_7_cmda
        '
        Me.script_7_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_7_cmda.FormattingEnabled = True
        Me.script_7_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_7_step_7_cmda.Name = "script_7_step_7_cmda"
        Me.script_7_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_7_cmda.TabIndex = 186
        '
        'script_7_step_8_cmda
        '
        Me.script_7_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_8_cmda.FormattingEnabled = True
        Me.script_7_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_7_step_8_cmda.Name = "script_7_step_8_cmda"
        Me.script_7_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_8_cmda.TabIndex = 191
        '
        'script_7_step_9_cmda
        '
        Me.script_7_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_9_cmda.FormattingEnabled = True
        Me.script_7_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_7_step_9_cmda.Name = "script_7_step_9_cmda"
        Me.script_7_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_9_cmda.TabIndex = 190
        '
        'script_7_step_10_cmda
        '
        Me.script_7_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_10_cmda.FormattingEnabled = True
        Me.script_7_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_7_step_10_cmda.Name = "script_7_step_10_cmda"
        Me.script_7_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_10_cmda.TabIndex = 192
        '
        'script_7_step_2_cmdb
        '
        Me.script_7_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_2_cmdb.FormattingEnabled = True
        Me.script_7_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_7_step_2_cmdb.Name = "script_7_step_2_cmdb"
        Me.script_7_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_2_cmdb.TabIndex = 200
        '
        'script_7_step_3_cmdb
        '
        Me.script_7_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_3_cmdb.FormattingEnabled = True
        Me.script_7_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_7_step_3_cmdb.Name = "script_7_step_3_cmdb"
        Me.script_7_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_3_cmdb.TabIndex = 197
        '
        'script_7_step_4_cmdb
        '
        Me.script_7_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_4_cmdb.FormattingEnabled = True
        Me.script_7_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_7_step_4_cmdb.Name = "script_7_step_4_cmdb"
        Me.script_7_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_4_cmdb.TabIndex = 193
        '
        'script_7_step_5_cmdb
        '
        Me.script_7_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_5_cmdb.FormattingEnabled = True
        Me.script_7_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_7_step_5_cmdb.Name = "script_7_step_5_cmdb"
        Me.script_7_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_5_cmdb.TabIndex = 195
        '
        'script_7_step_6_cmdb
        '
        Me.script_7_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_6_cmdb.FormattingEnabled = True
        Me.script_7_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_7_step_6_cmdb.Name = "script_7_step_6_cmdb"
        Me.script_7_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_6_cmdb.TabIndex = 198
        '
        'script_7_step_7_cmdb
        '
        Me.script_7_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_7_cmdb.FormattingEnabled = True
        Me.script_7_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_7_step_7_cmdb.Name = "script_7_step_7_cmdb"
        Me.script_7_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_7_cmdb.TabIndex = 194
        '
        'script_7_step_8_cmdb
        '
        Me.script_7_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_8_cmdb.FormattingEnabled = True
        Me.script_7_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_7_step_8_cmdb.Name = "script_7_step_8_cmdb"
        Me.script_7_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_8_cmdb.TabIndex = 196
        '
        'script_7_step_9_cmdb
        '
        Me.script_7_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_9_cmdb.FormattingEnabled = True
        Me.script_7_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_7_step_9_cmdb.Name = "script_7_step_9_cmdb"
        Me.script_7_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_9_cmdb.TabIndex = 201
        '
        'script_7_step_10_cmdb
        '
        Me.script_7_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_7_step_10_cmdb.FormattingEnabled = True
        Me.script_7_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_7_step_10_cmdb.Name = "script_7_step_10_cmdb"
        Me.script_7_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_7_step_10_cmdb.TabIndex = 199
        '
        'Label245
        '
        Me.Label245.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label245.AutoSize = True
        Me.TableLayoutPanel18.SetColumnSpan(Me.Label245, 2)
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(38, 1)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(114, 12)
        Me.Label245.TabIndex = 202
        Me.Label245.Text = "Wait Time"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.TableLayoutPanel19)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(781, 433)
        Me.TabPage17.TabIndex = 7
        Me.TabPage17.Text = "Script 8"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 5
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label246, 0, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.Label247, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_1_minute, 1, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_1_cmda, 3, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label248, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label249, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label250, 3, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label251, 4, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label252, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label253, 0, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.Label254, 0, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.Label255, 0, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.Label256, 0, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.Label257, 0, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.Label258, 0, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.Label259, 0, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.Label260, 0, 11)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_2_minute, 1, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_3_minute, 1, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_4_minute, 1, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_5_minute, 1, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_7_minute, 1, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_9_minute, 1, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_8_minute, 1, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_6_minute, 1, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_10_minute, 1, 11)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_2_cmda, 3, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_3_cmda, 3, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_4_cmda, 3, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_5_cmda, 3, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_6_cmda, 3, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_7_cmda, 3, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_8_cmda, 3, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_9_cmda, 3, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_10_cmda, 3, 11)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.script_8_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel19.Controls.Add(Me.Label261, 1, 0)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 19
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    End Sub
End Class
