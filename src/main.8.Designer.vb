Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel14.TabIndex = 3
        '
        'Label166
        '
        Me.Label166.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(3, 218)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(29, 13)
        Me.Label166.TabIndex = 152
        Me.Label166.Text = "7"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(3, 38)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(29, 13)
        Me.Label167.TabIndex = 146
        Me.Label167.Text = "1"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_3_step_1_minute
        '
        Me.script_3_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_3_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_1_minute.Name = "script_3_step_1_minute"
        Me.script_3_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_1_minute.TabIndex = 137
        '
        'script_3_step_1_sekunde
        '
        Me.script_3_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_3_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_1_sekunde.Name = "script_3_step_1_sekunde"
        Me.script_3_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_1_sekunde.TabIndex = 138
        '
        'script_3_step_1_cmda
        '
        Me.script_3_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_1_cmda.FormattingEnabled = True
        Me.script_3_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_3_step_1_cmda.Name = "script_3_step_1_cmda"
        Me.script_3_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_1_cmda.TabIndex = 135
        '
        'script_3_step_1_cmdb
        '
        Me.script_3_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_1_cmdb.FormattingEnabled = True
        Me.script_3_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_3_step_1_cmdb.Name = "script_3_step_1_cmdb"
        Me.script_3_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_1_cmdb.TabIndex = 134
        '
        'Label168
        '
        Me.Label168.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(38, 16)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(54, 12)
        Me.Label168.TabIndex = 140
        Me.Label168.Text = "Minute"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(98, 16)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(54, 12)
        Me.Label169.TabIndex = 141
        Me.Label169.Text = "Sec."
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(158, 8)
        Me.Label170.Name = "Label170"
        Me.TableLayoutPanel14.SetRowSpan(Me.Label170, 2)
        Me.Label170.Size = New System.Drawing.Size(301, 13)
        Me.Label170.TabIndex = 143
        Me.Label170.Text = "Unit"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(465, 8)
        Me.Label171.Name = "Label171"
        Me.TableLayoutPanel14.SetRowSpan(Me.Label171, 2)
        Me.Label171.Size = New System.Drawing.Size(301, 13)
        Me.Label171.TabIndex = 142
        Me.Label171.Text = "Command"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(3, 8)
        Me.Label172.Name = "Label172"
        Me.TableLayoutPanel14.SetRowSpan(Me.Label172, 2)
        Me.Label172.Size = New System.Drawing.Size(29, 13)
        Me.Label172.TabIndex = 145
        Me.Label172.Text = "Step"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(3, 68)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(29, 13)
        Me.Label173.TabIndex = 147
        Me.Label173.Text = "2"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(3, 98)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(29, 13)
        Me.Label174.TabIndex = 148
        Me.Label174.Text = "3"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(3, 128)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(29, 13)
        Me.Label175.TabIndex = 149
        Me.Label175.Text = "4"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(3, 158)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(29, 13)
        Me.Label176.TabIndex = 150
        Me.Label176.Text = "5"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(3, 188)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(29, 13)
        Me.Label177.TabIndex = 151
        Me.Label177.Text = "6"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(3, 248)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(29, 13)
        Me.Label178.TabIndex = 155
        Me.Label178.Text = "8"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(3, 278)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(29, 13)
        Me.Label179.TabIndex = 156
        Me.Label179.Text = "9"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(3, 308)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(29, 13)
        Me.Label180.TabIndex = 154
        Me.Label180.Text = "10"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_3_step_2_minute
        '
        Me.script_3_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_3_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_2_minute.Name = "script_3_step_2_minute"
        Me.script_3_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_2_minute.TabIndex = 170
        '
        'script_3_step_3_minute
        '
        Me.script_3_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_3_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_3_minute.Name = "script_3_step_3_minute"
        Me.script_3_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_3_minute.TabIndex = 162
        '
        'script_3_step_4_minute
        '
        Me.script_3_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_3_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_4_minute.Name = "script_3_step_4_minute"
        Me.script_3_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_4_minute.TabIndex = 168
        '
        'script_3_step_5_minute
        '
        Me.script_3_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_3_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_5_minute.Name = "script_3_step_5_minute"
        Me.script_3_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_5_minute.TabIndex = 172
        '
        'script_3_step_7_minute
        '
        Me.script_3_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_3_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_7_minute.Name = "script_3_step_7_minute"
        Me.script_3_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_7_minute.TabIndex = 166
        '
        'script_3_step_9_minute
        '
        Me.script_3_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_3_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_9_minute.Name = "script_3_step_9_minute"
        Me.script_3_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_9_minute.TabIndex = 174
        '
        'script_3_step_2_sekunde
        '
        Me.script_3_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_3_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_2_sekunde.Name = "script_3_step_2_sekunde"
        Me.script_3_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_2_sekunde.TabIndex = 180
        '
        'script_3_step_8_minute
        '
        Me.script_3_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_3_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_8_minute.Name = "script_3_step_8_minute"
        Me.script_3_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_8_minute.TabIndex = 176
        '
        'script_3_step_3_sekunde
        '
        Me.script_3_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_3_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_3_sekunde.Name = "script_3_step_3_sekunde"
        Me.script_3_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_3_sekunde.TabIndex = 179
        '
        'script_3_step_4_sekunde
        '
        Me.script_3_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_3_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_4_sekunde.Name = "script_3_step_4_sekunde"
        Me.script_3_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_4_sekunde.TabIndex = 169
        '
        'script_3_step_6_minute
        '
        Me.script_3_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_3_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_6_minute.Name = "script_3_step_6_minute"
        Me.script_3_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_6_minute.TabIndex = 181
        '
        'script_3_step_5_sekunde
        '
        Me.script_3_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_3_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_5_sekunde.Name = "script_3_step_5_sekunde"
        Me.script_3_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_5_sekunde.TabIndex = 178
        '
        'script_3_step_8_sekunde
        '
        Me.script_3_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_3_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_8_sekunde.Name = "script_3_step_8_sekunde"
        Me.script_3_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_8_sekunde.TabIndex = 171
        '
        'script_3_step_7_sekunde
        '
        Me.script_3_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_3_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_7_sekunde.Name = "script_3_step_7_sekunde"
        Me.script_3_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_7_sekunde.TabIndex = 175
        '
        'script_3_step_6_sekunde
        '
        Me.script_3_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_3_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_6_sekunde.Name = "script_3_step_6_sekunde"
        Me.script_3_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_6_sekunde.TabIndex = 177
        '
        'script_3_step_10_minute
        '
        Me.script_3_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_3_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_10_minute.Name = "script_3_step_10_minute"
        Me.script_3_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_10_minute.TabIndex = 182
        '
        'script_3_step_10_sekunde
        '
        Me.script_3_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_3_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_10_sekunde.Name = "script_3_step_10_sekunde"
        Me.script_3_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_10_sekunde.TabIndex = 183
        '
        'script_3_step_9_sekunde
        '
        Me.script_3_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_3_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_3_step_9_sekunde.Name = "script_3_step_9_sekunde"
        Me.script_3_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_3_step_9_sekunde.TabIndex = 173
        '
        'script_3_step_2_cmda
        '
        Me.script_3_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_2_cmda.FormattingEnabled = True
        Me.script_3_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_3_step_2_cmda.Name = "script_3_step_2_cmda"
        Me.script_3_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_2_cmda.TabIndex = 185
        '
        'script_3_step_3_cmda
        '
        Me.script_3_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_3_cmda.FormattingEnabled = True
        Me.script_3_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_3_step_3_cmda.Name = "script_3_step_3_cmda"
        Me.script_3_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_3_cmda.TabIndex = 187
        '
        'script_3_step_4_cmda
        '
        Me.script_3_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_4_cmda.FormattingEnabled = True
        Me.script_3_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_3_step_4_cmda.Name = "script_3_step_4_cmda"
        Me.script_3_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_4_cmda.TabIndex = 188
        '
        'script_3_step_5_cmda
        '
        Me.script_3_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_5_cmda.FormattingEnabled = True
        Me.script_3_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_3_step_5_cmda.Name = "script_3_step_5_cmda"
        Me.script_3_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_5_cmda.TabIndex = 189
        '
        'script_3_step_6_cmda
        '
        Me.script_3_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_6_cmda.FormattingEnabled = True
        Me.script_3_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_3_step_6_cmda.Name = "script_3_step_6_cmda"
        Me.script_3_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_6_cmda.TabIndex = 184
        '
        'script_3_step_7_cmda
        '
        Me.script_3_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_7_cmda.FormattingEnabled = True
        Me.script_3_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_3_step_7_cmda.Name = "script_3_step_7_cmda"
        Me.script_3_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_7_cmda.TabIndex = 186
        '
        'script_3_step_8_cmda
        '
        Me.script_3_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_8_cmda.FormattingEnabled = True
        Me.script_3_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_3_step_8_cmda.Name = "script_3_step_8_cmda"
        Me.script_3_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_8_cmda.TabIndex = 191
        '
        'script_3_step_9_cmda
        '
        Me.script_3_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_9_cmda.FormattingEnabled = True
        Me.script_3_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_3_step_9_cmda.Name = "script_3_step_9_cmda"
        Me.script_3_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_9_cmda.TabIndex = 190
        '
        'script_3_step_10_cmda
        '
        Me.script_3_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_10_cmda.FormattingEnabled = True
        Me.script_3_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_3_step_10_cmda.Name = "script_3_step_10_cmda"
        Me.script_3_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_10_cmda.TabIndex = 192
        '
        'script_3_step_2_cmdb
        '
        Me.script_3_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_2_cmdb.FormattingEnabled = True
        Me.script_3_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_3_step_2_cmdb.Name = "script_3_step_2_cmdb"
        Me.script_3_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_2_cmdb.TabIndex = 200
        '
        'script_3_step_3_cmdb
        '
        Me.script_3_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_3_cmdb.FormattingEnabled = True
        Me.script_3_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_3_step_3_cmdb.Name = "script_3_step_3_cmdb"
        Me.script_3_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_3_cmdb.TabIndex = 197
        '
        'script_3_step_4_cmdb
        '
        Me.script_3_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_4_cmdb.FormattingEnabled = True
        Me.script_3_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_3_step_4_cmdb.Name = "script_3_step_4_cmdb"
        Me.script_3_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_4_cmdb.TabIndex = 193
        '
        'script_3_step_5_cmdb
        '
        Me.script_3_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_5_cmdb.FormattingEnabled = True
        Me.script_3_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_3_step_5_cmdb.Name = "script_3_step_5_cmdb"
        Me.script_3_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_5_cmdb.TabIndex = 195
        '
        'script_3_step_6_cmdb
        '
        Me.script_3_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_6_cmdb.FormattingEnabled = True
        Me.script_3_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_3_step_6_cmdb.Name = "script_3_step_6_cmdb"
        Me.script_3_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_6_cmdb.TabIndex = 198
        '
        'script_3_step_7_cmdb
        '
        Me.script_3_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_7_cmdb.FormattingEnabled = True
        Me.script_3_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_3_step_7_cmdb.Name = "script_3_step_7_cmdb"
        Me.script_3_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_7_cmdb.TabIndex = 194
        '
        'script_3_step_8_cmdb
        '
        Me.script_3_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_8_cmdb.FormattingEnabled = True
        Me.script_3_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_3_step_8_cmdb.Name = "script_3_step_8_cmdb"
        Me.script_3_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_8_cmdb.TabIndex = 196
        '
        'script_3_step_9_cmdb
        '
        Me.script_3_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_9_cmdb.FormattingEnabled = True
        Me.script_3_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_3_step_9_cmdb.Name = "script_3_step_9_cmdb"
        Me.script_3_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_9_cmdb.TabIndex = 201
        '
        'script_3_step_10_cmdb
        '
        Me.script_3_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_3_step_10_cmdb.FormattingEnabled = True
        Me.script_3_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_3_step_10_cmdb.Name = "script_3_step_10_cmdb"
        Me.script_3_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_3_step_10_cmdb.TabIndex = 199
        '
        'Label181
        '
        Me.Label181.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label181.AutoSize = True
        Me.TableLayoutPanel14.SetColumnSpan(Me.Label181, 2)
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(38, 1)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(114, 12)
        Me.Label181.TabIndex = 202
        Me.Label181.Text = "Wait Time"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.TableLayoutPanel15)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(781, 433)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "Script 4"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 5
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label182, 0, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Label183, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_1_minute, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_1_cmda, 3, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label184, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label185, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label186, 3, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label187, 4, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label188, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label189, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label190, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label191, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Label192, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Label193, 0, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Label194, 0, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Label195, 0, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Label196, 0, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_2_minute, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_3_minute, 1, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_4_minute, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_5_minute, 1, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_7_minute, 1, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_9_minute, 1, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_8_minute, 1, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_6_minute, 1, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_10_minute, 1, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_2_cmda, 3, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_3_cmda, 3, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_4_cmda, 3, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_5_cmda, 3, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_6_cmda, 3, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_7_cmda, 3, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_8_cmda, 3, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_9_cmda, 3, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_10_cmda, 3, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.script_4_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label197, 1, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 19
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel15.TabIndex = 4
        '
        'Label182
        '
        Me.Label182.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(3, 218)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(29, 13)
        Me.Label182.TabIndex = 152
        Me.Label182.Text = "7"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(3, 38)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(29, 13)
        Me.Label183.TabIndex = 146
        Me.Label183.Text = "1"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_4_step_1_minute
        '
        Me.script_4_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_4_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_1_minute.Name = "script_4_step_1_minute"
        Me.script_4_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_1_minute.TabIndex = 137
        '
        'script_4_step_1_sekunde
        '
        Me.script_4_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_4_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_1_sekunde.Name = "script_4_step_1_sekunde"
        Me.script_4_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_1_sekunde.TabIndex = 138
        '
        'script_4_step_1_cmda
        '
        Me.script_4_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_1_cmda.FormattingEnabled = True
        Me.script_4_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_4_step_1_cmda.Name = "script_4_step_1_cmda"
        Me.script_4_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_1_cmda.TabIndex = 135
        '
        'script_4_step_1_cmdb
        '
        Me.script_4_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_1_cmdb.FormattingEnabled = True
        Me.script_4_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_4_step_1_cmdb.Name = "script_4_step_1_cmdb"
        Me.script_4_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_1_cmdb.TabIndex = 134
        '
        'Label184
        '
        Me.Label184.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(38, 16)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(54, 12)
        Me.Label184.TabIndex = 140
        Me.Label184.Text = "Minute"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Me.Label185.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(98, 16)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(54, 12)
        Me.Label185.TabIndex = 141
        Me.Label185.Text = "Sec."
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(158, 8)
        Me.Label186.Name = "Label186"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label186, 2)
        Me.Label186.Size = New System.Drawing.Size(301, 13)
        Me.Label186.TabIndex = 143
        Me.Label186.Text = "Unit"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(465, 8)
        Me.Label187.Name = "Label187"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label187, 2)
        Me.Label187.Size = New System.Drawing.Size(301, 13)
        Me.Label187.TabIndex = 142
        Me.Label187.Text = "Command"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(3, 8)
        Me.Label188.Name = "Label188"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label188, 2)
        Me.Label188.Size = New System.Drawing.Size(29, 13)
        Me.Label188.TabIndex = 145
        Me.Label188.Text = "Step"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(3, 68)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(29, 13)
        Me.Label189.TabIndex = 147
        Me.Label189.Text = "2"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(3, 98)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(29, 13)
        Me.Label190.TabIndex = 148
        Me.Label190.Text = "3"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(3, 128)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(29, 13)
        Me.Label191.TabIndex = 149
        Me.Label191.Text = "4"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(3, 158)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(29, 13)
        Me.Label192.TabIndex = 150
        Me.Label192.Text = "5"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(3, 188)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(29, 13)
        Me.Label193.TabIndex = 151
        Me.Label193.Text = "6"
    End Sub

End Class
