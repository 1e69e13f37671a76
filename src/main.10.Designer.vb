Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'script_5_step_8_sekunde
        '
        Me.script_5_step_8_sekunde.Name = "script_5_step_8_sekunde"
        Me.script_5_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_8_sekunde.TabIndex = 171
        '
        'script_5_step_7_sekunde
        '
        Me.script_5_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_5_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_7_sekunde.Name = "script_5_step_7_sekunde"
        Me.script_5_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_7_sekunde.TabIndex = 175
        '
        'script_5_step_6_sekunde
        '
        Me.script_5_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_5_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_6_sekunde.Name = "script_5_step_6_sekunde"
        Me.script_5_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_6_sekunde.TabIndex = 177
        '
        'script_5_step_10_minute
        '
        Me.script_5_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_5_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_10_minute.Name = "script_5_step_10_minute"
        Me.script_5_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_10_minute.TabIndex = 182
        '
        'script_5_step_10_sekunde
        '
        Me.script_5_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_5_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_10_sekunde.Name = "script_5_step_10_sekunde"
        Me.script_5_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_10_sekunde.TabIndex = 183
        '
        'script_5_step_9_sekunde
        '
        Me.script_5_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_5_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_9_sekunde.Name = "script_5_step_9_sekunde"
        Me.script_5_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_9_sekunde.TabIndex = 173
        '
        'script_5_step_2_cmda
        '
        Me.script_5_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_2_cmda.FormattingEnabled = True
        Me.script_5_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_5_step_2_cmda.Name = "script_5_step_2_cmda"
        Me.script_5_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_2_cmda.TabIndex = 185
        '
        'script_5_step_3_cmda
        '
        Me.script_5_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_3_cmda.FormattingEnabled = True
        Me.script_5_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_5_step_3_cmda.Name = "script_5_step_3_cmda"
        Me.script_5_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_3_cmda.TabIndex = 187
        '
        'script_5_step_4_cmda
        '
        Me.script_5_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_4_cmda.FormattingEnabled = True
        Me.script_5_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_5_step_4_cmda.Name = "script_5_step_4_cmda"
        Me.script_5_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_4_cmda.TabIndex = 188
        '
        'script_5_step_5_cmda
        '
        Me.script_5_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_5_cmda.FormattingEnabled = True
        Me.script_5_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_5_step_5_cmda.Name = "script_5_step_5_cmda"
        Me.script_5_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_5_cmda.TabIndex = 189
        '
        'script_5_step_6_cmda
        '
        Me.script_5_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_6_cmda.FormattingEnabled = True
        Me.script_5_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_5_step_6_cmda.Name = "script_5_step_6_cmda"
        Me.script_5_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_6_cmda.TabIndex = 184
        '
        'script_5_step_7_cmda
        '
        Me.script_5_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_7_cmda.FormattingEnabled = True
        Me.script_5_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_5_step_7_cmda.Name = "script_5_step_7_cmda"
        Me.script_5_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_7_cmda.TabIndex = 186
        '
        'script_5_step_8_cmda
        '
        Me.script_5_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_8_cmda.FormattingEnabled = True
        Me.script_5_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_5_step_8_cmda.Name = "script_5_step_8_cmda"
        Me.script_5_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_8_cmda.TabIndex = 191
        '
        'script_5_step_9_cmda
        '
        Me.script_5_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_9_cmda.FormattingEnabled = True
        Me.script_5_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_5_step_9_cmda.Name = "script_5_step_9_cmda"
        Me.script_5_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_9_cmda.TabIndex = 190
        '
        'script_5_step_10_cmda
        '
        Me.script_5_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_10_cmda.FormattingEnabled = True
        Me.script_5_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_5_step_10_cmda.Name = "script_5_step_10_cmda"
        Me.script_5_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_10_cmda.TabIndex = 192
        '
        'script_5_step_2_cmdb
        '
        Me.script_5_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_2_cmdb.FormattingEnabled = True
        Me.script_5_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_5_step_2_cmdb.Name = "script_5_step_2_cmdb"
        Me.script_5_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_2_cmdb.TabIndex = 200
        '
        'script_5_step_3_cmdb
        '
        Me.script_5_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_3_cmdb.FormattingEnabled = True
        Me.script_5_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_5_step_3_cmdb.Name = "script_5_step_3_cmdb"
        Me.script_5_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_3_cmdb.TabIndex = 197
        '
        'script_5_step_4_cmdb
        '
        Me.script_5_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_4_cmdb.FormattingEnabled = True
        Me.script_5_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_5_step_4_cmdb.Name = "script_5_step_4_cmdb"
        Me.script_5_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_4_cmdb.TabIndex = 193
        '
        'script_5_step_5_cmdb
        '
        Me.script_5_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_5_cmdb.FormattingEnabled = True
        Me.script_5_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_5_step_5_cmdb.Name = "script_5_step_5_cmdb"
        Me.script_5_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_5_cmdb.TabIndex = 195
        '
        'script_5_step_6_cmdb
        '
        Me.script_5_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_6_cmdb.FormattingEnabled = True
        Me.script_5_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_5_step_6_cmdb.Name = "script_5_step_6_cmdb"
        Me.script_5_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_6_cmdb.TabIndex = 198
        '
        'script_5_step_7_cmdb
        '
        Me.script_5_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_7_cmdb.FormattingEnabled = True
        Me.script_5_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_5_step_7_cmdb.Name = "script_5_step_7_cmdb"
        Me.script_5_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_7_cmdb.TabIndex = 194
        '
        'script_5_step_8_cmdb
        '
        Me.script_5_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_8_cmdb.FormattingEnabled = True
        Me.script_5_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_5_step_8_cmdb.Name = "script_5_step_8_cmdb"
        Me.script_5_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_8_cmdb.TabIndex = 196
        '
        'script_5_step_9_cmdb
        '
        Me.script_5_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_9_cmdb.FormattingEnabled = True
        Me.script_5_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_5_step_9_cmdb.Name = "script_5_step_9_cmdb"
        Me.script_5_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_9_cmdb.TabIndex = 201
        '
        'script_5_step_10_cmdb
        '
        Me.script_5_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_10_cmdb.FormattingEnabled = True
        Me.script_5_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_5_step_10_cmdb.Name = "script_5_step_10_cmdb"
        Me.script_5_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_10_cmdb.TabIndex = 199
        '
        'Label213
        '
        Me.Label213.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label213.AutoSize = True
        Me.TableLayoutPanel16.SetColumnSpan(Me.Label213, 2)
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(38, 1)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(114, 12)
        Me.Label213.TabIndex = 202
        Me.Label213.Text = "Wait Time"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.TableLayoutPanel17)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(781, 433)
        Me.TabPage15.TabIndex = 5
        Me.TabPage15.Text = "Script 6"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 5
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Label214, 0, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.Label215, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_1_minute, 1, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_1_cmda, 3, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.Label216, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.Label217, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.Label218, 3, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label219, 4, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label220, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label221, 0, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.Label222, 0, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.Label223, 0, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.Label224, 0, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.Label225, 0, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.Label226, 0, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.Label227, 0, 10)
        Me.TableLayoutPanel17.Controls.Add(Me.Label228, 0, 11)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_2_minute, 1, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_3_minute, 1, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_4_minute, 1, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_5_minute, 1, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_7_minute, 1, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_9_minute, 1, 10)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_8_minute, 1, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_6_minute, 1, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_10_minute, 1, 11)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_2_cmda, 3, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_3_cmda, 3, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_4_cmda, 3, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_5_cmda, 3, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_6_cmda, 3, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_7_cmda, 3, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_8_cmda, 3, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_9_cmda, 3, 10)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_10_cmda, 3, 11)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel17.Controls.Add(Me.script_6_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel17.Controls.Add(Me.Label229, 1, 0)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 19
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel17.TabIndex = 6
        '
        'Label214
        '
        Me.Label214.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(3, 218)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(29, 13)
        Me.Label214.TabIndex = 152
        Me.Label214.Text = "7"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(3, 38)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(29, 13)
        Me.Label215.TabIndex = 146
        Me.Label215.Text = "1"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_6_step_1_minute
        '
        Me.script_6_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_6_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_1_minute.Name = "script_6_step_1_minute"
        Me.script_6_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_1_minute.TabIndex = 137
        '
        'script_6_step_1_sekunde
        '
        Me.script_6_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_6_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_1_sekunde.Name = "script_6_step_1_sekunde"
        Me.script_6_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_1_sekunde.TabIndex = 138
        '
        'script_6_step_1_cmda
        '
        Me.script_6_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_1_cmda.FormattingEnabled = True
        Me.script_6_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_6_step_1_cmda.Name = "script_6_step_1_cmda"
        Me.script_6_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_1_cmda.TabIndex = 135
        '
        'script_6_step_1_cmdb
        '
        Me.script_6_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_1_cmdb.FormattingEnabled = True
        Me.script_6_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_6_step_1_cmdb.Name = "script_6_step_1_cmdb"
        Me.script_6_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_1_cmdb.TabIndex = 134
        '
        'Label216
        '
        Me.Label216.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(38, 16)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(54, 12)
        Me.Label216.TabIndex = 140
        Me.Label216.Text = "Minute"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(98, 16)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(54, 12)
        Me.Label217.TabIndex = 141
        Me.Label217.Text = "Sec."
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(158, 8)
        Me.Label218.Name = "Label218"
        Me.TableLayoutPanel17.SetRowSpan(Me.Label218, 2)
        Me.Label218.Size = New System.Drawing.Size(301, 13)
        Me.Label218.TabIndex = 143
        Me.Label218.Text = "Unit"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(465, 8)
        Me.Label219.Name = "Label219"
        Me.TableLayoutPanel17.SetRowSpan(Me.Label219, 2)
        Me.Label219.Size = New System.Drawing.Size(301, 13)
        Me.Label219.TabIndex = 142
        Me.Label219.Text = "Command"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(3, 8)
        Me.Label220.Name = "Label220"
        Me.TableLayoutPanel17.SetRowSpan(Me.Label220, 2)
        Me.Label220.Size = New System.Drawing.Size(29, 13)
        Me.Label220.TabIndex = 145
        Me.Label220.Text = "Step"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(3, 68)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(29, 13)
        Me.Label221.TabIndex = 147
        Me.Label221.Text = "2"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(3, 98)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(29, 13)
        Me.Label222.TabIndex = 148
        Me.Label222.Text = "3"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(3, 128)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(29, 13)
        Me.Label223.TabIndex = 149
        Me.Label223.Text = "4"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(3, 158)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(29, 13)
        Me.Label224.TabIndex = 150
        Me.Label224.Text = "5"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(3, 188)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(29, 13)
        Me.Label225.TabIndex = 151
        Me.Label225.Text = "6"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(3, 248)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(29, 13)
        Me.Label226.TabIndex = 155
        Me.Label226.Text = "8"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(3, 278)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(29, 13)
        Me.Label227.TabIndex = 156
        Me.Label227.Text = "9"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(3, 308)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(29, 13)
        Me.Label228.TabIndex = 154
        Me.Label228.Text = "10"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_6_step_2_minute
        '
        Me.script_6_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_6_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_2_minute.Name = "script_6_step_2_minute"
        Me.script_6_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_2_minute.TabIndex = 170
        '
        'script_6_step_3_minute
        '
        Me.script_6_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_6_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_3_minute.Name = "script_6_step_3_minute"
        Me.script_6_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_3_minute.TabIndex = 162
        '
        'script_6_step_4_minute
        '
        Me.script_6_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_6_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_4_minute.Name = "script_6_step_4_minute"
        Me.script_6_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_4_minute.TabIndex = 168
        '
        'script_6_step_5_minute
        '
        Me.script_6_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_6_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_5_minute.Name = "script_6_step_5_minute"
        Me.script_6_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_5_minute.TabIndex = 172
        '
        'script_6_step_7_minute
        '
        Me.script_6_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_6_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_7_minute.Name = "script_6_step_7_minute"
        Me.script_6_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_7_minute.TabIndex = 166
        '
        'script_6_step_9_minute
        '
        Me.script_6_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_6_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_9_minute.Name = "script_6_step_9_minute"
        Me.script_6_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_9_minute.TabIndex = 174
        '
        'script_6_step_2_sekunde
        '
        Me.script_6_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_6_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_2_sekunde.Name = "script_6_step_2_sekunde"
        Me.script_6_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_2_sekunde.TabIndex = 180
        '
        'script_6_step_8_minute
        '
        Me.script_6_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_6_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_8_minute.Name = "script_6_step_8_minute"
        Me.script_6_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_8_minute.TabIndex = 176
        '
        'script_6_step_3_sekunde
        '
        Me.script_6_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_6_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_3_sekunde.Name = "script_6_step_3_sekunde"
        Me.script_6_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_3_sekunde.TabIndex = 179
        '
        'script_6_step_4_sekunde
        '
        Me.script_6_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_6_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_4_sekunde.Name = "script_6_step_4_sekunde"
        Me.script_6_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_4_sekunde.TabIndex = 169
        '
        'script_6_step_6_minute
        '
        Me.script_6_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_6_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_6_minute.Name = "script_6_step_6_minute"
        Me.script_6_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_6_minute.TabIndex = 181
        '
        'script_6_step_5_sekunde
        '
        Me.script_6_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_6_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_5_sekunde.Name = "script_6_step_5_sekunde"
        Me.script_6_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_5_sekunde.TabIndex = 178
        '
        'script_6_step_8_sekunde
        '
        Me.script_6_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_6_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_8_sekunde.Name = "script_6_step_8_sekunde"
        Me.script_6_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_8_sekunde.TabIndex = 171
        '
        'script_6_step_7_sekunde
        '
        Me.script_6_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_6_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_7_sekunde.Name = "script_6_step_7_sekunde"
        Me.script_6_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_7_sekunde.TabIndex = 175
        '
        'script_6_step_6_sekunde
        '
        Me.script_6_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_6_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_6_sekunde.Name = "script_6_step_6_sekunde"
        Me.script_6_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_6_sekunde.TabIndex = 177
        '
        'script_6_step_10_minute
        '
        Me.script_6_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_6_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_10_minute.Name = "script_6_step_10_minute"
        Me.script_6_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_10_minute.TabIndex = 182
        '
        'script_6_step_10_sekunde
        '
        Me.script_6_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_6_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_10_sekunde.Name = "script_6_step_10_sekunde"
        Me.script_6_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_10_sekunde.TabIndex = 183
        '
        'script_6_step_9_sekunde
        '
        Me.script_6_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_6_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_6_step_9_sekunde.Name = "script_6_step_9_sekunde"
        Me.script_6_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_6_step_9_sekunde.TabIndex = 173
        '
        'script_6_step_2_cmda
        '
        Me.script_6_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_2_cmda.FormattingEnabled = True
        Me.script_6_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_6_step_2_cmda.Name = "script_6_step_2_cmda"
        Me.script_6_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_2_cmda.TabIndex = 185
        '
        'script_6_step_3_cmda
        '
        Me.script_6_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_3_cmda.FormattingEnabled = True
        Me.script_6_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_6_step_3_cmda.Name = "script_6_step_3_cmda"
        Me.script_6_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_3_cmda.TabIndex = 187
        '
        'script_6_step_4_cmda
        '
        Me.script_6_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_4_cmda.FormattingEnabled = True
        Me.script_6_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_6_step_4_cmda.Name = "script_6_step_4_cmda"
        Me.script_6_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_4_cmda.TabIndex = 188
        '
        'script_6_step_5_cmda
        '
        Me.script_6_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_5_cmda.FormattingEnabled = True
        Me.script_6_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_6_step_5_cmda.Name = "script_6_step_5_cmda"
        Me.script_6_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_5_cmda.TabIndex = 189
        '
        'script_6_step_6_cmda
        '
        Me.script_6_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_6_cmda.FormattingEnabled = True
        Me.script_6_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_6_step_6_cmda.Name = "script_6_step_6_cmda"
        Me.script_6_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_6_cmda.TabIndex = 184
        '
        'script_6_step_7_cmda
        '
        Me.script_6_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_7_cmda.FormattingEnabled = True
        Me.script_6_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_6_step_7_cmda.Name = "script_6_step_7_cmda"
        Me.script_6_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_7_cmda.TabIndex = 186
        '
        'script_6_step_8_cmda
        '
        Me.script_6_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_8_cmda.FormattingEnabled = True
        Me.script_6_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_6_step_8_cmda.Name = "script_6_step_8_cmda"
        Me.script_6_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_8_cmda.TabIndex = 191
        '
        'script_6_step_9_cmda
        '
        Me.script_6_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_9_cmda.FormattingEnabled = True
        Me.script_6_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_6_step_9_cmda.Name = "script_6_step_9_cmda"
        Me.script_6_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_9_cmda.TabIndex = 190
        '
        'script_6_step_10_cmda
        '
        Me.script_6_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_10_cmda.FormattingEnabled = True
        Me.script_6_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_6_step_10_cmda.Name = "script_6_step_10_cmda"
        Me.script_6_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_10_cmda.TabIndex = 192
        '
        'script_6_step_2_cmdb
        '
        Me.script_6_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_2_cmdb.FormattingEnabled = True
        Me.script_6_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_6_step_2_cmdb.Name = "script_6_step_2_cmdb"
        Me.script_6_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_2_cmdb.TabIndex = 200
        '
        'script_6_step_3_cmdb
        '
        Me.script_6_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_3_cmdb.FormattingEnabled = True
        Me.script_6_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_6_step_3_cmdb.Name = "script_6_step_3_cmdb"
        Me.script_6_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_3_cmdb.TabIndex = 197
        '
        'script_6_step_4_cmdb
        '
        Me.script_6_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_4_cmdb.FormattingEnabled = True
        Me.script_6_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_6_step_4_cmdb.Name = "script_6_step_4_cmdb"
        Me.script_6_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_4_cmdb.TabIndex = 193
        '
        'script_6_step_5_cmdb
        '
        Me.script_6_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_5_cmdb.FormattingEnabled = True
        Me.script_6_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_6_step_5_cmdb.Name = "script_6_step_5_cmdb"
        Me.script_6_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_5_cmdb.TabIndex = 195
        '
        'script_6_step_6_cmdb
        '
        Me.script_6_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_6_step_6_cmdb.FormattingEnabled = True
        Me.script_6_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_6_step_6_cmdb.Name = "script_6_step_6_cmdb"
        Me.script_6_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_6_step_6_cmdb.TabIndex = 198
    End Sub

End Class
