Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'trigger_2_aktiv
        '
        Me.trigger_2_aktiv.Location = New System.Drawing.Point(45, 68)
        Me.trigger_2_aktiv.Name = "trigger_2_aktiv"
        Me.trigger_2_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_aktiv.TabIndex = 11
        Me.trigger_2_aktiv.UseVisualStyleBackColor = True
        '
        'trigger_3_aktiv
        '
        Me.trigger_3_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_aktiv.AutoSize = True
        Me.trigger_3_aktiv.Location = New System.Drawing.Point(45, 98)
        Me.trigger_3_aktiv.Name = "trigger_3_aktiv"
        Me.trigger_3_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_aktiv.TabIndex = 12
        Me.trigger_3_aktiv.UseVisualStyleBackColor = True
        '
        'trigger_4_aktiv
        '
        Me.trigger_4_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_aktiv.AutoSize = True
        Me.trigger_4_aktiv.Location = New System.Drawing.Point(45, 128)
        Me.trigger_4_aktiv.Name = "trigger_4_aktiv"
        Me.trigger_4_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_aktiv.TabIndex = 13
        Me.trigger_4_aktiv.UseVisualStyleBackColor = True
        '
        'trigger_5_aktiv
        '
        Me.trigger_5_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_aktiv.AutoSize = True
        Me.trigger_5_aktiv.Location = New System.Drawing.Point(45, 158)
        Me.trigger_5_aktiv.Name = "trigger_5_aktiv"
        Me.trigger_5_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_aktiv.TabIndex = 14
        Me.trigger_5_aktiv.UseVisualStyleBackColor = True
        '
        'trigger_6_aktiv
        '
        Me.trigger_6_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_aktiv.AutoSize = True
        Me.trigger_6_aktiv.Location = New System.Drawing.Point(45, 188)
        Me.trigger_6_aktiv.Name = "trigger_6_aktiv"
        Me.trigger_6_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_aktiv.TabIndex = 15
        Me.trigger_6_aktiv.UseVisualStyleBackColor = True
        '
        'trigger_7_aktiv
        '
        Me.trigger_7_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_7_aktiv.AutoSize = True
        Me.trigger_7_aktiv.Location = New System.Drawing.Point(45, 218)
        Me.trigger_7_aktiv.Name = "trigger_7_aktiv"
        Me.trigger_7_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_aktiv.TabIndex = 16
        Me.trigger_7_aktiv.UseVisualStyleBackColor = True
        '
        'trigger_8_aktiv
        '
        Me.trigger_8_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_aktiv.AutoSize = True
        Me.trigger_8_aktiv.Location = New System.Drawing.Point(45, 248)
        Me.trigger_8_aktiv.Name = "trigger_8_aktiv"
        Me.trigger_8_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_aktiv.TabIndex = 17
        Me.trigger_8_aktiv.UseVisualStyleBackColor = True
        '
        'trigger_1_sonntag
        '
        Me.trigger_1_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_sonntag.AutoSize = True
        Me.trigger_1_sonntag.Location = New System.Drawing.Point(412, 38)
        Me.trigger_1_sonntag.Name = "trigger_1_sonntag"
        Me.trigger_1_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_sonntag.TabIndex = 24
        Me.trigger_1_sonntag.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(408, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 13)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "Su"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_1_samstag
        '
        Me.trigger_1_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_samstag.AutoSize = True
        Me.trigger_1_samstag.Location = New System.Drawing.Point(382, 38)
        Me.trigger_1_samstag.Name = "trigger_1_samstag"
        Me.trigger_1_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_samstag.TabIndex = 23
        Me.trigger_1_samstag.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(378, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 13)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "Sa"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_1_freitag
        '
        Me.trigger_1_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_freitag.AutoSize = True
        Me.trigger_1_freitag.Location = New System.Drawing.Point(352, 38)
        Me.trigger_1_freitag.Name = "trigger_1_freitag"
        Me.trigger_1_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_freitag.TabIndex = 22
        Me.trigger_1_freitag.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(348, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 13)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Fr"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(318, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 13)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Th"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_1_donnerstag
        '
        Me.trigger_1_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_donnerstag.AutoSize = True
        Me.trigger_1_donnerstag.Location = New System.Drawing.Point(322, 38)
        Me.trigger_1_donnerstag.Name = "trigger_1_donnerstag"
        Me.trigger_1_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_donnerstag.TabIndex = 21
        Me.trigger_1_donnerstag.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(288, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 13)
        Me.Label34.TabIndex = 27
        Me.Label34.Text = "We"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_1_mittwoch
        '
        Me.trigger_1_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_mittwoch.AutoSize = True
        Me.trigger_1_mittwoch.Location = New System.Drawing.Point(292, 38)
        Me.trigger_1_mittwoch.Name = "trigger_1_mittwoch"
        Me.trigger_1_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_mittwoch.TabIndex = 20
        Me.trigger_1_mittwoch.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(258, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 13)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "Tu"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_1_dienstag
        '
        Me.trigger_1_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_dienstag.AutoSize = True
        Me.trigger_1_dienstag.Location = New System.Drawing.Point(262, 38)
        Me.trigger_1_dienstag.Name = "trigger_1_dienstag"
        Me.trigger_1_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_dienstag.TabIndex = 19
        Me.trigger_1_dienstag.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(228, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 13)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "Mo"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_1_montag
        '
        Me.trigger_1_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_montag.AutoSize = True
        Me.trigger_1_montag.Location = New System.Drawing.Point(232, 38)
        Me.trigger_1_montag.Name = "trigger_1_montag"
        Me.trigger_1_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_montag.TabIndex = 18
        Me.trigger_1_montag.UseVisualStyleBackColor = True
        '
        'trigger_1_stunden
        '
        Me.trigger_1_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_1_stunden.Location = New System.Drawing.Point(78, 35)
        Me.trigger_1_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_1_stunden.Name = "trigger_1_stunden"
        Me.trigger_1_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_1_stunden.TabIndex = 32
        '
        'trigger_1_minuten
        '
        Me.trigger_1_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_1_minuten.Location = New System.Drawing.Point(128, 35)
        Me.trigger_1_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_1_minuten.Name = "trigger_1_minuten"
        Me.trigger_1_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_1_minuten.TabIndex = 33
        '
        'trigger_1_sekunden
        '
        Me.trigger_1_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_1_sekunden.Location = New System.Drawing.Point(178, 35)
        Me.trigger_1_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_1_sekunden.Name = "trigger_1_sekunden"
        Me.trigger_1_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_1_sekunden.TabIndex = 34
        '
        'trigger_1_cmda
        '
        Me.trigger_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_1_cmda.FormattingEnabled = True
        Me.trigger_1_cmda.Location = New System.Drawing.Point(438, 34)
        Me.trigger_1_cmda.Name = "trigger_1_cmda"
        Me.trigger_1_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_1_cmda.TabIndex = 14
        '
        'trigger_1_cmdb
        '
        Me.trigger_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_1_cmdb.FormattingEnabled = True
        Me.trigger_1_cmdb.Location = New System.Drawing.Point(605, 34)
        Me.trigger_1_cmdb.Name = "trigger_1_cmdb"
        Me.trigger_1_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_1_cmdb.TabIndex = 13
        '
        'trigger_2_stunden
        '
        Me.trigger_2_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_2_stunden.Location = New System.Drawing.Point(78, 65)
        Me.trigger_2_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_2_stunden.Name = "trigger_2_stunden"
        Me.trigger_2_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_2_stunden.TabIndex = 38
        '
        'trigger_2_minuten
        '
        Me.trigger_2_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_2_minuten.Location = New System.Drawing.Point(128, 65)
        Me.trigger_2_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_2_minuten.Name = "trigger_2_minuten"
        Me.trigger_2_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_2_minuten.TabIndex = 39
        '
        'trigger_2_sekunden
        '
        Me.trigger_2_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_2_sekunden.Location = New System.Drawing.Point(178, 65)
        Me.trigger_2_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_2_sekunden.Name = "trigger_2_sekunden"
        Me.trigger_2_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_2_sekunden.TabIndex = 40
        '
        'trigger_2_montag
        '
        Me.trigger_2_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_montag.AutoSize = True
        Me.trigger_2_montag.Location = New System.Drawing.Point(232, 68)
        Me.trigger_2_montag.Name = "trigger_2_montag"
        Me.trigger_2_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_montag.TabIndex = 45
        Me.trigger_2_montag.UseVisualStyleBackColor = True
        '
        'trigger_2_dienstag
        '
        Me.trigger_2_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_dienstag.AutoSize = True
        Me.trigger_2_dienstag.Location = New System.Drawing.Point(262, 68)
        Me.trigger_2_dienstag.Name = "trigger_2_dienstag"
        Me.trigger_2_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_dienstag.TabIndex = 44
        Me.trigger_2_dienstag.UseVisualStyleBackColor = True
        '
        'trigger_2_mittwoch
        '
        Me.trigger_2_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_mittwoch.AutoSize = True
        Me.trigger_2_mittwoch.Location = New System.Drawing.Point(292, 68)
        Me.trigger_2_mittwoch.Name = "trigger_2_mittwoch"
        Me.trigger_2_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_mittwoch.TabIndex = 46
        Me.trigger_2_mittwoch.UseVisualStyleBackColor = True
        '
        'trigger_2_donnerstag
        '
        Me.trigger_2_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_donnerstag.AutoSize = True
        Me.trigger_2_donnerstag.Location = New System.Drawing.Point(322, 68)
        Me.trigger_2_donnerstag.Name = "trigger_2_donnerstag"
        Me.trigger_2_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_donnerstag.TabIndex = 43
        Me.trigger_2_donnerstag.UseVisualStyleBackColor = True
        '
        'trigger_2_freitag
        '
        Me.trigger_2_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_freitag.AutoSize = True
        Me.trigger_2_freitag.Location = New System.Drawing.Point(352, 68)
        Me.trigger_2_freitag.Name = "trigger_2_freitag"
        Me.trigger_2_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_freitag.TabIndex = 47
        Me.trigger_2_freitag.UseVisualStyleBackColor = True
        '
        'trigger_2_samstag
        '
        Me.trigger_2_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_samstag.AutoSize = True
        Me.trigger_2_samstag.Location = New System.Drawing.Point(382, 68)
        Me.trigger_2_samstag.Name = "trigger_2_samstag"
        Me.trigger_2_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_samstag.TabIndex = 42
        Me.trigger_2_samstag.UseVisualStyleBackColor = True
        '
        'trigger_2_sonntag
        '
        Me.trigger_2_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_sonntag.AutoSize = True
        Me.trigger_2_sonntag.Location = New System.Drawing.Point(412, 68)
        Me.trigger_2_sonntag.Name = "trigger_2_sonntag"
        Me.trigger_2_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_2_sonntag.TabIndex = 41
        Me.trigger_2_sonntag.UseVisualStyleBackColor = True
        '
        'trigger_2_cmda
        '
        Me.trigger_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_2_cmda.FormattingEnabled = True
        Me.trigger_2_cmda.Location = New System.Drawing.Point(438, 64)
        Me.trigger_2_cmda.Name = "trigger_2_cmda"
        Me.trigger_2_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_2_cmda.TabIndex = 48
        '
        'trigger_2_cmdb
        '
        Me.trigger_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_2_cmdb.FormattingEnabled = True
        Me.trigger_2_cmdb.Location = New System.Drawing.Point(605, 64)
        Me.trigger_2_cmdb.Name = "trigger_2_cmdb"
        Me.trigger_2_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_2_cmdb.TabIndex = 49
        '
        'trigger_3_stunden
        '
        Me.trigger_3_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_3_stunden.Location = New System.Drawing.Point(78, 95)
        Me.trigger_3_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_3_stunden.Name = "trigger_3_stunden"
        Me.trigger_3_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_3_stunden.TabIndex = 50
        '
        'trigger_4_stunden
        '
        Me.trigger_4_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_4_stunden.Location = New System.Drawing.Point(78, 125)
        Me.trigger_4_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_4_stunden.Name = "trigger_4_stunden"
        Me.trigger_4_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_4_stunden.TabIndex = 53
        '
        'trigger_5_stunden
        '
        Me.trigger_5_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_5_stunden.Location = New System.Drawing.Point(78, 155)
        Me.trigger_5_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_5_stunden.Name = "trigger_5_stunden"
        Me.trigger_5_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_5_stunden.TabIndex = 54
        '
        'trigger_6_stunden
        '
        Me.trigger_6_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_6_stunden.Location = New System.Drawing.Point(78, 185)
        Me.trigger_6_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_6_stunden.Name = "trigger_6_stunden"
        Me.trigger_6_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_6_stunden.TabIndex = 52
        '
        'trigger_7_stunden
        '
        Me.trigger_7_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_7_stunden.Location = New System.Drawing.Point(78, 215)
        Me.trigger_7_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_7_stunden.Name = "trigger_7_stunden"
        Me.trigger_7_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_7_stunden.TabIndex = 51
        '
        'trigger_8_stunden
        '
        Me.trigger_8_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_8_stunden.Location = New System.Drawing.Point(78, 245)
        Me.trigger_8_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.trigger_8_stunden.Name = "trigger_8_stunden"
        Me.trigger_8_stunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_8_stunden.TabIndex = 55
        '
        'trigger_3_minuten
        '
        Me.trigger_3_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_3_minuten.Location = New System.Drawing.Point(128, 95)
        Me.trigger_3_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_3_minuten.Name = "trigger_3_minuten"
        Me.trigger_3_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_3_minuten.TabIndex = 59
        '
        'trigger_4_minuten
        '
        Me.trigger_4_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_4_minuten.Location = New System.Drawing.Point(128, 125)
        Me.trigger_4_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_4_minuten.Name = "trigger_4_minuten"
        Me.trigger_4_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_4_minuten.TabIndex = 61
        '
        'trigger_5_minuten
        '
        Me.trigger_5_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_5_minuten.Location = New System.Drawing.Point(128, 155)
        Me.trigger_5_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_5_minuten.Name = "trigger_5_minuten"
        Me.trigger_5_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_5_minuten.TabIndex = 58
        '
        'trigger_6_minuten
        '
        Me.trigger_6_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_6_minuten.Location = New System.Drawing.Point(128, 185)
        Me.trigger_6_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_6_minuten.Name = "trigger_6_minuten"
        Me.trigger_6_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_6_minuten.TabIndex = 60
        '
        'trigger_7_minuten
        '
        Me.trigger_7_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_7_minuten.Location = New System.Drawing.Point(128, 215)
        Me.trigger_7_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_7_minuten.Name = "trigger_7_minuten"
        Me.trigger_7_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_7_minuten.TabIndex = 57
        '
        'trigger_8_minuten
        '
        Me.trigger_8_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_8_minuten.Location = New System.Drawing.Point(128, 245)
        Me.trigger_8_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_8_minuten.Name = "trigger_8_minuten"
        Me.trigger_8_minuten.Size = New System.Drawing.Size(44, 20)
        Me.trigger_8_minuten.TabIndex = 56
        '
        'trigger_3_sekunden
        '
        Me.trigger_3_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_3_sekunden.Location = New System.Drawing.Point(178, 95)
        Me.trigger_3_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_3_sekunden.Name = "trigger_3_sekunden"
        Me.trigger_3_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_3_sekunden.TabIndex = 65
        '
        'trigger_4_sekunden
        '
        Me.trigger_4_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_4_sekunden.Location = New System.Drawing.Point(178, 125)
        Me.trigger_4_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_4_sekunden.Name = "trigger_4_sekunden"
        Me.trigger_4_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_4_sekunden.TabIndex = 67
        '
        'trigger_5_sekunden
        '
        Me.trigger_5_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_5_sekunden.Location = New System.Drawing.Point(178, 155)
        Me.trigger_5_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_5_sekunden.Name = "trigger_5_sekunden"
        Me.trigger_5_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_5_sekunden.TabIndex = 66
        '
        'trigger_6_sekunden
        '
        Me.trigger_6_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_6_sekunden.Location = New System.Drawing.Point(178, 185)
        Me.trigger_6_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_6_sekunden.Name = "trigger_6_sekunden"
        Me.trigger_6_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_6_sekunden.TabIndex = 64
        '
        'trigger_7_sekunden
        '
        Me.trigger_7_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_7_sekunden.Location = New System.Drawing.Point(178, 215)
        Me.trigger_7_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_7_sekunden.Name = "trigger_7_sekunden"
        Me.trigger_7_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_7_sekunden.TabIndex = 63
        '
        'trigger_8_sekunden
        '
        Me.trigger_8_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_8_sekunden.Location = New System.Drawing.Point(178, 245)
        Me.trigger_8_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.trigger_8_sekunden.Name = "trigger_8_sekunden"
        Me.trigger_8_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.trigger_8_sekunden.TabIndex = 62
        '
        'trigger_3_montag
        '
        Me.trigger_3_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_montag.AutoSize = True
        Me.trigger_3_montag.Location = New System.Drawing.Point(232, 98)
        Me.trigger_3_montag.Name = "trigger_3_montag"
        Me.trigger_3_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_montag.TabIndex = 71
        Me.trigger_3_montag.UseVisualStyleBackColor = True
        '
        'trigger_4_montag
        '
        Me.trigger_4_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_montag.AutoSize = True
        Me.trigger_4_montag.Location = New System.Drawing.Point(232, 128)
        Me.trigger_4_montag.Name = "trigger_4_montag"
        Me.trigger_4_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_montag.TabIndex = 73
        Me.trigger_4_montag.UseVisualStyleBackColor = True
        '
        'trigger_5_montag
        '
        Me.trigger_5_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_montag.AutoSize = True
        Me.trigger_5_montag.Location = New System.Drawing.Point(232, 158)
        Me.trigger_5_montag.Name = "trigger_5_montag"
        Me.trigger_5_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_montag.TabIndex = 72
        Me.trigger_5_montag.UseVisualStyleBackColor = True
        '
        'trigger_6_montag
        '
        Me.trigger_6_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_montag.AutoSize = True
        Me.trigger_6_montag.Location = New System.Drawing.Point(232, 188)
        Me.trigger_6_montag.Name = "trigger_6_montag"
        Me.trigger_6_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_montag.TabIndex = 70
        Me.trigger_6_montag.UseVisualStyleBackColor = True
        '
        'trigger_7_montag
        '
        Me.trigger_7_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_7_montag.AutoSize = True
        Me.trigger_7_montag.Location = New System.Drawing.Point(232, 218)
        Me.trigger_7_montag.Name = "trigger_7_montag"
        Me.trigger_7_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_montag.TabIndex = 69
        Me.trigger_7_montag.UseVisualStyleBackColor = True
        '
        'trigger_8_montag
        '
        Me.trigger_8_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_montag.AutoSize = True
        Me.trigger_8_montag.Location = New System.Drawing.Point(232, 248)
        Me.trigger_8_montag.Name = "trigger_8_montag"
        Me.trigger_8_montag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_montag.TabIndex = 68
        Me.trigger_8_montag.UseVisualStyleBackColor = True
        '
        'trigger_3_dienstag
        '
        Me.trigger_3_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_dienstag.AutoSize = True
        Me.trigger_3_dienstag.Location = New System.Drawing.Point(262, 98)
        Me.trigger_3_dienstag.Name = "trigger_3_dienstag"
        Me.trigger_3_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_dienstag.TabIndex = 74
        Me.trigger_3_dienstag.UseVisualStyleBackColor = True
        '
        'trigger_4_dienstag
        '
        Me.trigger_4_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_dienstag.AutoSize = True
        Me.trigger_4_dienstag.Location = New System.Drawing.Point(262, 128)
        Me.trigger_4_dienstag.Name = "trigger_4_dienstag"
        Me.trigger_4_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_dienstag.TabIndex = 79
        Me.trigger_4_dienstag.UseVisualStyleBackColor = True
        '
        'trigger_5_dienstag
        '
        Me.trigger_5_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_dienstag.AutoSize = True
        Me.trigger_5_dienstag.Location = New System.Drawing.Point(262, 158)
        Me.trigger_5_dienstag.Name = "trigger_5_dienstag"
        Me.trigger_5_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_dienstag.TabIndex = 78
        Me.trigger_5_dienstag.UseVisualStyleBackColor = True
        '
        'trigger_6_dienstag
        '
        Me.trigger_6_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_dienstag.AutoSize = True
        Me.trigger_6_dienstag.Location = New System.Drawing.Point(262, 188)
        Me.trigger_6_dienstag.Name = "trigger_6_dienstag"
        Me.trigger_6_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_dienstag.TabIndex = 77
        Me.trigger_6_dienstag.UseVisualStyleBackColor = True
        '
        'trigger_8_dienstag
        '
        Me.trigger_8_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_dienstag.AutoSize = True
        Me.trigger_8_dienstag.Location = New System.Drawing.Point(262, 248)
        Me.trigger_8_dienstag.Name = "trigger_8_dienstag"
        Me.trigger_8_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_dienstag.TabIndex = 75
        Me.trigger_8_dienstag.UseVisualStyleBackColor = True
        '
        'trigger_3_mittwoch
        '
        Me.trigger_3_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_mittwoch.AutoSize = True
        Me.trigger_3_mittwoch.Location = New System.Drawing.Point(292, 98)
        Me.trigger_3_mittwoch.Name = "trigger_3_mittwoch"
        Me.trigger_3_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_mittwoch.TabIndex = 83
        Me.trigger_3_mittwoch.UseVisualStyleBackColor = True
        '
        'trigger_4_mittwoch
        '
        Me.trigger_4_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_mittwoch.AutoSize = True
        Me.trigger_4_mittwoch.Location = New System.Drawing.Point(292, 128)
        Me.trigger_4_mittwoch.Name = "trigger_4_mittwoch"
        Me.trigger_4_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_mittwoch.TabIndex = 85
        Me.trigger_4_mittwoch.UseVisualStyleBackColor = True
        '
        'trigger_5_mittwoch
        '
        Me.trigger_5_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_mittwoch.AutoSize = True
        Me.trigger_5_mittwoch.Location = New System.Drawing.Point(292, 158)
        Me.trigger_5_mittwoch.Name = "trigger_5_mittwoch"
        Me.trigger_5_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_mittwoch.TabIndex = 82
        Me.trigger_5_mittwoch.UseVisualStyleBackColor = True
        '
        'trigger_6_mittwoch
        '
        Me.trigger_6_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_mittwoch.AutoSize = True
        Me.trigger_6_mittwoch.Location = New System.Drawing.Point(292, 188)
        Me.trigger_6_mittwoch.Name = "trigger_6_mittwoch"
        Me.trigger_6_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_mittwoch.TabIndex = 84
        Me.trigger_6_mittwoch.UseVisualStyleBackColor = True
        '
        'trigger_7_dienstag
        '
        Me.trigger_7_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_7_dienstag.AutoSize = True
        Me.trigger_7_dienstag.Location = New System.Drawing.Point(262, 218)
        Me.trigger_7_dienstag.Name = "trigger_7_dienstag"
        Me.trigger_7_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_dienstag.TabIndex = 81
        Me.trigger_7_dienstag.UseVisualStyleBackColor = True
        '
        'trigger_7_mittwoch
        '
        Me.trigger_7_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_7_mittwoch.AutoSize = True
        Me.trigger_7_mittwoch.Location = New System.Drawing.Point(292, 218)
        Me.trigger_7_mittwoch.Name = "trigger_7_mittwoch"
        Me.trigger_7_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_mittwoch.TabIndex = 80
        Me.trigger_7_mittwoch.UseVisualStyleBackColor = True
        '
        'trigger_8_mittwoch
        '
        Me.trigger_8_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_mittwoch.AutoSize = True
        Me.trigger_8_mittwoch.Location = New System.Drawing.Point(292, 248)
        Me.trigger_8_mittwoch.Name = "trigger_8_mittwoch"
        Me.trigger_8_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_mittwoch.TabIndex = 76
        Me.trigger_8_mittwoch.UseVisualStyleBackColor = True
        '
        'trigger_3_donnerstag
        '
        Me.trigger_3_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_donnerstag.AutoSize = True
        Me.trigger_3_donnerstag.Location = New System.Drawing.Point(322, 98)
        Me.trigger_3_donnerstag.Name = "trigger_3_donnerstag"
        Me.trigger_3_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_donnerstag.TabIndex = 86
        Me.trigger_3_donnerstag.UseVisualStyleBackColor = True
        '
        'trigger_4_donnerstag
        '
        Me.trigger_4_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_donnerstag.AutoSize = True
        Me.trigger_4_donnerstag.Location = New System.Drawing.Point(322, 128)
        Me.trigger_4_donnerstag.Name = "trigger_4_donnerstag"
        Me.trigger_4_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_donnerstag.TabIndex = 91
        Me.trigger_4_donnerstag.UseVisualStyleBackColor = True
        '
        'trigger_5_donnerstag
        '
        Me.trigger_5_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_donnerstag.AutoSize = True
        Me.trigger_5_donnerstag.Location = New System.Drawing.Point(322, 158)
        Me.trigger_5_donnerstag.Name = "trigger_5_donnerstag"
        Me.trigger_5_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_donnerstag.TabIndex = 90
        Me.trigger_5_donnerstag.UseVisualStyleBackColor = True
        '
        'trigger_6_donnerstag
        '
        Me.trigger_6_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_donnerstag.AutoSize = True
        Me.trigger_6_donnerstag.Location = New System.Drawing.Point(322, 188)
        Me.trigger_6_donnerstag.Name = "trigger_6_donnerstag"
        Me.trigger_6_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_donnerstag.TabIndex = 89
        Me.trigger_6_donnerstag.UseVisualStyleBackColor = True
        '
        'trigger_7_donnerstag
        '
        Me.trigger_7_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_7_donnerstag.AutoSize = True
        Me.trigger_7_donnerstag.Location = New System.Drawing.Point(322, 218)
        Me.trigger_7_donnerstag.Name = "trigger_7_donnerstag"
        Me.trigger_7_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_donnerstag.TabIndex = 88
        Me.trigger_7_donnerstag.UseVisualStyleBackColor = True
        '
        'trigger_8_donnerstag
        '
        Me.trigger_8_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_donnerstag.AutoSize = True
        Me.trigger_8_donnerstag.Location = New System.Drawing.Point(322, 248)
        Me.trigger_8_donnerstag.Name = "trigger_8_donnerstag"
        Me.trigger_8_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_donnerstag.TabIndex = 87
        Me.trigger_8_donnerstag.UseVisualStyleBackColor = True
        '
        'trigger_3_freitag
        '
        Me.trigger_3_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_freitag.AutoSize = True
        Me.trigger_3_freitag.Location = New System.Drawing.Point(352, 98)
        Me.trigger_3_freitag.Name = "trigger_3_freitag"
        Me.trigger_3_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_freitag.TabIndex = 97
        Me.trigger_3_freitag.UseVisualStyleBackColor = True
        '
        'trigger_4_freitag
        '
        Me.trigger_4_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_freitag.AutoSize = True
        Me.trigger_4_freitag.Location = New System.Drawing.Point(352, 128)
        Me.trigger_4_freitag.Name = "trigger_4_freitag"
        Me.trigger_4_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_freitag.TabIndex = 96
        Me.trigger_4_freitag.UseVisualStyleBackColor = True
        '
        'trigger_5_freitag
        '
        Me.trigger_5_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_freitag.AutoSize = True
        Me.trigger_5_freitag.Location = New System.Drawing.Point(352, 158)
        Me.trigger_5_freitag.Name = "trigger_5_freitag"
        Me.trigger_5_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_freitag.TabIndex = 94
        Me.trigger_5_freitag.UseVisualStyleBackColor = True
        '
        'trigger_6_freitag
        '
        Me.trigger_6_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_freitag.AutoSize = True
        Me.trigger_6_freitag.Location = New System.Drawing.Point(352, 188)
        Me.trigger_6_freitag.Name = "trigger_6_freitag"
        Me.trigger_6_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_freitag.TabIndex = 95
        Me.trigger_6_freitag.UseVisualStyleBackColor = True
        '
        'trigger_7_freitag
        '
        Me.trigger_7_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_7_freitag.AutoSize = True
        Me.trigger_7_freitag.Location = New System.Drawing.Point(352, 218)
        Me.trigger_7_freitag.Name = "trigger_7_freitag"
        Me.trigger_7_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_freitag.TabIndex = 93
        Me.trigger_7_freitag.UseVisualStyleBackColor = True
        '
        'trigger_8_freitag
        '
        Me.trigger_8_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_freitag.AutoSize = True
        Me.trigger_8_freitag.Location = New System.Drawing.Point(352, 248)
        Me.trigger_8_freitag.Name = "trigger_8_freitag"
        Me.trigger_8_freitag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_freitag.TabIndex = 92
        Me.trigger_8_freitag.UseVisualStyleBackColor = True
        '
        'trigger_3_samstag
        '
        Me.trigger_3_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_samstag.AutoSize = True
        Me.trigger_3_samstag.Location = New System.Drawing.Point(382, 98)
        Me.trigger_3_samstag.Name = "trigger_3_samstag"
        Me.trigger_3_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_samstag.TabIndex = 101
        Me.trigger_3_samstag.UseVisualStyleBackColor = True
        '
        'trigger_4_samstag
        '
        Me.trigger_4_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_samstag.AutoSize = True
        Me.trigger_4_samstag.Location = New System.Drawing.Point(382, 128)
        Me.trigger_4_samstag.Name = "trigger_4_samstag"
        Me.trigger_4_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_samstag.TabIndex = 100
        Me.trigger_4_samstag.UseVisualStyleBackColor = True
        '
        'trigger_5_samstag
        '
        Me.trigger_5_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_samstag.AutoSize = True
        Me.trigger_5_samstag.Location = New System.Drawing.Point(382, 158)
        Me.trigger_5_samstag.Name = "trigger_5_samstag"
        Me.trigger_5_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_samstag.TabIndex = 103
        Me.trigger_5_samstag.UseVisualStyleBackColor = True
        '
        'trigger_6_samstag
        '
        Me.trigger_6_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_samstag.AutoSize = True
        Me.trigger_6_samstag.Location = New System.Drawing.Point(382, 188)
        Me.trigger_6_samstag.Name = "trigger_6_samstag"
        Me.trigger_6_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_samstag.TabIndex = 102
        Me.trigger_6_samstag.UseVisualStyleBackColor = True
        '
        'trigger_7_samstag
        '
        Me.trigger_7_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_7_samstag.AutoSize = True
        Me.trigger_7_samstag.Location = New System.Drawing.Point(382, 218)
        Me.trigger_7_samstag.Name = "trigger_7_samstag"
        Me.trigger_7_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_samstag.TabIndex = 99
        Me.trigger_7_samstag.UseVisualStyleBackColor = True
        '
        'trigger_8_samstag
        '
        Me.trigger_8_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_samstag.AutoSize = True
        Me.trigger_8_samstag.Location = New System.Drawing.Point(382, 248)
        Me.trigger_8_samstag.Name = "trigger_8_samstag"
        Me.trigger_8_samstag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_samstag.TabIndex = 98
        Me.trigger_8_samstag.UseVisualStyleBackColor = True
        '
        'trigger_3_cmda
        '
        Me.trigger_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_3_cmda.FormattingEnabled = True
        Me.trigger_3_cmda.Location = New System.Drawing.Point(438, 94)
        Me.trigger_3_cmda.Name = "trigger_3_cmda"
        Me.trigger_3_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_3_cmda.TabIndex = 109
        '
        'trigger_4_cmda
        '
        Me.trigger_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_4_cmda.FormattingEnabled = True
        Me.trigger_4_cmda.Location = New System.Drawing.Point(438, 124)
        Me.trigger_4_cmda.Name = "trigger_4_cmda"
        Me.trigger_4_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_4_cmda.TabIndex = 104
        '
        'trigger_5_cmda
        '
        Me.trigger_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_5_cmda.FormattingEnabled = True
        Me.trigger_5_cmda.Location = New System.Drawing.Point(438, 154)
        Me.trigger_5_cmda.Name = "trigger_5_cmda"
        Me.trigger_5_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_5_cmda.TabIndex = 107
        '
        'trigger_6_cmda
        '
        Me.trigger_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_6_cmda.FormattingEnabled = True
        Me.trigger_6_cmda.Location = New System.Drawing.Point(438, 184)
        Me.trigger_6_cmda.Name = "trigger_6_cmda"
        Me.trigger_6_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_6_cmda.TabIndex = 106
        '
        'trigger_7_cmda
        '
        Me.trigger_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_7_cmda.FormattingEnabled = True
        Me.trigger_7_cmda.Location = New System.Drawing.Point(438, 214)
        Me.trigger_7_cmda.Name = "trigger_7_cmda"
        Me.trigger_7_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_7_cmda.TabIndex = 105
        '
        'trigger_8_cmda
        '
        Me.trigger_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_8_cmda.FormattingEnabled = True
        Me.trigger_8_cmda.Location = New System.Drawing.Point(438, 244)
        Me.trigger_8_cmda.Name = "trigger_8_cmda"
        Me.trigger_8_cmda.Size = New System.Drawing.Size(161, 21)
        Me.trigger_8_cmda.TabIndex = 108
        '
        'trigger_3_sonntag
        '
        Me.trigger_3_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_3_sonntag.AutoSize = True
        Me.trigger_3_sonntag.Location = New System.Drawing.Point(412, 98)
        Me.trigger_3_sonntag.Name = "trigger_3_sonntag"
        Me.trigger_3_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_3_sonntag.TabIndex = 114
        Me.trigger_3_sonntag.UseVisualStyleBackColor = True
        '
        'trigger_4_sonntag
        '
        Me.trigger_4_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_4_sonntag.AutoSize = True
        Me.trigger_4_sonntag.Location = New System.Drawing.Point(412, 128)
        Me.trigger_4_sonntag.Name = "trigger_4_sonntag"
        Me.trigger_4_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_4_sonntag.TabIndex = 111
        Me.trigger_4_sonntag.UseVisualStyleBackColor = True
        '
        'trigger_5_sonntag
        '
        Me.trigger_5_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_5_sonntag.AutoSize = True
        Me.trigger_5_sonntag.Location = New System.Drawing.Point(412, 158)
        Me.trigger_5_sonntag.Name = "trigger_5_sonntag"
        Me.trigger_5_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_5_sonntag.TabIndex = 110
        Me.trigger_5_sonntag.UseVisualStyleBackColor = True
        '
        'trigger_6_sonntag
        '
        Me.trigger_6_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_6_sonntag.AutoSize = True
        Me.trigger_6_sonntag.Location = New System.Drawing.Point(412, 188)
        Me.trigger_6_sonntag.Name = "trigger_6_sonntag"
        Me.trigger_6_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_6_sonntag.TabIndex = 113
        Me.trigger_6_sonntag.UseVisualStyleBackColor = True
        '
        'trigger_7_sonntag
        '
        Me.trigger_7_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None

    End Sub

#End Region

End Class
