Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'rtc_jahr
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.rtc_jahr, 2)
        Me.rtc_jahr.Location = New System.Drawing.Point(163, 85)
        Me.rtc_jahr.Maximum = New Decimal(New Integer() {2042, 0, 0, 0})
        Me.rtc_jahr.Minimum = New Decimal(New Integer() {2012, 0, 0, 0})
        Me.rtc_jahr.Name = "rtc_jahr"
        Me.rtc_jahr.Size = New System.Drawing.Size(59, 20)
        Me.rtc_jahr.TabIndex = 13
        Me.rtc_jahr.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'rtc_wochentag
        '
        Me.rtc_wochentag.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtc_wochentag.FormattingEnabled = True
        Me.rtc_wochentag.Items.AddRange(New Object() {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
        Me.rtc_wochentag.Location = New System.Drawing.Point(228, 84)
        Me.rtc_wochentag.Name = "rtc_wochentag"
        Me.rtc_wochentag.Size = New System.Drawing.Size(94, 21)
        Me.rtc_wochentag.TabIndex = 15
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(248, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Weekday"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 159)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 307)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Startup Commands"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.startup_8_cmdb, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_8_cmda, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_7_cmdb, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_7_cmda, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_6_cmdb, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_6_cmda, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_5_cmdb, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_5_cmda, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_4_cmdb, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_4_cmda, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_3_cmdb, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_3_cmda, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_2_cmdb, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_2_cmda, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_1_cmdb, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.startup_1_cmda, 1, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(315, 282)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'startup_8_cmdb
        '
        Me.startup_8_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_8_cmdb.FormattingEnabled = True
        Me.startup_8_cmdb.Location = New System.Drawing.Point(175, 244)
        Me.startup_8_cmdb.Name = "startup_8_cmdb"
        Me.startup_8_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_8_cmdb.TabIndex = 26
        '
        'startup_8_cmda
        '
        Me.startup_8_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_8_cmda.FormattingEnabled = True
        Me.startup_8_cmda.Location = New System.Drawing.Point(33, 244)
        Me.startup_8_cmda.Name = "startup_8_cmda"
        Me.startup_8_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_8_cmda.TabIndex = 25
        '
        'startup_7_cmdb
        '
        Me.startup_7_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_7_cmdb.FormattingEnabled = True
        Me.startup_7_cmdb.Location = New System.Drawing.Point(175, 214)
        Me.startup_7_cmdb.Name = "startup_7_cmdb"
        Me.startup_7_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_7_cmdb.TabIndex = 24
        '
        'startup_7_cmda
        '
        Me.startup_7_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_7_cmda.FormattingEnabled = True
        Me.startup_7_cmda.Location = New System.Drawing.Point(33, 214)
        Me.startup_7_cmda.Name = "startup_7_cmda"
        Me.startup_7_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_7_cmda.TabIndex = 23
        '
        'startup_6_cmdb
        '
        Me.startup_6_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_6_cmdb.FormattingEnabled = True
        Me.startup_6_cmdb.Location = New System.Drawing.Point(175, 184)
        Me.startup_6_cmdb.Name = "startup_6_cmdb"
        Me.startup_6_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_6_cmdb.TabIndex = 22
        '
        'startup_6_cmda
        '
        Me.startup_6_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_6_cmda.FormattingEnabled = True
        Me.startup_6_cmda.Location = New System.Drawing.Point(33, 184)
        Me.startup_6_cmda.Name = "startup_6_cmda"
        Me.startup_6_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_6_cmda.TabIndex = 21
        '
        'startup_5_cmdb
        '
        Me.startup_5_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_5_cmdb.FormattingEnabled = True
        Me.startup_5_cmdb.Location = New System.Drawing.Point(175, 154)
        Me.startup_5_cmdb.Name = "startup_5_cmdb"
        Me.startup_5_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_5_cmdb.TabIndex = 20
        '
        'startup_5_cmda
        '
        Me.startup_5_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_5_cmda.FormattingEnabled = True
        Me.startup_5_cmda.Location = New System.Drawing.Point(33, 154)
        Me.startup_5_cmda.Name = "startup_5_cmda"
        Me.startup_5_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_5_cmda.TabIndex = 19
        '
        'startup_4_cmdb
        '
        Me.startup_4_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_4_cmdb.FormattingEnabled = True
        Me.startup_4_cmdb.Location = New System.Drawing.Point(175, 124)
        Me.startup_4_cmdb.Name = "startup_4_cmdb"
        Me.startup_4_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_4_cmdb.TabIndex = 18
        '
        'startup_4_cmda
        '
        Me.startup_4_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_4_cmda.FormattingEnabled = True
        Me.startup_4_cmda.Location = New System.Drawing.Point(33, 124)
        Me.startup_4_cmda.Name = "startup_4_cmda"
        Me.startup_4_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_4_cmda.TabIndex = 17
        '
        'startup_3_cmdb
        '
        Me.startup_3_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_3_cmdb.FormattingEnabled = True
        Me.startup_3_cmdb.Location = New System.Drawing.Point(175, 94)
        Me.startup_3_cmdb.Name = "startup_3_cmdb"
        Me.startup_3_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_3_cmdb.TabIndex = 16
        '
        'startup_3_cmda
        '
        Me.startup_3_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_3_cmda.FormattingEnabled = True
        Me.startup_3_cmda.Location = New System.Drawing.Point(33, 94)
        Me.startup_3_cmda.Name = "startup_3_cmda"
        Me.startup_3_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_3_cmda.TabIndex = 15
        '
        'startup_2_cmdb
        '
        Me.startup_2_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_2_cmdb.FormattingEnabled = True
        Me.startup_2_cmdb.Location = New System.Drawing.Point(175, 64)
        Me.startup_2_cmdb.Name = "startup_2_cmdb"
        Me.startup_2_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_2_cmdb.TabIndex = 14
        '
        'startup_2_cmda
        '
        Me.startup_2_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_2_cmda.FormattingEnabled = True
        Me.startup_2_cmda.Location = New System.Drawing.Point(33, 64)
        Me.startup_2_cmda.Name = "startup_2_cmda"
        Me.startup_2_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_2_cmda.TabIndex = 13
        '
        'startup_1_cmdb
        '
        Me.startup_1_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_1_cmdb.FormattingEnabled = True
        Me.startup_1_cmdb.Location = New System.Drawing.Point(175, 34)
        Me.startup_1_cmdb.Name = "startup_1_cmdb"
        Me.startup_1_cmdb.Size = New System.Drawing.Size(137, 21)
        Me.startup_1_cmdb.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "3"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "2"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "1"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Nr."
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(88, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Unit"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(216, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Command"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "4"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "5"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 188)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "6"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "7"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "8"
        '
        'startup_1_cmda
        '
        Me.startup_1_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.startup_1_cmda.FormattingEnabled = True
        Me.startup_1_cmda.Location = New System.Drawing.Point(33, 34)
        Me.startup_1_cmda.Name = "startup_1_cmda"
        Me.startup_1_cmda.Size = New System.Drawing.Size(136, 21)
        Me.startup_1_cmda.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(327, 147)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ethernet"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.gw_a, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.sub_a, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sub_b, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sub_d, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ip_d, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.label_ip, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.sub_c, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.gw_b, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.gw_c, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.gw_d, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.port, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ip_b, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ip_a, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ip_c, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.mac_lable, 2, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(269, 120)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'gw_a
        '
        Me.gw_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gw_a.Location = New System.Drawing.Point(73, 65)
        Me.gw_a.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.gw_a.Name = "gw_a"
        Me.gw_a.Size = New System.Drawing.Size(44, 20)
        Me.gw_a.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Gateway"
        '
        'sub_a
        '
        Me.sub_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sub_a.Location = New System.Drawing.Point(73, 35)
        Me.sub_a.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.sub_a.Name = "sub_a"
        Me.sub_a.Size = New System.Drawing.Size(44, 20)
        Me.sub_a.TabIndex = 8
        '
        'sub_b
        '
        Me.sub_b.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sub_b.Location = New System.Drawing.Point(123, 35)
        Me.sub_b.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.sub_b.Name = "sub_b"
        Me.sub_b.Size = New System.Drawing.Size(44, 20)
        Me.sub_b.TabIndex = 7
        '
        'sub_d
        '
        Me.sub_d.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sub_d.Location = New System.Drawing.Point(223, 35)
        Me.sub_d.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.sub_d.Name = "sub_d"
        Me.sub_d.Size = New System.Drawing.Size(44, 20)
        Me.sub_d.TabIndex = 5
        '
        'ip_d
        '
        Me.ip_d.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ip_d.Location = New System.Drawing.Point(223, 5)
        Me.ip_d.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ip_d.Name = "ip_d"
        Me.ip_d.Size = New System.Drawing.Size(44, 20)
        Me.ip_d.TabIndex = 4
        '
        'label_ip
        '
        Me.label_ip.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.label_ip.AutoSize = True
        Me.label_ip.Location = New System.Drawing.Point(47, 8)
        Me.label_ip.Name = "label_ip"
        Me.label_ip.Size = New System.Drawing.Size(20, 13)
        Me.label_ip.TabIndex = 1
        Me.label_ip.Text = "IP:"
        '
        'sub_c
        '
        Me.sub_c.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sub_c.Location = New System.Drawing.Point(173, 35)
        Me.sub_c.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.sub_c.Name = "sub_c"
        Me.sub_c.Size = New System.Drawing.Size(44, 20)
        Me.sub_c.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Subnet:"
        '
        'gw_b
        '
        Me.gw_b.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gw_b.Location = New System.Drawing.Point(123, 65)
        Me.gw_b.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.gw_b.Name = "gw_b"
        Me.gw_b.Size = New System.Drawing.Size(44, 20)
        Me.gw_b.TabIndex = 15
        '
        'gw_c
        '
        Me.gw_c.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gw_c.Location = New System.Drawing.Point(173, 65)
        Me.gw_c.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.gw_c.Name = "gw_c"
        Me.gw_c.Size = New System.Drawing.Size(44, 20)
        Me.gw_c.TabIndex = 14
        '
        'gw_d
        '
        Me.gw_d.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gw_d.Location = New System.Drawing.Point(223, 65)
        Me.gw_d.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.gw_d.Name = "gw_d"
        Me.gw_d.Size = New System.Drawing.Size(44, 20)
        Me.gw_d.TabIndex = 13
        '
        'port
        '
        Me.port.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.port.Location = New System.Drawing.Point(73, 95)
        Me.port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.port.Name = "port"
        Me.port.Size = New System.Drawing.Size(44, 20)
        Me.port.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Port"
        '
        'ip_b
        '
        Me.ip_b.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ip_b.Location = New System.Drawing.Point(123, 5)
        Me.ip_b.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ip_b.Name = "ip_b"
        Me.ip_b.Size = New System.Drawing.Size(44, 20)
        Me.ip_b.TabIndex = 18
        '
        'ip_a
        '
        Me.ip_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ip_a.Location = New System.Drawing.Point(73, 5)
        Me.ip_a.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ip_a.Name = "ip_a"
        Me.ip_a.Size = New System.Drawing.Size(44, 20)
        Me.ip_a.TabIndex = 19
        '
        'ip_c
        '
        Me.ip_c.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ip_c.Location = New System.Drawing.Point(173, 5)
        Me.ip_c.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ip_c.Name = "ip_c"
        Me.ip_c.Size = New System.Drawing.Size(44, 20)
        Me.ip_c.TabIndex = 20
        '
        'mac_lable
        '
        Me.mac_lable.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mac_lable.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.mac_lable, 3)
        Me.mac_lable.Location = New System.Drawing.Point(123, 98)
        Me.mac_lable.Name = "mac_lable"
        Me.mac_lable.Size = New System.Drawing.Size(144, 13)
        Me.mac_lable.TabIndex = 21
        Me.mac_lable.Text = "Mac:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(802, 472)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Time Trigger"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(783, 338)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Time Trigger"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 14
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label43, 13, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label42, 12, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label41, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label40, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label39, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label22, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_aktiv, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label30, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label23, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label24, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label25, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Label26, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label27, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.Label28, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Label29, 0, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Label31, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_aktiv, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_aktiv, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_aktiv, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_aktiv, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_aktiv, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_aktiv, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_aktiv, 1, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_sonntag, 11, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label38, 11, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_samstag, 10, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label37, 10, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_freitag, 9, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label36, 9, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label35, 8, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_donnerstag, 8, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label34, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_mittwoch, 7, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label33, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_dienstag, 6, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label32, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_montag, 5, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_stunden, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_minuten, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_sekunden, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_cmda, 12, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_1_cmdb, 13, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_stunden, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_minuten, 3, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_sekunden, 4, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_montag, 5, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_dienstag, 6, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_mittwoch, 7, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_donnerstag, 8, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_freitag, 9, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_samstag, 10, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_sonntag, 11, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_cmda, 12, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_2_cmdb, 13, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_stunden, 2, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_stunden, 2, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_stunden, 2, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_stunden, 2, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_stunden, 2, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_stunden, 2, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_minuten, 3, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_minuten, 3, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_minuten, 3, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_minuten, 3, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_minuten, 3, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_minuten, 3, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_sekunden, 4, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_sekunden, 4, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_sekunden, 4, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_sekunden, 4, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_sekunden, 4, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_sekunden, 4, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_montag, 5, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_montag, 5, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_montag, 5, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_montag, 5, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_montag, 5, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_montag, 5, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_dienstag, 6, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_dienstag, 6, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_dienstag, 6, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_dienstag, 6, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_dienstag, 6, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_mittwoch, 7, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_mittwoch, 7, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_mittwoch, 7, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_mittwoch, 7, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_dienstag, 6, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_mittwoch, 7, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_mittwoch, 7, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_donnerstag, 8, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_donnerstag, 8, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_donnerstag, 8, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_donnerstag, 8, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_donnerstag, 8, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_donnerstag, 8, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_freitag, 9, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_freitag, 9, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_freitag, 9, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_freitag, 9, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_freitag, 9, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_freitag, 9, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_samstag, 10, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_samstag, 10, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_samstag, 10, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_samstag, 10, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_samstag, 10, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_samstag, 10, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_cmda, 12, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_cmda, 12, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_cmda, 12, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_cmda, 12, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_cmda, 12, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_cmda, 12, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_sonntag, 11, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_sonntag, 11, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_sonntag, 11, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_sonntag, 11, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_sonntag, 11, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_sonntag, 11, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_3_cmdb, 13, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_4_cmdb, 13, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_5_cmdb, 13, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_6_cmdb, 13, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_7_cmdb, 13, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.trigger_8_cmdb, 13, 8)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(8, 19)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 10
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(769, 307)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(658, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(54, 13)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Command"
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(505, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 13)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Unit"
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(178, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 13)
        Me.Label41.TabIndex = 37
        Me.Label41.Text = "Second"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(128, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 13)
        Me.Label40.TabIndex = 36
        Me.Label40.Text = "Minute"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(78, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 13)
        Me.Label39.TabIndex = 35
        Me.Label39.Text = "Hour"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 38)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_1_aktiv
        '
        Me.trigger_1_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_1_aktiv.AutoSize = True
        Me.trigger_1_aktiv.Location = New System.Drawing.Point(45, 38)
        Me.trigger_1_aktiv.Name = "trigger_1_aktiv"
        Me.trigger_1_aktiv.Size = New System.Drawing.Size(15, 14)
        Me.trigger_1_aktiv.TabIndex = 10
        Me.trigger_1_aktiv.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(3, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 13)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Nr."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 98)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "3"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(3, 128)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "5"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(3, 188)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 13)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "6"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(3, 218)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 13)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "7"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(3, 248)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 13)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "8"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(33, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 13)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Active"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trigger_2_aktiv
        '
        Me.trigger_2_aktiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trigger_2_aktiv.AutoSize = True
    End Sub

End Class
