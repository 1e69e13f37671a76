Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel19.TabIndex = 8
        '
        'Label246
        '
        Me.Label246.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(3, 218)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(29, 13)
        Me.Label246.TabIndex = 152
        Me.Label246.Text = "7"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(3, 38)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(29, 13)
        Me.Label247.TabIndex = 146
        Me.Label247.Text = "1"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_8_step_1_minute
        '
        Me.script_8_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_8_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_1_minute.Name = "script_8_step_1_minute"
        Me.script_8_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_1_minute.TabIndex = 137
        '
        'script_8_step_1_sekunde
        '
        Me.script_8_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_8_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_1_sekunde.Name = "script_8_step_1_sekunde"
        Me.script_8_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_1_sekunde.TabIndex = 138
        '
        'script_8_step_1_cmda
        '
        Me.script_8_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_1_cmda.FormattingEnabled = True
        Me.script_8_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_8_step_1_cmda.Name = "script_8_step_1_cmda"
        Me.script_8_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_1_cmda.TabIndex = 135
        '
        'script_8_step_1_cmdb
        '
        Me.script_8_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_1_cmdb.FormattingEnabled = True
        Me.script_8_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_8_step_1_cmdb.Name = "script_8_step_1_cmdb"
        Me.script_8_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_1_cmdb.TabIndex = 134
        '
        'Label248
        '
        Me.Label248.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(38, 16)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(54, 12)
        Me.Label248.TabIndex = 140
        Me.Label248.Text = "Minute"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label249
        '
        Me.Label249.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(98, 16)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(54, 12)
        Me.Label249.TabIndex = 141
        Me.Label249.Text = "Sec."
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(158, 8)
        Me.Label250.Name = "Label250"
        Me.TableLayoutPanel19.SetRowSpan(Me.Label250, 2)
        Me.Label250.Size = New System.Drawing.Size(301, 13)
        Me.Label250.TabIndex = 143
        Me.Label250.Text = "Unit"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(465, 8)
        Me.Label251.Name = "Label251"
        Me.TableLayoutPanel19.SetRowSpan(Me.Label251, 2)
        Me.Label251.Size = New System.Drawing.Size(301, 13)
        Me.Label251.TabIndex = 142
        Me.Label251.Text = "Command"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(3, 8)
        Me.Label252.Name = "Label252"
        Me.TableLayoutPanel19.SetRowSpan(Me.Label252, 2)
        Me.Label252.Size = New System.Drawing.Size(29, 13)
        Me.Label252.TabIndex = 145
        Me.Label252.Text = "Step"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(3, 68)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(29, 13)
        Me.Label253.TabIndex = 147
        Me.Label253.Text = "2"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(3, 98)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(29, 13)
        Me.Label254.TabIndex = 148
        Me.Label254.Text = "3"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(3, 128)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(29, 13)
        Me.Label255.TabIndex = 149
        Me.Label255.Text = "4"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(3, 158)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(29, 13)
        Me.Label256.TabIndex = 150
        Me.Label256.Text = "5"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(3, 188)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(29, 13)
        Me.Label257.TabIndex = 151
        Me.Label257.Text = "6"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(3, 248)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(29, 13)
        Me.Label258.TabIndex = 155
        Me.Label258.Text = "8"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(3, 278)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(29, 13)
        Me.Label259.TabIndex = 156
        Me.Label259.Text = "9"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(3, 308)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(29, 13)
        Me.Label260.TabIndex = 154
        Me.Label260.Text = "10"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_8_step_2_minute
        '
        Me.script_8_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_8_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_2_minute.Name = "script_8_step_2_minute"
        Me.script_8_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_2_minute.TabIndex = 170
        '
        'script_8_step_3_minute
        '
        Me.script_8_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_8_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_3_minute.Name = "script_8_step_3_minute"
        Me.script_8_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_3_minute.TabIndex = 162
        '
        'script_8_step_4_minute
        '
        Me.script_8_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_8_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_4_minute.Name = "script_8_step_4_minute"
        Me.script_8_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_4_minute.TabIndex = 168
        '
        'script_8_step_5_minute
        '
        Me.script_8_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_8_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_5_minute.Name = "script_8_step_5_minute"
        Me.script_8_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_5_minute.TabIndex = 172
        '
        'script_8_step_7_minute
        '
        Me.script_8_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_8_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_7_minute.Name = "script_8_step_7_minute"
        Me.script_8_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_7_minute.TabIndex = 166
        '
        'script_8_step_9_minute
        '
        Me.script_8_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_8_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_9_minute.Name = "script_8_step_9_minute"
        Me.script_8_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_9_minute.TabIndex = 174
        '
        'script_8_step_2_sekunde
        '
        Me.script_8_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_8_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_2_sekunde.Name = "script_8_step_2_sekunde"
        Me.script_8_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_2_sekunde.TabIndex = 180
        '
        'script_8_step_8_minute
        '
        Me.script_8_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_8_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_8_minute.Name = "script_8_step_8_minute"
        Me.script_8_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_8_minute.TabIndex = 176
        '
        'script_8_step_3_sekunde
        '
        Me.script_8_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_8_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_3_sekunde.Name = "script_8_step_3_sekunde"
        Me.script_8_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_3_sekunde.TabIndex = 179
        '
        'script_8_step_4_sekunde
        '
        Me.script_8_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_8_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_4_sekunde.Name = "script_8_step_4_sekunde"
        Me.script_8_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_4_sekunde.TabIndex = 169
        '
        'script_8_step_6_minute
        '
        Me.script_8_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_8_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_6_minute.Name = "script_8_step_6_minute"
        Me.script_8_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_6_minute.TabIndex = 181
        '
        'script_8_step_5_sekunde
        '
        Me.script_8_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_8_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_5_sekunde.Name = "script_8_step_5_sekunde"
        Me.script_8_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_5_sekunde.TabIndex = 178
        '
        'script_8_step_8_sekunde
        '
        Me.script_8_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_8_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_8_sekunde.Name = "script_8_step_8_sekunde"
        Me.script_8_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_8_sekunde.TabIndex = 171
        '
        'script_8_step_7_sekunde
        '
        Me.script_8_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_8_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_7_sekunde.Name = "script_8_step_7_sekunde"
        Me.script_8_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_7_sekunde.TabIndex = 175
        '
        'script_8_step_6_sekunde
        '
        Me.script_8_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_8_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_6_sekunde.Name = "script_8_step_6_sekunde"
        Me.script_8_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_6_sekunde.TabIndex = 177
        '
        'script_8_step_10_minute
        '
        Me.script_8_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_8_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_10_minute.Name = "script_8_step_10_minute"
        Me.script_8_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_10_minute.TabIndex = 182
        '
        'script_8_step_10_sekunde
        '
        Me.script_8_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_8_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_10_sekunde.Name = "script_8_step_10_sekunde"
        Me.script_8_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_10_sekunde.TabIndex = 183
        '
        'script_8_step_9_sekunde
        '
        Me.script_8_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_8_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_8_step_9_sekunde.Name = "script_8_step_9_sekunde"
        Me.script_8_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_8_step_9_sekunde.TabIndex = 173
        '
        'script_8_step_2_cmda
        '
        Me.script_8_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_2_cmda.FormattingEnabled = True
        Me.script_8_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_8_step_2_cmda.Name = "script_8_step_2_cmda"
        Me.script_8_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_2_cmda.TabIndex = 185
        '
        'script_8_step_3_cmda
        '
        Me.script_8_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_3_cmda.FormattingEnabled = True
        Me.script_8_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_8_step_3_cmda.Name = "script_8_step_3_cmda"
        Me.script_8_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_3_cmda.TabIndex = 187
        '
        'script_8_step_4_cmda
        '
        Me.script_8_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_4_cmda.FormattingEnabled = True
        Me.script_8_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_8_step_4_cmda.Name = "script_8_step_4_cmda"
        Me.script_8_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_4_cmda.TabIndex = 188
        '
        'script_8_step_5_cmda
        '
        Me.script_8_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_5_cmda.FormattingEnabled = True
        Me.script_8_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_8_step_5_cmda.Name = "script_8_step_5_cmda"
        Me.script_8_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_5_cmda.TabIndex = 189
        '
        'script_8_step_6_cmda
        '
        Me.script_8_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_6_cmda.FormattingEnabled = True
        Me.script_8_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_8_step_6_cmda.Name = "script_8_step_6_cmda"
        Me.script_8_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_6_cmda.TabIndex = 184
        '
        'script_8_step_7_cmda
        '
        Me.script_8_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_7_cmda.FormattingEnabled = True
        Me.script_8_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_8_step_7_cmda.Name = "script_8_step_7_cmda"
        Me.script_8_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_7_cmda.TabIndex = 186
        '
        'script_8_step_8_cmda
        '
        Me.script_8_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_8_cmda.FormattingEnabled = True
        Me.script_8_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_8_step_8_cmda.Name = "script_8_step_8_cmda"
        Me.script_8_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_8_cmda.TabIndex = 191
        '
        'script_8_step_9_cmda
        '
        Me.script_8_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_9_cmda.FormattingEnabled = True
        Me.script_8_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_8_step_9_cmda.Name = "script_8_step_9_cmda"
        Me.script_8_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_9_cmda.TabIndex = 190
        '
        'script_8_step_10_cmda
        '
        Me.script_8_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_10_cmda.FormattingEnabled = True
        Me.script_8_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_8_step_10_cmda.Name = "script_8_step_10_cmda"
        Me.script_8_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_10_cmda.TabIndex = 192
        '
        'script_8_step_2_cmdb
        '
        Me.script_8_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_2_cmdb.FormattingEnabled = True
        Me.script_8_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_8_step_2_cmdb.Name = "script_8_step_2_cmdb"
        Me.script_8_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_2_cmdb.TabIndex = 200
        '
        'script_8_step_3_cmdb
        '
        Me.script_8_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_3_cmdb.FormattingEnabled = True
        Me.script_8_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_8_step_3_cmdb.Name = "script_8_step_3_cmdb"
        Me.script_8_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_3_cmdb.TabIndex = 197
        '
        'script_8_step_4_cmdb
        '
        Me.script_8_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_4_cmdb.FormattingEnabled = True
        Me.script_8_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_8_step_4_cmdb.Name = "script_8_step_4_cmdb"
        Me.script_8_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_4_cmdb.TabIndex = 193
        '
        'script_8_step_5_cmdb
        '
        Me.script_8_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_5_cmdb.FormattingEnabled = True
        Me.script_8_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_8_step_5_cmdb.Name = "script_8_step_5_cmdb"
        Me.script_8_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_5_cmdb.TabIndex = 195
        '
        'script_8_step_6_cmdb
        '
        Me.script_8_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_6_cmdb.FormattingEnabled = True
        Me.script_8_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_8_step_6_cmdb.Name = "script_8_step_6_cmdb"
        Me.script_8_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_6_cmdb.TabIndex = 198
        '
        'script_8_step_7_cmdb
        '
        Me.script_8_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_7_cmdb.FormattingEnabled = True
        Me.script_8_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_8_step_7_cmdb.Name = "script_8_step_7_cmdb"
        Me.script_8_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_7_cmdb.TabIndex = 194
        '
        'script_8_step_8_cmdb
        '
        Me.script_8_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_8_cmdb.FormattingEnabled = True
        Me.script_8_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_8_step_8_cmdb.Name = "script_8_step_8_cmdb"
        Me.script_8_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_8_cmdb.TabIndex = 196
        '
        'script_8_step_9_cmdb
        '
        Me.script_8_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_9_cmdb.FormattingEnabled = True
        Me.script_8_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_8_step_9_cmdb.Name = "script_8_step_9_cmdb"
        Me.script_8_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_9_cmdb.TabIndex = 201
        '
        'script_8_step_10_cmdb
        '
        Me.script_8_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_8_step_10_cmdb.FormattingEnabled = True
        Me.script_8_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_8_step_10_cmdb.Name = "script_8_step_10_cmdb"
        Me.script_8_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_8_step_10_cmdb.TabIndex = 199
        '
        'Label261
        '
        Me.Label261.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label261.AutoSize = True
        Me.TableLayoutPanel19.SetColumnSpan(Me.Label261, 2)
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(38, 1)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(114, 12)
        Me.Label261.TabIndex = 202
        Me.Label261.Text = "Wait Time"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'CheckBox50
        '
        Me.CheckBox50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(288, 65)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(14, 14)
        Me.CheckBox50.TabIndex = 183
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(288, 115)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(14, 14)
        Me.CheckBox82.TabIndex = 287
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(268, 115)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(14, 14)
        Me.CheckBox102.TabIndex = 270
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 585)
        Me.Controls.Add(Me.main_layout)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(844, 612)
        Me.MinimumSize = New System.Drawing.Size(844, 612)
        Me.Name = "main"
        Me.Text = "UAC5 Control v2.6 - 2015"
        Me.main_layout.ResumeLayout(False)
        Me.main_layout.PerformLayout()
        CType(Me.connect_ip_port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.main_tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.rtc_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtc_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtc_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtc_tag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtc_monat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtc_jahr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.gw_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sub_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sub_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sub_d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ip_d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sub_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gw_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gw_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gw_d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ip_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ip_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ip_c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.trigger_1_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_1_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_1_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_2_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_2_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_2_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_3_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_4_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_5_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_6_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_7_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_8_stunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_3_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_4_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_5_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_6_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_7_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_8_minuten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_3_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_4_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_5_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_6_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_7_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trigger_8_sekunden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.sequence_1_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_1_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_1_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_1_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_1_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_1_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_1_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_2_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_3_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_4_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_5_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_6_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_7_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_8_start_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_2_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_3_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_4_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_5_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_6_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_7_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_8_start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_2_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_3_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_4_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_5_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_6_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_7_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_8_end_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_2_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_3_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_4_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_5_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_6_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_7_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_8_end_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_2_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_3_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_4_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_5_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_6_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_7_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_8_intervall_stunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_2_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_3_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_4_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_5_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_6_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_7_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_8_intervall_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_2_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_3_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_4_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_5_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_6_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_7_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sequence_8_intervall_sekunde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()

    End Sub
End Class
