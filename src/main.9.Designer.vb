Partial Class main
    Inherits System.Windows.Forms.Form

    'ACHTUNG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(3, 248)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(29, 13)
        Me.Label194.TabIndex = 155
        Me.Label194.Text = "8"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(3, 278)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(29, 13)
        Me.Label195.TabIndex = 156
        Me.Label195.Text = "9"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(3, 308)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(29, 13)
        Me.Label196.TabIndex = 154
        Me.Label196.Text = "10"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_4_step_2_minute
        '
        Me.script_4_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_4_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_2_minute.Name = "script_4_step_2_minute"
        Me.script_4_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_2_minute.TabIndex = 170
        '
        'script_4_step_3_minute
        '
        Me.script_4_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_4_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_3_minute.Name = "script_4_step_3_minute"
        Me.script_4_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_3_minute.TabIndex = 162
        '
        'script_4_step_4_minute
        '
        Me.script_4_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_4_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_4_minute.Name = "script_4_step_4_minute"
        Me.script_4_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_4_minute.TabIndex = 168
        '
        'script_4_step_5_minute
        '
        Me.script_4_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_4_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_5_minute.Name = "script_4_step_5_minute"
        Me.script_4_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_5_minute.TabIndex = 172
        '
        'script_4_step_7_minute
        '
        Me.script_4_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_4_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_7_minute.Name = "script_4_step_7_minute"
        Me.script_4_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_7_minute.TabIndex = 166
        '
        'script_4_step_9_minute
        '
        Me.script_4_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_4_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_9_minute.Name = "script_4_step_9_minute"
        Me.script_4_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_9_minute.TabIndex = 174
        '
        'script_4_step_2_sekunde
        '
        Me.script_4_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_4_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_2_sekunde.Name = "script_4_step_2_sekunde"
        Me.script_4_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_2_sekunde.TabIndex = 180
        '
        'script_4_step_8_minute
        '
        Me.script_4_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_4_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_8_minute.Name = "script_4_step_8_minute"
        Me.script_4_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_8_minute.TabIndex = 176
        '
        'script_4_step_3_sekunde
        '
        Me.script_4_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_4_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_3_sekunde.Name = "script_4_step_3_sekunde"
        Me.script_4_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_3_sekunde.TabIndex = 179
        '
        'script_4_step_4_sekunde
        '
        Me.script_4_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_4_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_4_sekunde.Name = "script_4_step_4_sekunde"
        Me.script_4_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_4_sekunde.TabIndex = 169
        '
        'script_4_step_6_minute
        '
        Me.script_4_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_4_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_6_minute.Name = "script_4_step_6_minute"
        Me.script_4_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_6_minute.TabIndex = 181
        '
        'script_4_step_5_sekunde
        '
        Me.script_4_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_4_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_5_sekunde.Name = "script_4_step_5_sekunde"
        Me.script_4_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_5_sekunde.TabIndex = 178
        '
        'script_4_step_8_sekunde
        '
        Me.script_4_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_4_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_8_sekunde.Name = "script_4_step_8_sekunde"
        Me.script_4_step_8_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_8_sekunde.TabIndex = 171
        '
        'script_4_step_7_sekunde
        '
        Me.script_4_step_7_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_7_sekunde.Location = New System.Drawing.Point(98, 215)
        Me.script_4_step_7_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_7_sekunde.Name = "script_4_step_7_sekunde"
        Me.script_4_step_7_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_7_sekunde.TabIndex = 175
        '
        'script_4_step_6_sekunde
        '
        Me.script_4_step_6_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_6_sekunde.Location = New System.Drawing.Point(98, 185)
        Me.script_4_step_6_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_6_sekunde.Name = "script_4_step_6_sekunde"
        Me.script_4_step_6_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_6_sekunde.TabIndex = 177
        '
        'script_4_step_10_minute
        '
        Me.script_4_step_10_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_10_minute.Location = New System.Drawing.Point(38, 305)
        Me.script_4_step_10_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_10_minute.Name = "script_4_step_10_minute"
        Me.script_4_step_10_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_10_minute.TabIndex = 182
        '
        'script_4_step_10_sekunde
        '
        Me.script_4_step_10_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_10_sekunde.Location = New System.Drawing.Point(98, 305)
        Me.script_4_step_10_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_10_sekunde.Name = "script_4_step_10_sekunde"
        Me.script_4_step_10_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_10_sekunde.TabIndex = 183
        '
        'script_4_step_9_sekunde
        '
        Me.script_4_step_9_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_9_sekunde.Location = New System.Drawing.Point(98, 275)
        Me.script_4_step_9_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_4_step_9_sekunde.Name = "script_4_step_9_sekunde"
        Me.script_4_step_9_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_4_step_9_sekunde.TabIndex = 173
        '
        'script_4_step_2_cmda
        '
        Me.script_4_step_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_2_cmda.FormattingEnabled = True
        Me.script_4_step_2_cmda.Location = New System.Drawing.Point(158, 64)
        Me.script_4_step_2_cmda.Name = "script_4_step_2_cmda"
        Me.script_4_step_2_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_2_cmda.TabIndex = 185
        '
        'script_4_step_3_cmda
        '
        Me.script_4_step_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_3_cmda.FormattingEnabled = True
        Me.script_4_step_3_cmda.Location = New System.Drawing.Point(158, 94)
        Me.script_4_step_3_cmda.Name = "script_4_step_3_cmda"
        Me.script_4_step_3_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_3_cmda.TabIndex = 187
        '
        'script_4_step_4_cmda
        '
        Me.script_4_step_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_4_cmda.FormattingEnabled = True
        Me.script_4_step_4_cmda.Location = New System.Drawing.Point(158, 124)
        Me.script_4_step_4_cmda.Name = "script_4_step_4_cmda"
        Me.script_4_step_4_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_4_cmda.TabIndex = 188
        '
        'script_4_step_5_cmda
        '
        Me.script_4_step_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_5_cmda.FormattingEnabled = True
        Me.script_4_step_5_cmda.Location = New System.Drawing.Point(158, 154)
        Me.script_4_step_5_cmda.Name = "script_4_step_5_cmda"
        Me.script_4_step_5_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_5_cmda.TabIndex = 189
        '
        'script_4_step_6_cmda
        '
        Me.script_4_step_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_6_cmda.FormattingEnabled = True
        Me.script_4_step_6_cmda.Location = New System.Drawing.Point(158, 184)
        Me.script_4_step_6_cmda.Name = "script_4_step_6_cmda"
        Me.script_4_step_6_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_6_cmda.TabIndex = 184
        '
        'script_4_step_7_cmda
        '
        Me.script_4_step_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_7_cmda.FormattingEnabled = True
        Me.script_4_step_7_cmda.Location = New System.Drawing.Point(158, 214)
        Me.script_4_step_7_cmda.Name = "script_4_step_7_cmda"
        Me.script_4_step_7_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_7_cmda.TabIndex = 186
        '
        'script_4_step_8_cmda
        '
        Me.script_4_step_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_8_cmda.FormattingEnabled = True
        Me.script_4_step_8_cmda.Location = New System.Drawing.Point(158, 244)
        Me.script_4_step_8_cmda.Name = "script_4_step_8_cmda"
        Me.script_4_step_8_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_8_cmda.TabIndex = 191
        '
        'script_4_step_9_cmda
        '
        Me.script_4_step_9_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_9_cmda.FormattingEnabled = True
        Me.script_4_step_9_cmda.Location = New System.Drawing.Point(158, 274)
        Me.script_4_step_9_cmda.Name = "script_4_step_9_cmda"
        Me.script_4_step_9_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_9_cmda.TabIndex = 190
        '
        'script_4_step_10_cmda
        '
        Me.script_4_step_10_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_10_cmda.FormattingEnabled = True
        Me.script_4_step_10_cmda.Location = New System.Drawing.Point(158, 304)
        Me.script_4_step_10_cmda.Name = "script_4_step_10_cmda"
        Me.script_4_step_10_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_10_cmda.TabIndex = 192
        '
        'script_4_step_2_cmdb
        '
        Me.script_4_step_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_2_cmdb.FormattingEnabled = True
        Me.script_4_step_2_cmdb.Location = New System.Drawing.Point(465, 64)
        Me.script_4_step_2_cmdb.Name = "script_4_step_2_cmdb"
        Me.script_4_step_2_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_2_cmdb.TabIndex = 200
        '
        'script_4_step_3_cmdb
        '
        Me.script_4_step_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_3_cmdb.FormattingEnabled = True
        Me.script_4_step_3_cmdb.Location = New System.Drawing.Point(465, 94)
        Me.script_4_step_3_cmdb.Name = "script_4_step_3_cmdb"
        Me.script_4_step_3_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_3_cmdb.TabIndex = 197
        '
        'script_4_step_4_cmdb
        '
        Me.script_4_step_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_4_cmdb.FormattingEnabled = True
        Me.script_4_step_4_cmdb.Location = New System.Drawing.Point(465, 124)
        Me.script_4_step_4_cmdb.Name = "script_4_step_4_cmdb"
        Me.script_4_step_4_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_4_cmdb.TabIndex = 193
        '
        'script_4_step_5_cmdb
        '
        Me.script_4_step_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_5_cmdb.FormattingEnabled = True
        Me.script_4_step_5_cmdb.Location = New System.Drawing.Point(465, 154)
        Me.script_4_step_5_cmdb.Name = "script_4_step_5_cmdb"
        Me.script_4_step_5_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_5_cmdb.TabIndex = 195
        '
        'script_4_step_6_cmdb
        '
        Me.script_4_step_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_6_cmdb.FormattingEnabled = True
        Me.script_4_step_6_cmdb.Location = New System.Drawing.Point(465, 184)
        Me.script_4_step_6_cmdb.Name = "script_4_step_6_cmdb"
        Me.script_4_step_6_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_6_cmdb.TabIndex = 198
        '
        'script_4_step_7_cmdb
        '
        Me.script_4_step_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_7_cmdb.FormattingEnabled = True
        Me.script_4_step_7_cmdb.Location = New System.Drawing.Point(465, 214)
        Me.script_4_step_7_cmdb.Name = "script_4_step_7_cmdb"
        Me.script_4_step_7_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_7_cmdb.TabIndex = 194
        '
        'script_4_step_8_cmdb
        '
        Me.script_4_step_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_8_cmdb.FormattingEnabled = True
        Me.script_4_step_8_cmdb.Location = New System.Drawing.Point(465, 244)
        Me.script_4_step_8_cmdb.Name = "script_4_step_8_cmdb"
        Me.script_4_step_8_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_8_cmdb.TabIndex = 196
        '
        'script_4_step_9_cmdb
        '
        Me.script_4_step_9_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_9_cmdb.FormattingEnabled = True
        Me.script_4_step_9_cmdb.Location = New System.Drawing.Point(465, 274)
        Me.script_4_step_9_cmdb.Name = "script_4_step_9_cmdb"
        Me.script_4_step_9_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_9_cmdb.TabIndex = 201
        '
        'script_4_step_10_cmdb
        '
        Me.script_4_step_10_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_4_step_10_cmdb.FormattingEnabled = True
        Me.script_4_step_10_cmdb.Location = New System.Drawing.Point(465, 304)
        Me.script_4_step_10_cmdb.Name = "script_4_step_10_cmdb"
        Me.script_4_step_10_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_4_step_10_cmdb.TabIndex = 199
        '
        'Label197
        '
        Me.Label197.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label197.AutoSize = True
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label197, 2)
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(38, 1)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(114, 12)
        Me.Label197.TabIndex = 202
        Me.Label197.Text = "Wait Time"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.TableLayoutPanel16)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(781, 433)
        Me.TabPage14.TabIndex = 4
        Me.TabPage14.Text = "Script 5"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 5
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label198, 0, 8)
        Me.TableLayoutPanel16.Controls.Add(Me.Label199, 0, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_1_minute, 1, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_1_sekunde, 2, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_1_cmda, 3, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_1_cmdb, 4, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.Label200, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label201, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label202, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label203, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label204, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label205, 0, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.Label206, 0, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.Label207, 0, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.Label208, 0, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.Label209, 0, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.Label210, 0, 9)
        Me.TableLayoutPanel16.Controls.Add(Me.Label211, 0, 10)
        Me.TableLayoutPanel16.Controls.Add(Me.Label212, 0, 11)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_2_minute, 1, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_3_minute, 1, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_4_minute, 1, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_5_minute, 1, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_7_minute, 1, 8)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_9_minute, 1, 10)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_2_sekunde, 2, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_8_minute, 1, 9)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_3_sekunde, 2, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_4_sekunde, 2, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_6_minute, 1, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_5_sekunde, 2, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_8_sekunde, 2, 9)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_7_sekunde, 2, 8)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_6_sekunde, 2, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_10_minute, 1, 11)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_10_sekunde, 2, 11)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_9_sekunde, 2, 10)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_2_cmda, 3, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_3_cmda, 3, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_4_cmda, 3, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_5_cmda, 3, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_6_cmda, 3, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_7_cmda, 3, 8)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_8_cmda, 3, 9)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_9_cmda, 3, 10)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_10_cmda, 3, 11)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_2_cmdb, 4, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_3_cmdb, 4, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_4_cmdb, 4, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_5_cmdb, 4, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_6_cmdb, 4, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_7_cmdb, 4, 8)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_8_cmdb, 4, 9)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_9_cmdb, 4, 10)
        Me.TableLayoutPanel16.Controls.Add(Me.script_5_step_10_cmdb, 4, 11)
        Me.TableLayoutPanel16.Controls.Add(Me.Label213, 1, 0)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 19
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(769, 421)
        Me.TableLayoutPanel16.TabIndex = 5
        '
        'Label198
        '
        Me.Label198.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(3, 218)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(29, 13)
        Me.Label198.TabIndex = 152
        Me.Label198.Text = "7"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(3, 38)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(29, 13)
        Me.Label199.TabIndex = 146
        Me.Label199.Text = "1"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_5_step_1_minute
        '
        Me.script_5_step_1_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_1_minute.Location = New System.Drawing.Point(38, 35)
        Me.script_5_step_1_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_1_minute.Name = "script_5_step_1_minute"
        Me.script_5_step_1_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_1_minute.TabIndex = 137
        '
        'script_5_step_1_sekunde
        '
        Me.script_5_step_1_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_1_sekunde.Location = New System.Drawing.Point(98, 35)
        Me.script_5_step_1_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_1_sekunde.Name = "script_5_step_1_sekunde"
        Me.script_5_step_1_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_1_sekunde.TabIndex = 138
        '
        'script_5_step_1_cmda
        '
        Me.script_5_step_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_1_cmda.FormattingEnabled = True
        Me.script_5_step_1_cmda.Location = New System.Drawing.Point(158, 34)
        Me.script_5_step_1_cmda.Name = "script_5_step_1_cmda"
        Me.script_5_step_1_cmda.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_1_cmda.TabIndex = 135
        '
        'script_5_step_1_cmdb
        '
        Me.script_5_step_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_1_cmdb.FormattingEnabled = True
        Me.script_5_step_1_cmdb.Location = New System.Drawing.Point(465, 34)
        Me.script_5_step_1_cmdb.Name = "script_5_step_1_cmdb"
        Me.script_5_step_1_cmdb.Size = New System.Drawing.Size(301, 21)
        Me.script_5_step_1_cmdb.TabIndex = 134
        '
        'Label200
        '
        Me.Label200.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(38, 16)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(54, 12)
        Me.Label200.TabIndex = 140
        Me.Label200.Text = "Minute"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(98, 16)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(54, 12)
        Me.Label201.TabIndex = 141
        Me.Label201.Text = "Sec."
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(158, 8)
        Me.Label202.Name = "Label202"
        Me.TableLayoutPanel16.SetRowSpan(Me.Label202, 2)
        Me.Label202.Size = New System.Drawing.Size(301, 13)
        Me.Label202.TabIndex = 143
        Me.Label202.Text = "Unit"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(465, 8)
        Me.Label203.Name = "Label203"
        Me.TableLayoutPanel16.SetRowSpan(Me.Label203, 2)
        Me.Label203.Size = New System.Drawing.Size(301, 13)
        Me.Label203.TabIndex = 142
        Me.Label203.Text = "Command"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(3, 8)
        Me.Label204.Name = "Label204"
        Me.TableLayoutPanel16.SetRowSpan(Me.Label204, 2)
        Me.Label204.Size = New System.Drawing.Size(29, 13)
        Me.Label204.TabIndex = 145
        Me.Label204.Text = "Step"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(3, 68)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(29, 13)
        Me.Label205.TabIndex = 147
        Me.Label205.Text = "2"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(3, 98)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(29, 13)
        Me.Label206.TabIndex = 148
        Me.Label206.Text = "3"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(3, 128)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(29, 13)
        Me.Label207.TabIndex = 149
        Me.Label207.Text = "4"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(3, 158)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(29, 13)
        Me.Label208.TabIndex = 150
        Me.Label208.Text = "5"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(3, 188)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(29, 13)
        Me.Label209.TabIndex = 151
        Me.Label209.Text = "6"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(3, 248)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(29, 13)
        Me.Label210.TabIndex = 155
        Me.Label210.Text = "8"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(3, 278)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(29, 13)
        Me.Label211.TabIndex = 156
        Me.Label211.Text = "9"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(3, 308)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(29, 13)
        Me.Label212.TabIndex = 154
        Me.Label212.Text = "10"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'script_5_step_2_minute
        '
        Me.script_5_step_2_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_2_minute.Location = New System.Drawing.Point(38, 65)
        Me.script_5_step_2_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_2_minute.Name = "script_5_step_2_minute"
        Me.script_5_step_2_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_2_minute.TabIndex = 170
        '
        'script_5_step_3_minute
        '
        Me.script_5_step_3_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_3_minute.Location = New System.Drawing.Point(38, 95)
        Me.script_5_step_3_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_3_minute.Name = "script_5_step_3_minute"
        Me.script_5_step_3_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_3_minute.TabIndex = 162
        '
        'script_5_step_4_minute
        '
        Me.script_5_step_4_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_4_minute.Location = New System.Drawing.Point(38, 125)
        Me.script_5_step_4_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_4_minute.Name = "script_5_step_4_minute"
        Me.script_5_step_4_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_4_minute.TabIndex = 168
        '
        'script_5_step_5_minute
        '
        Me.script_5_step_5_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_5_minute.Location = New System.Drawing.Point(38, 155)
        Me.script_5_step_5_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_5_minute.Name = "script_5_step_5_minute"
        Me.script_5_step_5_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_5_minute.TabIndex = 172
        '
        'script_5_step_7_minute
        '
        Me.script_5_step_7_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_7_minute.Location = New System.Drawing.Point(38, 215)
        Me.script_5_step_7_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_7_minute.Name = "script_5_step_7_minute"
        Me.script_5_step_7_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_7_minute.TabIndex = 166
        '
        'script_5_step_9_minute
        '
        Me.script_5_step_9_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_9_minute.Location = New System.Drawing.Point(38, 275)
        Me.script_5_step_9_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_9_minute.Name = "script_5_step_9_minute"
        Me.script_5_step_9_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_9_minute.TabIndex = 174
        '
        'script_5_step_2_sekunde
        '
        Me.script_5_step_2_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_2_sekunde.Location = New System.Drawing.Point(98, 65)
        Me.script_5_step_2_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_2_sekunde.Name = "script_5_step_2_sekunde"
        Me.script_5_step_2_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_2_sekunde.TabIndex = 180
        '
        'script_5_step_8_minute
        '
        Me.script_5_step_8_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_8_minute.Location = New System.Drawing.Point(38, 245)
        Me.script_5_step_8_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_8_minute.Name = "script_5_step_8_minute"
        Me.script_5_step_8_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_8_minute.TabIndex = 176
        '
        'script_5_step_3_sekunde
        '
        Me.script_5_step_3_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_3_sekunde.Location = New System.Drawing.Point(98, 95)
        Me.script_5_step_3_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_3_sekunde.Name = "script_5_step_3_sekunde"
        Me.script_5_step_3_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_3_sekunde.TabIndex = 179
        '
        'script_5_step_4_sekunde
        '
        Me.script_5_step_4_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_4_sekunde.Location = New System.Drawing.Point(98, 125)
        Me.script_5_step_4_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_4_sekunde.Name = "script_5_step_4_sekunde"
        Me.script_5_step_4_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_4_sekunde.TabIndex = 169
        '
        'script_5_step_6_minute
        '
        Me.script_5_step_6_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_6_minute.Location = New System.Drawing.Point(38, 185)
        Me.script_5_step_6_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_6_minute.Name = "script_5_step_6_minute"
        Me.script_5_step_6_minute.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_6_minute.TabIndex = 181
        '
        'script_5_step_5_sekunde
        '
        Me.script_5_step_5_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_5_sekunde.Location = New System.Drawing.Point(98, 155)
        Me.script_5_step_5_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.script_5_step_5_sekunde.Name = "script_5_step_5_sekunde"
        Me.script_5_step_5_sekunde.Size = New System.Drawing.Size(54, 20)
        Me.script_5_step_5_sekunde.TabIndex = 178
        '
        'script_5_step_8_sekunde
        '
        Me.script_5_step_8_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.script_5_step_8_sekunde.Location = New System.Drawing.Point(98, 245)
        Me.script_5_step_8_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})

    End Sub

End Class
