Partial Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'trigger_7_sonntag
        '
        Me.trigger_7_sonntag.AutoSize = True
        Me.trigger_7_sonntag.Location = New System.Drawing.Point(412, 218)
        Me.trigger_7_sonntag.Name = "trigger_7_sonntag"
        Me.trigger_7_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_7_sonntag.TabIndex = 115
        Me.trigger_7_sonntag.UseVisualStyleBackColor = True
        '
        'trigger_8_sonntag
        '
        Me.trigger_8_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_8_sonntag.AutoSize = True
        Me.trigger_8_sonntag.Location = New System.Drawing.Point(412, 248)
        Me.trigger_8_sonntag.Name = "trigger_8_sonntag"
        Me.trigger_8_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.trigger_8_sonntag.TabIndex = 112
        Me.trigger_8_sonntag.UseVisualStyleBackColor = True
        '
        'trigger_3_cmdb
        '
        Me.trigger_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_3_cmdb.FormattingEnabled = True
        Me.trigger_3_cmdb.Location = New System.Drawing.Point(605, 94)
        Me.trigger_3_cmdb.Name = "trigger_3_cmdb"
        Me.trigger_3_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_3_cmdb.TabIndex = 121
        '
        'trigger_4_cmdb
        '
        Me.trigger_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_4_cmdb.FormattingEnabled = True
        Me.trigger_4_cmdb.Location = New System.Drawing.Point(605, 124)
        Me.trigger_4_cmdb.Name = "trigger_4_cmdb"
        Me.trigger_4_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_4_cmdb.TabIndex = 119
        '
        'trigger_5_cmdb
        '
        Me.trigger_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_5_cmdb.FormattingEnabled = True
        Me.trigger_5_cmdb.Location = New System.Drawing.Point(605, 154)
        Me.trigger_5_cmdb.Name = "trigger_5_cmdb"
        Me.trigger_5_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_5_cmdb.TabIndex = 118
        '
        'trigger_6_cmdb
        '
        Me.trigger_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_6_cmdb.FormattingEnabled = True
        Me.trigger_6_cmdb.Location = New System.Drawing.Point(605, 184)
        Me.trigger_6_cmdb.Name = "trigger_6_cmdb"
        Me.trigger_6_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_6_cmdb.TabIndex = 117
        '
        'trigger_7_cmdb
        '
        Me.trigger_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_7_cmdb.FormattingEnabled = True
        Me.trigger_7_cmdb.Location = New System.Drawing.Point(605, 214)
        Me.trigger_7_cmdb.Name = "trigger_7_cmdb"
        Me.trigger_7_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_7_cmdb.TabIndex = 116
        '
        'trigger_8_cmdb
        '
        Me.trigger_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trigger_8_cmdb.FormattingEnabled = True
        Me.trigger_8_cmdb.Location = New System.Drawing.Point(605, 244)
        Me.trigger_8_cmdb.Name = "trigger_8_cmdb"
        Me.trigger_8_cmdb.Size = New System.Drawing.Size(161, 21)
        Me.trigger_8_cmdb.TabIndex = 120
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(802, 472)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Sequenzen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(783, 325)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Time Sequences"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 18
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label111, 0, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.Label44, 9, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_cmda, 16, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label47, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label48, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label50, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label58, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_start_stunde, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_start_minute, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_aktiv, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label49, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label46, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_end_minute, 5, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_end_stunde, 4, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label51, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label53, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label55, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label57, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_intervall_stunde, 6, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_intervall_minute, 7, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_intervall_sekunde, 8, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label66, 6, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label67, 7, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label68, 8, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label65, 9, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_montag, 9, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label64, 10, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_dienstag, 10, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label63, 11, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_mittwoch, 11, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label62, 12, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_donnerstag, 12, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label61, 13, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_freitag, 13, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label60, 14, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_samstag, 14, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label59, 15, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_sonntag, 15, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_1_cmdb, 17, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label45, 16, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label69, 17, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label116, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label114, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label115, 0, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label117, 0, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Label113, 0, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.Label112, 0, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_aktiv, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_aktiv, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_aktiv, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_aktiv, 1, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_aktiv, 1, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_aktiv, 1, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_aktiv, 1, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_start_stunde, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_start_stunde, 2, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_start_stunde, 2, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_start_stunde, 2, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_start_stunde, 2, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_start_stunde, 2, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_start_stunde, 2, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_start_minute, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_start_minute, 3, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_start_minute, 3, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_start_minute, 3, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_start_minute, 3, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_start_minute, 3, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_start_minute, 3, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_end_stunde, 4, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_end_stunde, 4, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_end_stunde, 4, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_end_stunde, 4, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_end_stunde, 4, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_end_stunde, 4, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_end_stunde, 4, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_end_minute, 5, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_end_minute, 5, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_end_minute, 5, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_end_minute, 5, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_end_minute, 5, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_end_minute, 5, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_end_minute, 5, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_intervall_stunde, 6, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_intervall_stunde, 6, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_intervall_stunde, 6, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_intervall_stunde, 6, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_intervall_stunde, 6, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_intervall_stunde, 6, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_intervall_stunde, 6, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_intervall_minute, 7, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_intervall_minute, 7, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_intervall_minute, 7, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_intervall_minute, 7, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_intervall_minute, 7, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_intervall_minute, 7, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_intervall_minute, 7, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_intervall_sekunde, 8, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_intervall_sekunde, 8, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_intervall_sekunde, 8, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_intervall_sekunde, 8, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_intervall_sekunde, 8, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_intervall_sekunde, 8, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_intervall_sekunde, 8, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_montag, 9, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_dienstag, 10, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_mittwoch, 11, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_donnerstag, 12, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_freitag, 13, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_samstag, 14, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_sonntag, 15, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_montag, 9, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_dienstag, 10, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_mittwoch, 11, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_donnerstag, 12, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_freitag, 13, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_samstag, 14, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_sonntag, 15, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_montag, 9, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_dienstag, 10, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_mittwoch, 11, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_donnerstag, 12, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_freitag, 13, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_samstag, 14, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_sonntag, 15, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_montag, 9, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_dienstag, 10, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_mittwoch, 11, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_donnerstag, 12, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_freitag, 13, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_samstag, 14, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_sonntag, 15, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_montag, 9, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_dienstag, 10, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_mittwoch, 11, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_donnerstag, 12, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_freitag, 13, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_samstag, 14, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_sonntag, 15, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_montag, 9, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_dienstag, 10, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_mittwoch, 11, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_donnerstag, 12, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_freitag, 13, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_samstag, 14, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_sonntag, 15, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_montag, 9, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_dienstag, 10, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_mittwoch, 11, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_donnerstag, 12, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_freitag, 13, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_samstag, 14, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_sonntag, 15, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_cmda, 16, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_2_cmdb, 17, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_cmda, 16, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_3_cmdb, 17, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_cmda, 16, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_4_cmdb, 17, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_cmda, 16, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_5_cmdb, 17, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_cmda, 16, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_6_cmdb, 17, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_cmda, 16, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_cmda, 16, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_7_cmdb, 17, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.sequence_8_cmdb, 17, 9)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(8, 19)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 13
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(769, 290)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Label111
        '
        Me.Label111.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(3, 258)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(19, 13)
        Me.Label111.TabIndex = 131
        Me.Label111.Text = "8"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label44, 7)
        Me.Label44.Location = New System.Drawing.Point(383, 3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(183, 13)
        Me.Label44.TabIndex = 128
        Me.Label44.Text = "Weekday's"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_cmda
        '
        Me.sequence_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_cmda.FormattingEnabled = True
        Me.sequence_1_cmda.Location = New System.Drawing.Point(572, 44)
        Me.sequence_1_cmda.Name = "sequence_1_cmda"
        Me.sequence_1_cmda.Size = New System.Drawing.Size(94, 21)
        Me.sequence_1_cmda.TabIndex = 15
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(113, 24)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(39, 12)
        Me.Label47.TabIndex = 36
        Me.Label47.Text = "Minute"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(68, 24)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 12)
        Me.Label48.TabIndex = 35
        Me.Label48.Text = "Hour"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 24)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 12)
        Me.Label50.TabIndex = 8
        Me.Label50.Text = "Nr."
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(28, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(34, 12)
        Me.Label58.TabIndex = 9
        Me.Label58.Text = "Active"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_start_stunde
        '
        Me.sequence_1_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_start_stunde.Location = New System.Drawing.Point(68, 45)
        Me.sequence_1_start_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.sequence_1_start_stunde.Name = "sequence_1_start_stunde"
        Me.sequence_1_start_stunde.Size = New System.Drawing.Size(39, 20)
        Me.sequence_1_start_stunde.TabIndex = 32
        '
        'sequence_1_start_minute
        '
        Me.sequence_1_start_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_start_minute.Location = New System.Drawing.Point(113, 45)
        Me.sequence_1_start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.sequence_1_start_minute.Name = "sequence_1_start_minute"
        Me.sequence_1_start_minute.Size = New System.Drawing.Size(39, 20)
        Me.sequence_1_start_minute.TabIndex = 33
        '
        'sequence_1_aktiv
        '
        Me.sequence_1_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_aktiv.AutoSize = True
        Me.sequence_1_aktiv.Location = New System.Drawing.Point(37, 48)
        Me.sequence_1_aktiv.Name = "sequence_1_aktiv"
        Me.sequence_1_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_aktiv.TabIndex = 10
        Me.sequence_1_aktiv.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(3, 48)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "1"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label46, 2)
        Me.Label46.Location = New System.Drawing.Point(68, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(84, 13)
        Me.Label46.TabIndex = 116
        Me.Label46.Text = "Start"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_end_minute
        '
        Me.sequence_1_end_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_end_minute.Location = New System.Drawing.Point(203, 45)
        Me.sequence_1_end_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.sequence_1_end_minute.Name = "sequence_1_end_minute"
        Me.sequence_1_end_minute.Size = New System.Drawing.Size(39, 20)
        Me.sequence_1_end_minute.TabIndex = 118
        '
        'sequence_1_end_stunde
        '
        Me.sequence_1_end_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_end_stunde.Location = New System.Drawing.Point(158, 45)
        Me.sequence_1_end_stunde.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.sequence_1_end_stunde.Name = "sequence_1_end_stunde"
        Me.sequence_1_end_stunde.Size = New System.Drawing.Size(39, 20)
        Me.sequence_1_end_stunde.TabIndex = 117
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(158, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 12)
        Me.Label51.TabIndex = 119
        Me.Label51.Text = "Hour"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(203, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(39, 12)
        Me.Label53.TabIndex = 120
        Me.Label53.Text = "Minute"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.AutoSize = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label55, 2)
        Me.Label55.Location = New System.Drawing.Point(158, 3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(84, 13)
        Me.Label55.TabIndex = 121
        Me.Label55.Text = "End"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label57, 3)
        Me.Label57.Location = New System.Drawing.Point(248, 3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(129, 13)
        Me.Label57.TabIndex = 122
        Me.Label57.Text = "Intervall"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_intervall_stunde
        '
        Me.sequence_1_intervall_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_intervall_stunde.Location = New System.Drawing.Point(248, 45)
        Me.sequence_1_intervall_stunde.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.sequence_1_intervall_stunde.Name = "sequence_1_intervall_stunde"
        Me.sequence_1_intervall_stunde.Size = New System.Drawing.Size(39, 20)
        Me.sequence_1_intervall_stunde.TabIndex = 53
        '
        'sequence_1_intervall_minute
        '
        Me.sequence_1_intervall_minute.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_intervall_minute.Location = New System.Drawing.Point(293, 45)
        Me.sequence_1_intervall_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.sequence_1_intervall_minute.Name = "sequence_1_intervall_minute"
        Me.sequence_1_intervall_minute.Size = New System.Drawing.Size(39, 20)
        Me.sequence_1_intervall_minute.TabIndex = 59
        '
        'sequence_1_intervall_sekunde
        '
        Me.sequence_1_intervall_sekunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_intervall_sekunde.Location = New System.Drawing.Point(338, 45)
        Me.sequence_1_intervall_sekunde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.sequence_1_intervall_sekunde.Name = "sequence_1_intervall_sekunde"
        Me.sequence_1_intervall_sekunde.Size = New System.Drawing.Size(39, 20)
        Me.sequence_1_intervall_sekunde.TabIndex = 123
        '
        'Label66
        '
        Me.Label66.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(248, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(39, 12)
        Me.Label66.TabIndex = 124
        Me.Label66.Text = "Hour"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(293, 24)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(39, 12)
        Me.Label67.TabIndex = 125
        Me.Label67.Text = "Minute"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(338, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(39, 12)
        Me.Label68.TabIndex = 126
        Me.Label68.Text = "Sec."
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(383, 24)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(21, 12)
        Me.Label65.TabIndex = 25
        Me.Label65.Text = "Mo"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_montag
        '
        Me.sequence_1_montag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_montag.AutoSize = True
        Me.sequence_1_montag.Location = New System.Drawing.Point(386, 48)
        Me.sequence_1_montag.Name = "sequence_1_montag"
        Me.sequence_1_montag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_montag.TabIndex = 18
        Me.sequence_1_montag.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(410, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(21, 12)
        Me.Label64.TabIndex = 26
        Me.Label64.Text = "Tu"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_dienstag
        '
        Me.sequence_1_dienstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_dienstag.AutoSize = True
        Me.sequence_1_dienstag.Location = New System.Drawing.Point(413, 48)
        Me.sequence_1_dienstag.Name = "sequence_1_dienstag"
        Me.sequence_1_dienstag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_dienstag.TabIndex = 19
        Me.sequence_1_dienstag.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(437, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(21, 12)
        Me.Label63.TabIndex = 27
        Me.Label63.Text = "We"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_mittwoch
        '
        Me.sequence_1_mittwoch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_mittwoch.AutoSize = True
        Me.sequence_1_mittwoch.Location = New System.Drawing.Point(440, 48)
        Me.sequence_1_mittwoch.Name = "sequence_1_mittwoch"
        Me.sequence_1_mittwoch.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_mittwoch.TabIndex = 20
        Me.sequence_1_mittwoch.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(464, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(21, 12)
        Me.Label62.TabIndex = 28
        Me.Label62.Text = "Th"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_donnerstag
        '
        Me.sequence_1_donnerstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_donnerstag.AutoSize = True
        Me.sequence_1_donnerstag.Location = New System.Drawing.Point(467, 48)
        Me.sequence_1_donnerstag.Name = "sequence_1_donnerstag"
        Me.sequence_1_donnerstag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_donnerstag.TabIndex = 21
        Me.sequence_1_donnerstag.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(491, 24)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(21, 12)
        Me.Label61.TabIndex = 29
        Me.Label61.Text = "Fr"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_freitag
        '
        Me.sequence_1_freitag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_freitag.AutoSize = True
        Me.sequence_1_freitag.Location = New System.Drawing.Point(494, 48)
        Me.sequence_1_freitag.Name = "sequence_1_freitag"
        Me.sequence_1_freitag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_freitag.TabIndex = 22
        Me.sequence_1_freitag.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(518, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(21, 12)
        Me.Label60.TabIndex = 30
        Me.Label60.Text = "Sa"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_samstag
        '
        Me.sequence_1_samstag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_samstag.AutoSize = True
        Me.sequence_1_samstag.Location = New System.Drawing.Point(521, 48)
        Me.sequence_1_samstag.Name = "sequence_1_samstag"
        Me.sequence_1_samstag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_samstag.TabIndex = 23
        Me.sequence_1_samstag.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(545, 24)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(21, 12)
        Me.Label59.TabIndex = 31
        Me.Label59.Text = "Su"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_1_sonntag
        '
        Me.sequence_1_sonntag.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_1_sonntag.AutoSize = True
        Me.sequence_1_sonntag.Location = New System.Drawing.Point(548, 48)
        Me.sequence_1_sonntag.Name = "sequence_1_sonntag"
        Me.sequence_1_sonntag.Size = New System.Drawing.Size(15, 14)
        Me.sequence_1_sonntag.TabIndex = 24
        Me.sequence_1_sonntag.UseVisualStyleBackColor = True
        '
        'sequence_1_cmdb
        '
        Me.sequence_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_1_cmdb.FormattingEnabled = True
        Me.sequence_1_cmdb.Location = New System.Drawing.Point(672, 44)
        Me.sequence_1_cmdb.Name = "sequence_1_cmdb"
        Me.sequence_1_cmdb.Size = New System.Drawing.Size(94, 21)
        Me.sequence_1_cmdb.TabIndex = 127
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(572, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(94, 13)
        Me.Label45.TabIndex = 129
        Me.Label45.Text = "Unit"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(672, 23)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(94, 13)
        Me.Label69.TabIndex = 130
        Me.Label69.Text = "Command"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(3, 78)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(19, 13)
        Me.Label116.TabIndex = 136
        Me.Label116.Text = "2"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(3, 108)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(19, 13)
        Me.Label114.TabIndex = 134
        Me.Label114.Text = "3"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(3, 138)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(19, 13)
        Me.Label115.TabIndex = 135
        Me.Label115.Text = "4"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(3, 168)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(19, 13)
        Me.Label117.TabIndex = 137
        Me.Label117.Text = "5"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(3, 198)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(19, 13)
        Me.Label113.TabIndex = 133
        Me.Label113.Text = "6"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(3, 228)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(19, 13)
        Me.Label112.TabIndex = 132
        Me.Label112.Text = "7"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sequence_2_aktiv
        '
        Me.sequence_2_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_2_aktiv.AutoSize = True
        Me.sequence_2_aktiv.Location = New System.Drawing.Point(37, 78)
        Me.sequence_2_aktiv.Name = "sequence_2_aktiv"
        Me.sequence_2_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_2_aktiv.TabIndex = 141
        Me.sequence_2_aktiv.UseVisualStyleBackColor = True
        '
        'sequence_3_aktiv
        '
        Me.sequence_3_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_3_aktiv.AutoSize = True
        Me.sequence_3_aktiv.Location = New System.Drawing.Point(37, 108)
        Me.sequence_3_aktiv.Name = "sequence_3_aktiv"
        Me.sequence_3_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_3_aktiv.TabIndex = 142
        Me.sequence_3_aktiv.UseVisualStyleBackColor = True
        '
        'sequence_4_aktiv
        '
        Me.sequence_4_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_4_aktiv.AutoSize = True
        Me.sequence_4_aktiv.Location = New System.Drawing.Point(37, 138)
        Me.sequence_4_aktiv.Name = "sequence_4_aktiv"
        Me.sequence_4_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_4_aktiv.TabIndex = 140
        Me.sequence_4_aktiv.UseVisualStyleBackColor = True
        '
        'sequence_5_aktiv
        '
        Me.sequence_5_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_5_aktiv.AutoSize = True
        Me.sequence_5_aktiv.Location = New System.Drawing.Point(37, 168)
        Me.sequence_5_aktiv.Name = "sequence_5_aktiv"
        Me.sequence_5_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_5_aktiv.TabIndex = 139
        Me.sequence_5_aktiv.UseVisualStyleBackColor = True
        '
        'sequence_6_aktiv
        '
        Me.sequence_6_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_6_aktiv.AutoSize = True
        Me.sequence_6_aktiv.Location = New System.Drawing.Point(37, 198)
        Me.sequence_6_aktiv.Name = "sequence_6_aktiv"
        Me.sequence_6_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_6_aktiv.TabIndex = 138
        Me.sequence_6_aktiv.UseVisualStyleBackColor = True
        '
        'sequence_7_aktiv
        '
        Me.sequence_7_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_7_aktiv.AutoSize = True
        Me.sequence_7_aktiv.Location = New System.Drawing.Point(37, 228)
        Me.sequence_7_aktiv.Name = "sequence_7_aktiv"
        Me.sequence_7_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_7_aktiv.TabIndex = 143
        Me.sequence_7_aktiv.UseVisualStyleBackColor = True
        '
        'sequence_8_aktiv
        '
        Me.sequence_8_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sequence_8_aktiv.AutoSize = True
        Me.sequence_8_aktiv.Location = New System.Drawing.Point(37, 258)
        Me.sequence_8_aktiv.Name = "sequence_8_aktiv"
        Me.sequence_8_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.sequence_8_aktiv.TabIndex = 144
        Me.sequence_8_aktiv.UseVisualStyleBackColor = True
        '
        'sequence_2_start_stunde
        '
        Me.sequence_2_start_stunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sequence_2_start_stunde.Location = New System.Drawing.Point(68, 75)
    End Sub

End Class
