Partial Public Class main
	Inherits System.Windows.Forms.Form

	'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
	'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
	'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
		'
		'sequence_2_start_stunde
		'
		Me.sequence_2_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_2_start_stunde.Name = "sequence_2_start_stunde"
		Me.sequence_2_start_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_2_start_stunde.TabIndex = 145
		'
		'sequence_3_start_stunde
		'
		Me.sequence_3_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_3_start_stunde.Location = New System.Drawing.Point(68, 105)
		Me.sequence_3_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_3_start_stunde.Name = "sequence_3_start_stunde"
		Me.sequence_3_start_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_3_start_stunde.TabIndex = 146
		'
		'sequence_4_start_stunde
		'
		Me.sequence_4_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_4_start_stunde.Location = New System.Drawing.Point(68, 135)
		Me.sequence_4_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_4_start_stunde.Name = "sequence_4_start_stunde"
		Me.sequence_4_start_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_4_start_stunde.TabIndex = 147
		'
		'sequence_5_start_stunde
		'
		Me.sequence_5_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_5_start_stunde.Location = New System.Drawing.Point(68, 165)
		Me.sequence_5_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_5_start_stunde.Name = "sequence_5_start_stunde"
		Me.sequence_5_start_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_5_start_stunde.TabIndex = 148
		'
		'sequence_6_start_stunde
		'
		Me.sequence_6_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_6_start_stunde.Location = New System.Drawing.Point(68, 195)
		Me.sequence_6_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_6_start_stunde.Name = "sequence_6_start_stunde"
		Me.sequence_6_start_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_6_start_stunde.TabIndex = 149
		'
		'sequence_7_start_stunde
		'
		Me.sequence_7_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_7_start_stunde.Location = New System.Drawing.Point(68, 225)
		Me.sequence_7_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_7_start_stunde.Name = "sequence_7_start_stunde"
		Me.sequence_7_start_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_7_start_stunde.TabIndex = 151
		'
		'sequence_8_start_stunde
		'
		Me.sequence_8_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_8_start_stunde.Location = New System.Drawing.Point(68, 255)
		Me.sequence_8_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_8_start_stunde.Name = "sequence_8_start_stunde"
		Me.sequence_8_start_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_8_start_stunde.TabIndex = 150
		'
		'sequence_2_start_minute
		'
		Me.sequence_2_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_2_start_minute.Location = New System.Drawing.Point(113, 75)
		Me.sequence_2_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_2_start_minute.Name = "sequence_2_start_minute"
		Me.sequence_2_start_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_2_start_minute.TabIndex = 152
		'
		'sequence_3_start_minute
		'
		Me.sequence_3_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_3_start_minute.Location = New System.Drawing.Point(113, 105)
		Me.sequence_3_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_3_start_minute.Name = "sequence_3_start_minute"
		Me.sequence_3_start_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_3_start_minute.TabIndex = 153
		'
		'sequence_4_start_minute
		'
		Me.sequence_4_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_4_start_minute.Location = New System.Drawing.Point(113, 135)
		Me.sequence_4_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_4_start_minute.Name = "sequence_4_start_minute"
		Me.sequence_4_start_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_4_start_minute.TabIndex = 154
		'
		'sequence_5_start_minute
		'
		Me.sequence_5_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_5_start_minute.Location = New System.Drawing.Point(113, 165)
		Me.sequence_5_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_5_start_minute.Name = "sequence_5_start_minute"
		Me.sequence_5_start_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_5_start_minute.TabIndex = 155
		'
		'sequence_6_start_minute
		'
		Me.sequence_6_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_6_start_minute.Location = New System.Drawing.Point(113, 195)
		Me.sequence_6_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_6_start_minute.Name = "sequence_6_start_minute"
		Me.sequence_6_start_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_6_start_minute.TabIndex = 156
		'
		'sequence_7_start_minute
		'
		Me.sequence_7_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_7_start_minute.Location = New System.Drawing.Point(113, 225)
		Me.sequence_7_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_7_start_minute.Name = "sequence_7_start_minute"
		Me.sequence_7_start_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_7_start_minute.TabIndex = 157
		'
		'sequence_8_start_minute
		'
		Me.sequence_8_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_8_start_minute.Location = New System.Drawing.Point(113, 255)
		Me.sequence_8_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_8_start_minute.Name = "sequence_8_start_minute"
		Me.sequence_8_start_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_8_start_minute.TabIndex = 158
		'
		'sequence_2_end_stunde
		'
		Me.sequence_2_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_2_end_stunde.Location = New System.Drawing.Point(158, 75)
		Me.sequence_2_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_2_end_stunde.Name = "sequence_2_end_stunde"
		Me.sequence_2_end_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_2_end_stunde.TabIndex = 159
		'
		'sequence_3_end_stunde
		'
		Me.sequence_3_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_3_end_stunde.Location = New System.Drawing.Point(158, 105)
		Me.sequence_3_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_3_end_stunde.Name = "sequence_3_end_stunde"
		Me.sequence_3_end_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_3_end_stunde.TabIndex = 160
		'
		'sequence_4_end_stunde
		'
		Me.sequence_4_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_4_end_stunde.Location = New System.Drawing.Point(158, 135)
		Me.sequence_4_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_4_end_stunde.Name = "sequence_4_end_stunde"
		Me.sequence_4_end_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_4_end_stunde.TabIndex = 161
		'
		'sequence_5_end_stunde
		'
		Me.sequence_5_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_5_end_stunde.Location = New System.Drawing.Point(158, 165)
		Me.sequence_5_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_5_end_stunde.Name = "sequence_5_end_stunde"
		Me.sequence_5_end_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_5_end_stunde.TabIndex = 162
		'
		'sequence_6_end_stunde
		'
		Me.sequence_6_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_6_end_stunde.Location = New System.Drawing.Point(158, 195)
		Me.sequence_6_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_6_end_stunde.Name = "sequence_6_end_stunde"
		Me.sequence_6_end_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_6_end_stunde.TabIndex = 163
		'
		'sequence_7_end_stunde
		'
		Me.sequence_7_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_7_end_stunde.Location = New System.Drawing.Point(158, 225)
		Me.sequence_7_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_7_end_stunde.Name = "sequence_7_end_stunde"
		Me.sequence_7_end_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_7_end_stunde.TabIndex = 164
		'
		'sequence_8_end_stunde
		'
		Me.sequence_8_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_8_end_stunde.Location = New System.Drawing.Point(158, 255)
		Me.sequence_8_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
		Me.sequence_8_end_stunde.Name = "sequence_8_end_stunde"
		Me.sequence_8_end_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_8_end_stunde.TabIndex = 165
		'
		'sequence_2_end_minute
		'
		Me.sequence_2_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_2_end_minute.Location = New System.Drawing.Point(203, 75)
		Me.sequence_2_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_2_end_minute.Name = "sequence_2_end_minute"
		Me.sequence_2_end_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_2_end_minute.TabIndex = 166
		'
		'sequence_3_end_minute
		'
		Me.sequence_3_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_3_end_minute.Location = New System.Drawing.Point(203, 105)
		Me.sequence_3_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_3_end_minute.Name = "sequence_3_end_minute"
		Me.sequence_3_end_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_3_end_minute.TabIndex = 167
		'
		'sequence_4_end_minute
		'
		Me.sequence_4_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_4_end_minute.Location = New System.Drawing.Point(203, 135)
		Me.sequence_4_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_4_end_minute.Name = "sequence_4_end_minute"
		Me.sequence_4_end_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_4_end_minute.TabIndex = 168
		'
		'sequence_5_end_minute
		'
		Me.sequence_5_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_5_end_minute.Location = New System.Drawing.Point(203, 165)
		Me.sequence_5_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_5_end_minute.Name = "sequence_5_end_minute"
		Me.sequence_5_end_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_5_end_minute.TabIndex = 169
		'
		'sequence_6_end_minute
		'
		Me.sequence_6_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_6_end_minute.Location = New System.Drawing.Point(203, 195)
		Me.sequence_6_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_6_end_minute.Name = "sequence_6_end_minute"
		Me.sequence_6_end_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_6_end_minute.TabIndex = 170
		'
		'sequence_7_end_minute
		'
		Me.sequence_7_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_7_end_minute.Location = New System.Drawing.Point(203, 225)
		Me.sequence_7_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_7_end_minute.Name = "sequence_7_end_minute"
		Me.sequence_7_end_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_7_end_minute.TabIndex = 171
		'
		'sequence_8_end_minute
		'
		Me.sequence_8_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_8_end_minute.Location = New System.Drawing.Point(203, 255)
		Me.sequence_8_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_8_end_minute.Name = "sequence_8_end_minute"
		Me.sequence_8_end_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_8_end_minute.TabIndex = 172
		'
		'sequence_2_intervall_stunde
		'
		Me.sequence_2_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_2_intervall_stunde.Location = New System.Drawing.Point(248, 75)
		Me.sequence_2_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.sequence_2_intervall_stunde.Name = "sequence_2_intervall_stunde"
		Me.sequence_2_intervall_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_2_intervall_stunde.TabIndex = 175
		'
		'sequence_3_intervall_stunde
		'
		Me.sequence_3_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_3_intervall_stunde.Location = New System.Drawing.Point(248, 105)
		Me.sequence_3_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.sequence_3_intervall_stunde.Name = "sequence_3_intervall_stunde"
		Me.sequence_3_intervall_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_3_intervall_stunde.TabIndex = 177
		'
		'sequence_4_intervall_stunde
		'
		Me.sequence_4_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_4_intervall_stunde.Location = New System.Drawing.Point(248, 135)
		Me.sequence_4_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.sequence_4_intervall_stunde.Name = "sequence_4_intervall_stunde"
		Me.sequence_4_intervall_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_4_intervall_stunde.TabIndex = 176
		'
		'sequence_5_intervall_stunde
		'
		Me.sequence_5_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_5_intervall_stunde.Location = New System.Drawing.Point(248, 165)
		Me.sequence_5_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.sequence_5_intervall_stunde.Name = "sequence_5_intervall_stunde"
		Me.sequence_5_intervall_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_5_intervall_stunde.TabIndex = 174
		'
		'sequence_6_intervall_stunde
		'
		Me.sequence_6_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_6_intervall_stunde.Location = New System.Drawing.Point(248, 195)
		Me.sequence_6_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.sequence_6_intervall_stunde.Name = "sequence_6_intervall_stunde"
		Me.sequence_6_intervall_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_6_intervall_stunde.TabIndex = 173
		'
		'sequence_7_intervall_stunde
		'
		Me.sequence_7_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_7_intervall_stunde.Location = New System.Drawing.Point(248, 225)
		Me.sequence_7_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.sequence_7_intervall_stunde.Name = "sequence_7_intervall_stunde"
		Me.sequence_7_intervall_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_7_intervall_stunde.TabIndex = 178
		'
		'sequence_8_intervall_stunde
		'
		Me.sequence_8_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_8_intervall_stunde.Location = New System.Drawing.Point(248, 255)
		Me.sequence_8_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.sequence_8_intervall_stunde.Name = "sequence_8_intervall_stunde"
		Me.sequence_8_intervall_stunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_8_intervall_stunde.TabIndex = 179
		'
		'sequence_2_intervall_minute
		'
		Me.sequence_2_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_2_intervall_minute.Location = New System.Drawing.Point(293, 75)
		Me.sequence_2_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_2_intervall_minute.Name = "sequence_2_intervall_minute"
		Me.sequence_2_intervall_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_2_intervall_minute.TabIndex = 186
		'
		'sequence_3_intervall_minute
		'
		Me.sequence_3_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_3_intervall_minute.Location = New System.Drawing.Point(293, 105)
		Me.sequence_3_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_3_intervall_minute.Name = "sequence_3_intervall_minute"
		Me.sequence_3_intervall_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_3_intervall_minute.TabIndex = 182
		'
		'sequence_4_intervall_minute
		'
		Me.sequence_4_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_4_intervall_minute.Location = New System.Drawing.Point(293, 135)
		Me.sequence_4_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_4_intervall_minute.Name = "sequence_4_intervall_minute"
		Me.sequence_4_intervall_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_4_intervall_minute.TabIndex = 180
		'
		'sequence_5_intervall_minute
		'
		Me.sequence_5_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_5_intervall_minute.Location = New System.Drawing.Point(293, 165)
		Me.sequence_5_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_5_intervall_minute.Name = "sequence_5_intervall_minute"
		Me.sequence_5_intervall_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_5_intervall_minute.TabIndex = 181
		'
		'sequence_6_intervall_minute
		'
		Me.sequence_6_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_6_intervall_minute.Location = New System.Drawing.Point(293, 195)
		Me.sequence_6_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_6_intervall_minute.Name = "sequence_6_intervall_minute"
		Me.sequence_6_intervall_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_6_intervall_minute.TabIndex = 183
		'
		'sequence_7_intervall_minute
		'
		Me.sequence_7_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_7_intervall_minute.Location = New System.Drawing.Point(293, 225)
		Me.sequence_7_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_7_intervall_minute.Name = "sequence_7_intervall_minute"
		Me.sequence_7_intervall_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_7_intervall_minute.TabIndex = 184
		'
		'sequence_8_intervall_minute
		'
		Me.sequence_8_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_8_intervall_minute.Location = New System.Drawing.Point(293, 255)
		Me.sequence_8_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_8_intervall_minute.Name = "sequence_8_intervall_minute"
		Me.sequence_8_intervall_minute.Size = New System.Drawing.Size(39, 20)
		Me.sequence_8_intervall_minute.TabIndex = 185
		'
		'sequence_2_intervall_sekunde
		'
		Me.sequence_2_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_2_intervall_sekunde.Location = New System.Drawing.Point(338, 75)
		Me.sequence_2_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_2_intervall_sekunde.Name = "sequence_2_intervall_sekunde"
		Me.sequence_2_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_2_intervall_sekunde.TabIndex = 187
		'
		'sequence_3_intervall_sekunde
		'
		Me.sequence_3_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_3_intervall_sekunde.Location = New System.Drawing.Point(338, 105)
		Me.sequence_3_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_3_intervall_sekunde.Name = "sequence_3_intervall_sekunde"
		Me.sequence_3_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_3_intervall_sekunde.TabIndex = 188
		'
		'sequence_4_intervall_sekunde
		'
		Me.sequence_4_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_4_intervall_sekunde.Location = New System.Drawing.Point(338, 135)
		Me.sequence_4_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_4_intervall_sekunde.Name = "sequence_4_intervall_sekunde"
		Me.sequence_4_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_4_intervall_sekunde.TabIndex = 193
		'
		'sequence_5_intervall_sekunde
		'
		Me.sequence_5_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_5_intervall_sekunde.Location = New System.Drawing.Point(338, 165)
		Me.sequence_5_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_5_intervall_sekunde.Name = "sequence_5_intervall_sekunde"
		Me.sequence_5_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_5_intervall_sekunde.TabIndex = 191
		'
		'sequence_6_intervall_sekunde
		'
		Me.sequence_6_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_6_intervall_sekunde.Location = New System.Drawing.Point(338, 195)
		Me.sequence_6_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_6_intervall_sekunde.Name = "sequence_6_intervall_sekunde"
		Me.sequence_6_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_6_intervall_sekunde.TabIndex = 192
		'
		'sequence_7_intervall_sekunde
		'
		Me.sequence_7_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_7_intervall_sekunde.Location = New System.Drawing.Point(338, 225)
		Me.sequence_7_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_7_intervall_sekunde.Name = "sequence_7_intervall_sekunde"
		Me.sequence_7_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_7_intervall_sekunde.TabIndex = 190
		'
		'sequence_8_intervall_sekunde
		'
		Me.sequence_8_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.sequence_8_intervall_sekunde.Location = New System.Drawing.Point(338, 255)
		Me.sequence_8_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
		Me.sequence_8_intervall_sekunde.Name = "sequence_8_intervall_sekunde"
		Me.sequence_8_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
		Me.sequence_8_intervall_sekunde.TabIndex = 189
		'
		'sequence_2_montag
		'
		Me.sequence_2_montag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_2_montag.AutoSize = True
		Me.sequence_2_montag.Location = New System.Drawing.Point(386, 78)
		Me.sequence_2_montag.Name = "sequence_2_montag"
		Me.sequence_2_montag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_2_montag.TabIndex = 206
		Me.sequence_2_montag.UseVisualStyleBackColor = True
		'
		'sequence_2_dienstag
		'
		Me.sequence_2_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_2_dienstag.AutoSize = True
		Me.sequence_2_dienstag.Location = New System.Drawing.Point(413, 78)
		Me.sequence_2_dienstag.Name = "sequence_2_dienstag"
		Me.sequence_2_dienstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_2_dienstag.TabIndex = 199
		Me.sequence_2_dienstag.UseVisualStyleBackColor = True
		'
		'sequence_2_mittwoch
		'
		Me.sequence_2_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_2_mittwoch.AutoSize = True
		Me.sequence_2_mittwoch.Location = New System.Drawing.Point(440, 78)
		Me.sequence_2_mittwoch.Name = "sequence_2_mittwoch"
		Me.sequence_2_mittwoch.Size = New System.Drawing.Size(15, 14)
		Me.sequence_2_mittwoch.TabIndex = 209
		Me.sequence_2_mittwoch.UseVisualStyleBackColor = True
		'
		'sequence_2_donnerstag
		'
		Me.sequence_2_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_2_donnerstag.AutoSize = True
		Me.sequence_2_donnerstag.Location = New System.Drawing.Point(467, 78)
		Me.sequence_2_donnerstag.Name = "sequence_2_donnerstag"
		Me.sequence_2_donnerstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_2_donnerstag.TabIndex = 204
		Me.sequence_2_donnerstag.UseVisualStyleBackColor = True
		'
		'sequence_2_freitag
		'
		Me.sequence_2_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_2_freitag.AutoSize = True
		Me.sequence_2_freitag.Location = New System.Drawing.Point(494, 78)
		Me.sequence_2_freitag.Name = "sequence_2_freitag"
		Me.sequence_2_freitag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_2_freitag.TabIndex = 195
		Me.sequence_2_freitag.UseVisualStyleBackColor = True
		'
		'sequence_2_samstag
		'
		Me.sequence_2_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_2_samstag.AutoSize = True
		Me.sequence_2_samstag.Location = New System.Drawing.Point(521, 78)
		Me.sequence_2_samstag.Name = "sequence_2_samstag"
		Me.sequence_2_samstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_2_samstag.TabIndex = 200
		Me.sequence_2_samstag.UseVisualStyleBackColor = True
		'
		'sequence_2_sonntag
		'
		Me.sequence_2_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_2_sonntag.AutoSize = True
		Me.sequence_2_sonntag.Location = New System.Drawing.Point(548, 78)
		Me.sequence_2_sonntag.Name = "sequence_2_sonntag"
		Me.sequence_2_sonntag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_2_sonntag.TabIndex = 202
		Me.sequence_2_sonntag.UseVisualStyleBackColor = True
		'
		'sequence_3_montag
		'
		Me.sequence_3_montag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_3_montag.AutoSize = True
		Me.sequence_3_montag.Location = New System.Drawing.Point(386, 108)
		Me.sequence_3_montag.Name = "sequence_3_montag"
		Me.sequence_3_montag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_3_montag.TabIndex = 203
		Me.sequence_3_montag.UseVisualStyleBackColor = True
		'
		'sequence_3_dienstag
		'
		Me.sequence_3_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_3_dienstag.AutoSize = True
		Me.sequence_3_dienstag.Location = New System.Drawing.Point(413, 108)
		Me.sequence_3_dienstag.Name = "sequence_3_dienstag"
		Me.sequence_3_dienstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_3_dienstag.TabIndex = 197
		Me.sequence_3_dienstag.UseVisualStyleBackColor = True
		'
		'sequence_3_mittwoch
		'
		Me.sequence_3_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_3_mittwoch.AutoSize = True
		Me.sequence_3_mittwoch.Location = New System.Drawing.Point(440, 108)
		Me.sequence_3_mittwoch.Name = "sequence_3_mittwoch"
		Me.sequence_3_mittwoch.Size = New System.Drawing.Size(15, 14)
		Me.sequence_3_mittwoch.TabIndex = 201
		Me.sequence_3_mittwoch.UseVisualStyleBackColor = True
		'
		'sequence_3_donnerstag
		'
		Me.sequence_3_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_3_donnerstag.AutoSize = True
		Me.sequence_3_donnerstag.Location = New System.Drawing.Point(467, 108)
		Me.sequence_3_donnerstag.Name = "sequence_3_donnerstag"
		Me.sequence_3_donnerstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_3_donnerstag.TabIndex = 196
		Me.sequence_3_donnerstag.UseVisualStyleBackColor = True
		'
		'sequence_3_freitag
		'
		Me.sequence_3_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_3_freitag.AutoSize = True
		Me.sequence_3_freitag.Location = New System.Drawing.Point(494, 108)
		Me.sequence_3_freitag.Name = "sequence_3_freitag"
		Me.sequence_3_freitag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_3_freitag.TabIndex = 198
		Me.sequence_3_freitag.UseVisualStyleBackColor = True
		'
		'sequence_3_samstag
		'
		Me.sequence_3_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_3_samstag.AutoSize = True
		Me.sequence_3_samstag.Location = New System.Drawing.Point(521, 108)
		Me.sequence_3_samstag.Name = "sequence_3_samstag"
		Me.sequence_3_samstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_3_samstag.TabIndex = 210
		Me.sequence_3_samstag.UseVisualStyleBackColor = True
		'
		'sequence_3_sonntag
		'
		Me.sequence_3_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_3_sonntag.AutoSize = True
		Me.sequence_3_sonntag.Location = New System.Drawing.Point(548, 108)
		Me.sequence_3_sonntag.Name = "sequence_3_sonntag"
		Me.sequence_3_sonntag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_3_sonntag.TabIndex = 208
		Me.sequence_3_sonntag.UseVisualStyleBackColor = True
		'
		'sequence_4_montag
		'
		Me.sequence_4_montag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_4_montag.AutoSize = True
		Me.sequence_4_montag.Location = New System.Drawing.Point(386, 138)
		Me.sequence_4_montag.Name = "sequence_4_montag"
		Me.sequence_4_montag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_4_montag.TabIndex = 211
		Me.sequence_4_montag.UseVisualStyleBackColor = True
		'
		'sequence_4_dienstag
		'
		Me.sequence_4_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_4_dienstag.AutoSize = True
		Me.sequence_4_dienstag.Location = New System.Drawing.Point(413, 138)
		Me.sequence_4_dienstag.Name = "sequence_4_dienstag"
		Me.sequence_4_dienstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_4_dienstag.TabIndex = 207
		Me.sequence_4_dienstag.UseVisualStyleBackColor = True
		'
		'sequence_4_mittwoch
		'
		Me.sequence_4_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_4_mittwoch.AutoSize = True
		Me.sequence_4_mittwoch.Location = New System.Drawing.Point(440, 138)
		Me.sequence_4_mittwoch.Name = "sequence_4_mittwoch"
		Me.sequence_4_mittwoch.Size = New System.Drawing.Size(15, 14)
		Me.sequence_4_mittwoch.TabIndex = 194
		Me.sequence_4_mittwoch.UseVisualStyleBackColor = True
		'
		'sequence_4_donnerstag
		'
		Me.sequence_4_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_4_donnerstag.AutoSize = True
		Me.sequence_4_donnerstag.Location = New System.Drawing.Point(467, 138)
		Me.sequence_4_donnerstag.Name = "sequence_4_donnerstag"
		Me.sequence_4_donnerstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_4_donnerstag.TabIndex = 205
		Me.sequence_4_donnerstag.UseVisualStyleBackColor = True
		'
		'sequence_4_freitag
		'
		Me.sequence_4_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_4_freitag.AutoSize = True
		Me.sequence_4_freitag.Location = New System.Drawing.Point(494, 138)
		Me.sequence_4_freitag.Name = "sequence_4_freitag"
		Me.sequence_4_freitag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_4_freitag.TabIndex = 212
		Me.sequence_4_freitag.UseVisualStyleBackColor = True
		'
		'sequence_4_samstag
		'
		Me.sequence_4_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_4_samstag.AutoSize = True
		Me.sequence_4_samstag.Location = New System.Drawing.Point(521, 138)
		Me.sequence_4_samstag.Name = "sequence_4_samstag"
		Me.sequence_4_samstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_4_samstag.TabIndex = 213
		Me.sequence_4_samstag.UseVisualStyleBackColor = True
		'
		'sequence_4_sonntag
		'
		Me.sequence_4_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_4_sonntag.AutoSize = True
		Me.sequence_4_sonntag.Location = New System.Drawing.Point(548, 138)
		Me.sequence_4_sonntag.Name = "sequence_4_sonntag"
		Me.sequence_4_sonntag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_4_sonntag.TabIndex = 214
		Me.sequence_4_sonntag.UseVisualStyleBackColor = True
		'
		'sequence_5_montag
		'
		Me.sequence_5_montag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_5_montag.AutoSize = True
		Me.sequence_5_montag.Location = New System.Drawing.Point(386, 168)
		Me.sequence_5_montag.Name = "sequence_5_montag"
		Me.sequence_5_montag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_5_montag.TabIndex = 230
		Me.sequence_5_montag.UseVisualStyleBackColor = True
		'
		'sequence_5_dienstag
		'
		Me.sequence_5_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_5_dienstag.AutoSize = True
		Me.sequence_5_dienstag.Location = New System.Drawing.Point(413, 168)
		Me.sequence_5_dienstag.Name = "sequence_5_dienstag"
		Me.sequence_5_dienstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_5_dienstag.TabIndex = 229
		Me.sequence_5_dienstag.UseVisualStyleBackColor = True
		'
		'sequence_5_mittwoch
		'
		Me.sequence_5_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_5_mittwoch.AutoSize = True
		Me.sequence_5_mittwoch.Location = New System.Drawing.Point(440, 168)
		Me.sequence_5_mittwoch.Name = "sequence_5_mittwoch"
		Me.sequence_5_mittwoch.Size = New System.Drawing.Size(15, 14)
		Me.sequence_5_mittwoch.TabIndex = 231
		Me.sequence_5_mittwoch.UseVisualStyleBackColor = True
		'
		'sequence_5_donnerstag
		'
		Me.sequence_5_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_5_donnerstag.AutoSize = True
		Me.sequence_5_donnerstag.Location = New System.Drawing.Point(467, 168)
		Me.sequence_5_donnerstag.Name = "sequence_5_donnerstag"
		Me.sequence_5_donnerstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_5_donnerstag.TabIndex = 233
		Me.sequence_5_donnerstag.UseVisualStyleBackColor = True
		'
		'sequence_5_freitag
		'
		Me.sequence_5_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_5_freitag.AutoSize = True
		Me.sequence_5_freitag.Location = New System.Drawing.Point(494, 168)
		Me.sequence_5_freitag.Name = "sequence_5_freitag"
		Me.sequence_5_freitag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_5_freitag.TabIndex = 223
		Me.sequence_5_freitag.UseVisualStyleBackColor = True
		'
		'sequence_5_samstag
		'
		Me.sequence_5_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_5_samstag.AutoSize = True
		Me.sequence_5_samstag.Location = New System.Drawing.Point(521, 168)
		Me.sequence_5_samstag.Name = "sequence_5_samstag"
		Me.sequence_5_samstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_5_samstag.TabIndex = 220
		Me.sequence_5_samstag.UseVisualStyleBackColor = True
		'
		'sequence_5_sonntag
		'
		Me.sequence_5_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_5_sonntag.AutoSize = True
		Me.sequence_5_sonntag.Location = New System.Drawing.Point(548, 168)
		Me.sequence_5_sonntag.Name = "sequence_5_sonntag"
		Me.sequence_5_sonntag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_5_sonntag.TabIndex = 219
		Me.sequence_5_sonntag.UseVisualStyleBackColor = True
		'
		'sequence_6_montag
		'
		Me.sequence_6_montag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_6_montag.AutoSize = True
		Me.sequence_6_montag.Location = New System.Drawing.Point(386, 198)
		Me.sequence_6_montag.Name = "sequence_6_montag"
		Me.sequence_6_montag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_6_montag.TabIndex = 216
		Me.sequence_6_montag.UseVisualStyleBackColor = True
		'
		'sequence_6_dienstag
		'
		Me.sequence_6_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_6_dienstag.AutoSize = True
		Me.sequence_6_dienstag.Location = New System.Drawing.Point(413, 198)
		Me.sequence_6_dienstag.Name = "sequence_6_dienstag"
		Me.sequence_6_dienstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_6_dienstag.TabIndex = 226
		Me.sequence_6_dienstag.UseVisualStyleBackColor = True
		'
		'sequence_6_mittwoch
		'
		Me.sequence_6_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_6_mittwoch.AutoSize = True
		Me.sequence_6_mittwoch.Location = New System.Drawing.Point(440, 198)
		Me.sequence_6_mittwoch.Name = "sequence_6_mittwoch"
		Me.sequence_6_mittwoch.Size = New System.Drawing.Size(15, 14)
		Me.sequence_6_mittwoch.TabIndex = 227
		Me.sequence_6_mittwoch.UseVisualStyleBackColor = True
		'
		'sequence_6_donnerstag
		'
		Me.sequence_6_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_6_donnerstag.AutoSize = True
		Me.sequence_6_donnerstag.Location = New System.Drawing.Point(467, 198)
		Me.sequence_6_donnerstag.Name = "sequence_6_donnerstag"
		Me.sequence_6_donnerstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_6_donnerstag.TabIndex = 222
		Me.sequence_6_donnerstag.UseVisualStyleBackColor = True
		'
		'sequence_6_freitag
		'
		Me.sequence_6_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_6_freitag.AutoSize = True
		Me.sequence_6_freitag.Location = New System.Drawing.Point(494, 198)
		Me.sequence_6_freitag.Name = "sequence_6_freitag"
		Me.sequence_6_freitag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_6_freitag.TabIndex = 228
		Me.sequence_6_freitag.UseVisualStyleBackColor = True
		'
		'sequence_6_samstag
		'
		Me.sequence_6_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_6_samstag.AutoSize = True
		Me.sequence_6_samstag.Location = New System.Drawing.Point(521, 198)
		Me.sequence_6_samstag.Name = "sequence_6_samstag"
		Me.sequence_6_samstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_6_samstag.TabIndex = 218
		Me.sequence_6_samstag.UseVisualStyleBackColor = True
		'
		'sequence_6_sonntag
		'
		Me.sequence_6_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_6_sonntag.AutoSize = True
		Me.sequence_6_sonntag.Location = New System.Drawing.Point(548, 198)
		Me.sequence_6_sonntag.Name = "sequence_6_sonntag"
		Me.sequence_6_sonntag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_6_sonntag.TabIndex = 224
		Me.sequence_6_sonntag.UseVisualStyleBackColor = True
		'
		'sequence_7_montag
		'
		Me.sequence_7_montag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_7_montag.AutoSize = True
		Me.sequence_7_montag.Location = New System.Drawing.Point(386, 228)
		Me.sequence_7_montag.Name = "sequence_7_montag"
		Me.sequence_7_montag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_7_montag.TabIndex = 217
		Me.sequence_7_montag.UseVisualStyleBackColor = True
		'
		'sequence_7_dienstag
		'
		Me.sequence_7_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_7_dienstag.AutoSize = True
		Me.sequence_7_dienstag.Location = New System.Drawing.Point(413, 228)
		Me.sequence_7_dienstag.Name = "sequence_7_dienstag"
		Me.sequence_7_dienstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_7_dienstag.TabIndex = 215
		Me.sequence_7_dienstag.UseVisualStyleBackColor = True
		'
		'sequence_7_mittwoch
		'
		Me.sequence_7_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_7_mittwoch.AutoSize = True
		Me.sequence_7_mittwoch.Location = New System.Drawing.Point(440, 228)
		Me.sequence_7_mittwoch.Name = "sequence_7_mittwoch"
		Me.sequence_7_mittwoch.Size = New System.Drawing.Size(15, 14)
		Me.sequence_7_mittwoch.TabIndex = 232
		Me.sequence_7_mittwoch.UseVisualStyleBackColor = True
		'
		'sequence_7_donnerstag
		'
		Me.sequence_7_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_7_donnerstag.AutoSize = True
		Me.sequence_7_donnerstag.Location = New System.Drawing.Point(467, 228)
		Me.sequence_7_donnerstag.Name = "sequence_7_donnerstag"
		Me.sequence_7_donnerstag.Size = New System.Drawing.Size(15, 14)
		Me.sequence_7_donnerstag.TabIndex = 225
		Me.sequence_7_donnerstag.UseVisualStyleBackColor = True
		'
		'sequence_7_freitag
		'
		Me.sequence_7_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.sequence_7_freitag.AutoSize = True
	End Sub
End Class
