Partial Class main
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.script_1_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_1_step_7_cmdb.Name = "script_1_step_7_cmdb"
        Me.script_1_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_7_cmdb.TabIndex = 194
        '
        'script_1_step_8_cmdb
        '
        Me.script_1_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_8_cmdb.FormattingEnabled = True
        Me.script_1_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_1_step_8_cmdb.Name = "script_1_step_8_cmdb"
        Me.script_1_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_8_cmdb.TabIndex = 196
        '
        'script_1_step_9_cmdb
        '
        Me.script_1_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_9_cmdb.FormattingEnabled = True
        Me.script_1_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_1_step_9_cmdb.Name = "script_1_step_9_cmdb"
        Me.script_1_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_9_cmdb.TabIndex = 201
        '
        'script_1_step_10_cmdb
        '
        Me.script_1_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_1_step_10_cmdb.FormattingEnabled = True
        Me.script_1_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_1_step_10_cmdb.Name = "script_1_step_10_cmdb"
        Me.script_1_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_1_step_10_cmdb.TabIndex = 199
        '
        'Label134
        '
        Me.Label134.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label134.AutoSize = True
        Me.TableLayoutPanel12.SetColumnSpan(Me.Label134, 2)
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(38, 1)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(114, 12)
        Me.Label134.TabIndex = 202
        Me.Label134.Text = "Wait Time"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TableLayoutPanel13)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(781, 433)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Script 2"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 5
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label139, 0, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.Label148, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_1_minute, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_1_cmda, 3, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label152, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label153, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label154, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label155, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label156, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label157, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label158, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label159, 0, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.Label160, 0, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.Label161, 0, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.Label162, 0, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.Label163, 0, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.Label164, 0, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_2_minute, 1, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_3_minute, 1, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_4_minute, 1, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_5_minute, 1, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_7_minute, 1, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_9_minute, 1, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_8_minute, 1, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_6_minute, 1, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_10_minute, 1, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_2_cmda, 3, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_3_cmda, 3, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_4_cmda, 3, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_5_cmda, 3, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_6_cmda, 3, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_7_cmda, 3, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_8_cmda, 3, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_9_cmda, 3, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_10_cmda, 3, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.script_2_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.Label165, 1, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 19
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel13.TabIndex = 2
        '
        'Label139
        '
        Me.Label139.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(3, 218)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(29, 13)
        Me.Label139.TabIndex = 152
        Me.Label139.Text = "7"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(3, 38)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(29, 13)
        Me.Label148.TabIndex = 146
        Me.Label148.Text = "1"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_2_step_1_minute
        '
        Me.script_2_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_2_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_1_minute.Name = "script_2_step_1_minute"
        Me.script_2_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_1_minute.TabIndex = 137
        '
        'script_2_step_1_sekunde
        '
        Me.script_2_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_2_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_1_sekunde.Name = "script_2_step_1_sekunde"
        Me.script_2_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_1_sekunde.TabIndex = 138
        '
        'script_2_step_1_cmda
        '
        Me.script_2_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_1_cmda.FormattingEnabled = True
        Me.script_2_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_2_step_1_cmda.Name = "script_2_step_1_cmda"
        Me.script_2_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_1_cmda.TabIndex = 135
        '
        'script_2_step_1_cmdb
        '
        Me.script_2_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_1_cmdb.FormattingEnabled = True
        Me.script_2_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_2_step_1_cmdb.Name = "script_2_step_1_cmdb"
        Me.script_2_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_1_cmdb.TabIndex = 134
        '
        'Label152
        '
        Me.Label152.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(38, 16)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(54, 12)
        Me.Label152.TabIndex = 140
        Me.Label152.Text = "Minute"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(98, 16)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(54, 12)
        Me.Label153.TabIndex = 141
        Me.Label153.Text = "Sec."
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(158, 8)
        Me.Label154.Name = "Label154"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label154, 2)
        Me.Label154.Size = New System.Drawing.Size(301, 13)
        Me.Label154.TabIndex = 143
        Me.Label154.Text = "Unit"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(465, 8)
        Me.Label155.Name = "Label155"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label155, 2)
        Me.Label155.Size = New System.Drawing.Size(301, 13)
        Me.Label155.TabIndex = 142
        Me.Label155.Text = "Command"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(3, 8)
        Me.Label156.Name = "Label156"
        Me.TableLayoutPanel13.SetRowSpan(Me.Label156, 2)
        Me.Label156.Size = New System.Drawing.Size(29, 13)
        Me.Label156.TabIndex = 145
        Me.Label156.Text = "Step"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(3, 68)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(29, 13)
        Me.Label157.TabIndex = 147
        Me.Label157.Text = "2"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(3, 98)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(29, 13)
        Me.Label158.TabIndex = 148
        Me.Label158.Text = "3"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(3, 128)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(29, 13)
        Me.Label159.TabIndex = 149
        Me.Label159.Text = "4"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(3, 158)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(29, 13)
        Me.Label160.TabIndex = 150
        Me.Label160.Text = "5"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(3, 188)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(29, 13)
        Me.Label161.TabIndex = 151
        Me.Label161.Text = "6"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(3, 248)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(29, 13)
        Me.Label162.TabIndex = 155
        Me.Label162.Text = "8"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(3, 278)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(29, 13)
        Me.Label163.TabIndex = 156
        Me.Label163.Text = "9"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(3, 308)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(29, 13)
        Me.Label164.TabIndex = 154
        Me.Label164.Text = "10"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_2_step_2_minute
        '
        Me.script_2_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_2_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_2_minute.Name = "script_2_step_2_minute"
        Me.script_2_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_2_minute.TabIndex = 170
        '
        'script_2_step_3_minute
        '
        Me.script_2_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_2_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_3_minute.Name = "script_2_step_3_minute"
        Me.script_2_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_3_minute.TabIndex = 162
        '
        'script_2_step_4_minute
        '
        Me.script_2_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_2_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_4_minute.Name = "script_2_step_4_minute"
        Me.script_2_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_4_minute.TabIndex = 168
        '
        'script_2_step_5_minute
        '
        Me.script_2_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_2_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_5_minute.Name = "script_2_step_5_minute"
        Me.script_2_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_5_minute.TabIndex = 172
        '
        'script_2_step_7_minute
        '
        Me.script_2_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_2_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_7_minute.Name = "script_2_step_7_minute"
        Me.script_2_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_7_minute.TabIndex = 166
        '
        'script_2_step_9_minute
        '
        Me.script_2_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_2_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_9_minute.Name = "script_2_step_9_minute"
        Me.script_2_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_9_minute.TabIndex = 174
        '
        'script_2_step_2_sekunde
        '
        Me.script_2_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_2_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_2_sekunde.Name = "script_2_step_2_sekunde"
        Me.script_2_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_2_sekunde.TabIndex = 180
        '
        'script_2_step_8_minute
        '
        Me.script_2_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_2_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_8_minute.Name = "script_2_step_8_minute"
        Me.script_2_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_8_minute.TabIndex = 176
        '
        'script_2_step_3_sekunde
        '
        Me.script_2_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_2_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_3_sekunde.Name = "script_2_step_3_sekunde"
        Me.script_2_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_3_sekunde.TabIndex = 179
        '
        'script_2_step_4_sekunde
        '
        Me.script_2_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_2_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_4_sekunde.Name = "script_2_step_4_sekunde"
        Me.script_2_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_4_sekunde.TabIndex = 169
        '
        'script_2_step_6_minute
        '
        Me.script_2_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_2_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_6_minute.Name = "script_2_step_6_minute"
        Me.script_2_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_6_minute.TabIndex = 181
        '
        'script_2_step_5_sekunde
        '
        Me.script_2_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_2_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_5_sekunde.Name = "script_2_step_5_sekunde"
        Me.script_2_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_5_sekunde.TabIndex = 178
        '
        'script_2_step_8_sekunde
        '
        Me.script_2_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_2_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_8_sekunde.Name = "script_2_step_8_sekunde"
        Me.script_2_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_8_sekunde.TabIndex = 171
        '
        'script_2_step_7_sekunde
        '
        Me.script_2_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_2_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_7_sekunde.Name = "script_2_step_7_sekunde"
        Me.script_2_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_7_sekunde.TabIndex = 175
        '
        'script_2_step_6_sekunde
        '
        Me.script_2_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_2_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_6_sekunde.Name = "script_2_step_6_sekunde"
        Me.script_2_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_6_sekunde.TabIndex = 177
        '
        'script_2_step_10_minute
        '
        Me.script_2_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_2_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_10_minute.Name = "script_2_step_10_minute"
        Me.script_2_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_10_minute.TabIndex = 182
        '
        'script_2_step_10_sekunde
        '
        Me.script_2_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_2_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_10_sekunde.Name = "script_2_step_10_sekunde"
        Me.script_2_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_10_sekunde.TabIndex = 183
        '
        'script_2_step_9_sekunde
        '
        Me.script_2_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_2_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_2_step_9_sekunde.Name = "script_2_step_9_sekunde"
        Me.script_2_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_2_step_9_sekunde.TabIndex = 173
        '
        'script_2_step_2_cmda
        '
        Me.script_2_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_2_cmda.FormattingEnabled = True
        Me.script_2_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_2_step_2_cmda.Name = "script_2_step_2_cmda"
        Me.script_2_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_2_cmda.TabIndex = 185
        '
        'script_2_step_3_cmda
        '
        Me.script_2_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_3_cmda.FormattingEnabled = True
        Me.script_2_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_2_step_3_cmda.Name = "script_2_step_3_cmda"
        Me.script_2_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_3_cmda.TabIndex = 187
        '
        'script_2_step_4_cmda
        '
        Me.script_2_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_4_cmda.FormattingEnabled = True
        Me.script_2_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_2_step_4_cmda.Name = "script_2_step_4_cmda"
        Me.script_2_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_4_cmda.TabIndex = 188
        '
        'script_2_step_5_cmda
        '
        Me.script_2_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_5_cmda.FormattingEnabled = True
        Me.script_2_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_2_step_5_cmda.Name = "script_2_step_5_cmda"
        Me.script_2_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_5_cmda.TabIndex = 189
        '
        'script_2_step_6_cmda
        '
        Me.script_2_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_6_cmda.FormattingEnabled = True
        Me.script_2_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_2_step_6_cmda.Name = "script_2_step_6_cmda"
        Me.script_2_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_6_cmda.TabIndex = 184
        '
        'script_2_step_7_cmda
        '
        Me.script_2_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_7_cmda.FormattingEnabled = True
        Me.script_2_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_2_step_7_cmda.Name = "script_2_step_7_cmda"
        Me.script_2_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_7_cmda.TabIndex = 186
        '
        'script_2_step_8_cmda
        '
        Me.script_2_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_8_cmda.FormattingEnabled = True
        Me.script_2_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_2_step_8_cmda.Name = "script_2_step_8_cmda"
        Me.script_2_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_8_cmda.TabIndex = 191
        '
        'script_2_step_9_cmda
        '
        Me.script_2_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_9_cmda.FormattingEnabled = True
        Me.script_2_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_2_step_9_cmda.Name = "script_2_step_9_cmda"
        Me.script_2_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_9_cmda.TabIndex = 190
        '
        'script_2_step_10_cmda
        '
        Me.script_2_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_10_cmda.FormattingEnabled = True
        Me.script_2_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_2_step_10_cmda.Name = "script_2_step_10_cmda"
        Me.script_2_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_10_cmda.TabIndex = 192
        '
        'script_2_step_2_cmdb
        '
        Me.script_2_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_2_cmdb.FormattingEnabled = True
        Me.script_2_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_2_step_2_cmdb.Name = "script_2_step_2_cmdb"
        Me.script_2_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_2_cmdb.TabIndex = 200
        '
        'script_2_step_3_cmdb
        '
        Me.script_2_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_3_cmdb.FormattingEnabled = True
        Me.script_2_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_2_step_3_cmdb.Name = "script_2_step_3_cmdb"
        Me.script_2_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_3_cmdb.TabIndex = 197
        '
        'script_2_step_4_cmdb
        '
        Me.script_2_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_4_cmdb.FormattingEnabled = True
        Me.script_2_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_2_step_4_cmdb.Name = "script_2_step_4_cmdb"
        Me.script_2_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_4_cmdb.TabIndex = 193
        '
        'script_2_step_5_cmdb
        '
        Me.script_2_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_5_cmdb.FormattingEnabled = True
        Me.script_2_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_2_step_5_cmdb.Name = "script_2_step_5_cmdb"
        Me.script_2_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_5_cmdb.TabIndex = 195
        '
        'script_2_step_6_cmdb
        '
        Me.script_2_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_6_cmdb.FormattingEnabled = True
        Me.script_2_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_2_step_6_cmdb.Name = "script_2_step_6_cmdb"
        Me.script_2_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_6_cmdb.TabIndex = 198
        '
        'script_2_step_7_cmdb
        '
        Me.script_2_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_7_cmdb.FormattingEnabled = True
        Me.script_2_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_2_step_7_cmdb.Name = "script_2_step_7_cmdb"
        Me.script_2_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_7_cmdb.TabIndex = 194
        '
        'script_2_step_8_cmdb
        '
        Me.script_2_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_8_cmdb.FormattingEnabled = True
        Me.script_2_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_2_step_8_cmdb.Name = "script_2_step_8_cmdb"
        Me.script_2_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_8_cmdb.TabIndex = 196
        '
        'script_2_step_9_cmdb
        '
        Me.script_2_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_9_cmdb.FormattingEnabled = True
        Me.script_2_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_2_step_9_cmdb.Name = "script_2_step_9_cmdb"
        Me.script_2_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_9_cmdb.TabIndex = 201
        '
        'script_2_step_10_cmdb
        '
        Me.script_2_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_2_step_10_cmdb.FormattingEnabled = True
        Me.script_2_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_2_step_10_cmdb.Name = "script_2_step_10_cmdb"
        Me.script_2_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_2_step_10_cmdb.TabIndex = 199
        '
        'Label165
        '
        Me.Label165.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label165.AutoSize = True
        Me.TableLayoutPanel13.SetColumnSpan(Me.Label165, 2)
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(38, 1)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(114, 12)
        Me.Label165.TabIndex = 202
        Me.Label165.Text = "Wait Time"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.TableLayoutPanel14)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(781, 433)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "Script 3"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 5
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label166, 0, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Label167, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_1_minute, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_1_cmda, 3, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label168, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label169, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label170, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label171, 4, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label172, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label173, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label174, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label175, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label176, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label177, 0, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label178, 0, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.Label179, 0, 10)
        Me.TableLayoutPanel14.Controls.Add(Me.Label180, 0, 11)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_2_minute, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_3_minute, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_4_minute, 1, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_5_minute, 1, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_7_minute, 1, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_9_minute, 1, 10)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_8_minute, 1, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_6_minute, 1, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_10_minute, 1, 11)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_2_cmda, 3, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_3_cmda, 3, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_4_cmda, 3, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_5_cmda, 3, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_6_cmda, 3, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_7_cmda, 3, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_8_cmda, 3, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_9_cmda, 3, 10)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_10_cmda, 3, 11)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel14.Controls.Add(Me.script_3_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel14.Controls.Add(Me.Label181, 1, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 19
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    End Sub
End Class
