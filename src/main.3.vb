Partial Public Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.script_7_step_10_minute = New System.Windows.Forms.NumericUpDown
        Me.script_7_step_10_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_7_step_9_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_7_step_2_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_3_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_4_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_5_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_6_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_7_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_8_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_9_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_10_cmda = New System.Windows.Forms.ComboBox
        Me.script_7_step_2_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_3_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_4_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_5_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_6_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_7_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_8_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_9_cmdb = New System.Windows.Forms.ComboBox
        Me.script_7_step_10_cmdb = New System.Windows.Forms.ComboBox
        Me.Label245 = New System.Windows.Forms.Label
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.script_8_step_1_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_1_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_1_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_1_cmdb = New System.Windows.Forms.ComboBox
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.script_8_step_2_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_3_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_4_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_5_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_7_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_9_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_2_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_8_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_3_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_4_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_6_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_5_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_8_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_7_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_6_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_10_minute = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_10_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_9_sekunde = New System.Windows.Forms.NumericUpDown
        Me.script_8_step_2_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_3_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_4_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_5_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_6_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_7_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_8_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_9_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_10_cmda = New System.Windows.Forms.ComboBox
        Me.script_8_step_2_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_3_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_4_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_5_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_6_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_7_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_8_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_9_cmdb = New System.Windows.Forms.ComboBox
        Me.script_8_step_10_cmdb = New System.Windows.Forms.ComboBox
        Me.Label261 = New System.Windows.Forms.Label
        Me.serielle = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox82 = New System.Windows.Forms.CheckBox
        Me.CheckBox102 = New System.Windows.Forms.CheckBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.main_layout.SuspendLayout()
        CType(Me.connect_ip_port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.main_tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.rtc_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtc_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtc_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtc_tag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtc_monat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtc_jahr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.gw_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sub_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sub_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sub_d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ip_d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sub_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gw_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gw_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gw_d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ip_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ip_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ip_c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.trigger_1_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_1_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_1_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_2_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_2_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_2_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_3_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_4_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_5_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_6_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_7_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_8_stunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_3_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_4_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_5_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_6_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_7_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_8_minuten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_3_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_4_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_5_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_6_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_7_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trigger_8_sekunden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.sequence_1_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_1_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_1_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_1_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_1_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_1_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_1_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_2_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_3_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_4_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_5_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_6_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_7_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_8_start_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_2_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_3_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_4_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_5_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_6_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_7_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_8_start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_2_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_3_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_4_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_5_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_6_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_7_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_8_end_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_2_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_3_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_4_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_5_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_6_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_7_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_8_end_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_2_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_3_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_4_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_5_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_6_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_7_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_8_intervall_stunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_2_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_3_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_4_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_5_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_6_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_7_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_8_intervall_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_2_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_3_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_4_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_5_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_6_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_7_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sequence_8_intervall_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.script_1_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_1_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.script_2_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_2_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.script_3_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_3_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.script_4_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_4_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        CType(Me.script_5_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_5_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.script_6_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_6_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        CType(Me.script_7_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_7_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        CType(Me.script_8_step_1_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_1_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_2_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_3_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_4_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_5_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_7_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_9_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_2_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_8_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_3_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_4_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_6_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_5_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_8_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_7_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_6_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_10_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_10_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.script_8_step_9_sekunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'main_layout
        '
        Me.main_layout.ColumnCount = 10
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.main_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.main_layout.Controls.Add(Me.button_write, 9, 1)
        Me.main_layout.Controls.Add(Me.button_trennen, 9, 0)
        Me.main_layout.Controls.Add(Me.button_verbinden, 8, 0)
        Me.main_layout.Controls.Add(Me.button_read, 8, 1)
        Me.main_layout.Controls.Add(Me.textbox_status, 0, 0)
        Me.main_layout.Controls.Add(Me.connect_ip_port, 7, 1)
        Me.main_layout.Controls.Add(Me.comport_listbox, 7, 0)
        Me.main_layout.Controls.Add(Me.button_reload, 6, 0)
        Me.main_layout.Controls.Add(Me.connect_ip, 5, 1)
        Me.main_layout.Controls.Add(Me.Label263, 4, 1)
        Me.main_layout.Controls.Add(Me.main_tab, 0, 2)
        Me.main_layout.Location = New System.Drawing.Point(12, 12)
        Me.main_layout.Name = "main_layout"
        Me.main_layout.RowCount = 3
        Me.main_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.main_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.main_layout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.main_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.main_layout.Size = New System.Drawing.Size(816, 564)
        Me.main_layout.TabIndex = 0
        '
        'button_write
        '
        Me.button_write.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button_write.Enabled = False
        Me.button_write.Location = New System.Drawing.Point(728, 33)
        Me.button_write.Name = "button_write"
        Me.button_write.Size = New System.Drawing.Size(75, 23)
        Me.button_write.TabIndex = 9
        Me.button_write.Text = "Write"
        Me.button_write.UseVisualStyleBackColor = True
        '
        'button_trennen
        '
        Me.button_trennen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button_trennen.Enabled = False
        Me.button_trennen.Location = New System.Drawing.Point(728, 3)
        Me.button_trennen.Name = "button_trennen"
        Me.button_trennen.Size = New System.Drawing.Size(75, 23)
        Me.button_trennen.TabIndex = 2
        Me.button_trennen.Text = "Disconnect"
        Me.button_trennen.UseVisualStyleBackColor = True
        '
        'button_verbinden
        '
        Me.button_verbinden.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button_verbinden.Location = New System.Drawing.Point(628, 3)
        Me.button_verbinden.Name = "button_verbinden"
        Me.button_verbinden.Size = New System.Drawing.Size(75, 23)
        Me.button_verbinden.TabIndex = 1
        Me.button_verbinden.Text = "Connect"
        Me.button_verbinden.UseVisualStyleBackColor = True
        '
        'button_read
        '
        Me.button_read.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button_read.Enabled = False
        Me.button_read.Location = New System.Drawing.Point(628, 33)
        Me.button_read.Name = "button_read"
        Me.button_read.Size = New System.Drawing.Size(75, 23)
        Me.button_read.TabIndex = 8
        Me.button_read.Text = "Read"
        Me.button_read.UseVisualStyleBackColor = True
        '
        'textbox_status
        '
        Me.textbox_status.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.main_layout.SetColumnSpan(Me.textbox_status, 6)
        Me.textbox_status.Location = New System.Drawing.Point(3, 5)
        Me.textbox_status.Name = "textbox_status"
        Me.textbox_status.ReadOnly = True
        Me.textbox_status.Size = New System.Drawing.Size(410, 20)
        Me.textbox_status.TabIndex = 7
        Me.textbox_status.Text = "Nicht verbunden."
        '
        'connect_ip_port
        '
        Me.connect_ip_port.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.connect_ip_port.Enabled = False
        Me.connect_ip_port.Location = New System.Drawing.Point(519, 35)
        Me.connect_ip_port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.connect_ip_port.Name = "connect_ip_port"
        Me.connect_ip_port.Size = New System.Drawing.Size(94, 20)
        Me.connect_ip_port.TabIndex = 7
        Me.connect_ip_port.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'comport_listbox
        '
        Me.comport_listbox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.comport_listbox.FormattingEnabled = True
        Me.comport_listbox.Location = New System.Drawing.Point(519, 4)
        Me.comport_listbox.Name = "comport_listbox"
        Me.comport_listbox.Size = New System.Drawing.Size(94, 21)
        Me.comport_listbox.TabIndex = 0
        '
        'button_reload
        '
        Me.button_reload.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button_reload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_reload.Location = New System.Drawing.Point(423, 3)
        Me.button_reload.Name = "button_reload"
        Me.button_reload.Size = New System.Drawing.Size(85, 23)
        Me.button_reload.TabIndex = 11
        Me.button_reload.Text = "Reload Ports"
        Me.button_reload.UseVisualStyleBackColor = True
        '
        'connect_ip
        '
        Me.connect_ip.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.main_layout.SetColumnSpan(Me.connect_ip, 2)
        Me.connect_ip.Location = New System.Drawing.Point(319, 35)
        Me.connect_ip.Name = "connect_ip"
        Me.connect_ip.Size = New System.Drawing.Size(194, 20)
        Me.connect_ip.TabIndex = 13
        Me.connect_ip.Text = "192.168.0.210"
        '
        'Label263
        '
        Me.Label263.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(293, 38)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(20, 13)
        Me.Label263.TabIndex = 14
        Me.Label263.Text = "IP:"
        '
        'main_tab
        '
        Me.main_tab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.main_layout.SetColumnSpan(Me.main_tab, 11)
        Me.main_tab.Controls.Add(Me.TabPage1)
        Me.main_tab.Controls.Add(Me.TabPage2)
        Me.main_tab.Controls.Add(Me.TabPage3)
        Me.main_tab.Controls.Add(Me.TabPage4)
        Me.main_tab.Controls.Add(Me.TabPage5)
        Me.main_tab.Location = New System.Drawing.Point(3, 63)
        Me.main_tab.Multiline = True
        Me.main_tab.Name = "main_tab"
        Me.main_tab.SelectedIndex = 0
        Me.main_tab.Size = New System.Drawing.Size(810, 498)
        Me.main_tab.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(802, 472)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "System"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox4.Location = New System.Drawing.Point(353, 159)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(435, 306)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Console"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.console_cmda, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.console_rx_data, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.console_tx_data, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.console_send_button, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.console_clear_button, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.console_run_button, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.console_cmdb, 1, 3)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(423, 282)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'console_cmda
        '
        Me.console_cmda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.console_cmda.FormattingEnabled = True
        Me.console_cmda.Location = New System.Drawing.Point(3, 254)
        Me.console_cmda.Name = "console_cmda"
        Me.console_cmda.Size = New System.Drawing.Size(170, 21)
        Me.console_cmda.TabIndex = 28
        '
        'console_rx_data
        '
        Me.console_rx_data.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.console_rx_data.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel5.SetColumnSpan(Me.console_rx_data, 2)
        Me.console_rx_data.Location = New System.Drawing.Point(3, 3)
        Me.console_rx_data.Multiline = True
        Me.console_rx_data.Name = "console_rx_data"
        Me.console_rx_data.ReadOnly = True
        Me.TableLayoutPanel5.SetRowSpan(Me.console_rx_data, 2)
        Me.console_rx_data.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.console_rx_data.Size = New System.Drawing.Size(346, 206)
        Me.console_rx_data.TabIndex = 0
        '
        'console_tx_data
        '
        Me.console_tx_data.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.SetColumnSpan(Me.console_tx_data, 2)
        Me.console_tx_data.Enabled = False
        Me.console_tx_data.Location = New System.Drawing.Point(3, 219)
        Me.console_tx_data.Name = "console_tx_data"
        Me.console_tx_data.Size = New System.Drawing.Size(346, 20)
        Me.console_tx_data.TabIndex = 1
        '
        'console_send_button
        '
        Me.console_send_button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.console_send_button.Enabled = False
        Me.console_send_button.Location = New System.Drawing.Point(355, 218)
        Me.console_send_button.Name = "console_send_button"
        Me.console_send_button.Size = New System.Drawing.Size(64, 23)
        Me.console_send_button.TabIndex = 3
        Me.console_send_button.Text = "Send"
        Me.console_send_button.UseVisualStyleBackColor = True
        '
        'console_clear_button
        '
        Me.console_clear_button.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.console_clear_button.Location = New System.Drawing.Point(355, 3)
        Me.console_clear_button.Name = "console_clear_button"
        Me.console_clear_button.Size = New System.Drawing.Size(65, 23)
        Me.console_clear_button.TabIndex = 4
        Me.console_clear_button.Text = "Clear"
        Me.console_clear_button.UseVisualStyleBackColor = True
        '
        'console_run_button
        '
        Me.console_run_button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.console_run_button.Enabled = False
        Me.console_run_button.Location = New System.Drawing.Point(355, 253)
        Me.console_run_button.Name = "console_run_button"
        Me.console_run_button.Size = New System.Drawing.Size(64, 23)
        Me.console_run_button.TabIndex = 29
        Me.console_run_button.Text = "Run"
        Me.console_run_button.UseVisualStyleBackColor = True
        '
        'console_cmdb
        '
        Me.console_cmdb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.console_cmdb.FormattingEnabled = True
        Me.console_cmdb.Location = New System.Drawing.Point(179, 254)
        Me.console_cmdb.Name = "console_cmdb"
        Me.console_cmdb.Size = New System.Drawing.Size(170, 21)
        Me.console_cmdb.TabIndex = 27
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox3.Location = New System.Drawing.Point(353, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(436, 146)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Realtime Clock"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 7
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_stunden, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_pc_sync, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_minuten, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_sekunden, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lable_uhrzeit, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label16, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label15, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label20, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lable_day, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_tag, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_monat, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_jahr, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.rtc_wochentag, 5, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label19, 5, 3)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(424, 122)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'rtc_stunden
        '
        Me.rtc_stunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtc_stunden.Location = New System.Drawing.Point(63, 25)
        Me.rtc_stunden.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.rtc_stunden.Name = "rtc_stunden"
        Me.rtc_stunden.Size = New System.Drawing.Size(44, 20)
        Me.rtc_stunden.TabIndex = 0
        '
        'rtc_pc_sync
        '
        Me.rtc_pc_sync.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rtc_pc_sync.AutoSize = True
        Me.rtc_pc_sync.Checked = True
        Me.rtc_pc_sync.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel4.SetColumnSpan(Me.rtc_pc_sync, 2)
        Me.rtc_pc_sync.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtc_pc_sync.Location = New System.Drawing.Point(228, 26)
        Me.rtc_pc_sync.Name = "rtc_pc_sync"
        Me.rtc_pc_sync.Size = New System.Drawing.Size(141, 17)
        Me.rtc_pc_sync.TabIndex = 16
        Me.rtc_pc_sync.Text = "Write PC Time and Date"
        Me.rtc_pc_sync.UseVisualStyleBackColor = True
        '
        'rtc_minuten
        '
        Me.rtc_minuten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtc_minuten.Location = New System.Drawing.Point(113, 25)
        Me.rtc_minuten.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.rtc_minuten.Name = "rtc_minuten"
        Me.rtc_minuten.Size = New System.Drawing.Size(44, 20)
        Me.rtc_minuten.TabIndex = 2
        '
        'rtc_sekunden
        '
        Me.rtc_sekunden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtc_sekunden.Location = New System.Drawing.Point(163, 25)
        Me.rtc_sekunden.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.rtc_sekunden.Name = "rtc_sekunden"
        Me.rtc_sekunden.Size = New System.Drawing.Size(44, 20)
        Me.rtc_sekunden.TabIndex = 3
        '
        'lable_uhrzeit
        '
        Me.lable_uhrzeit.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lable_uhrzeit.AutoSize = True
        Me.lable_uhrzeit.Location = New System.Drawing.Point(24, 28)
        Me.lable_uhrzeit.Name = "lable_uhrzeit"
        Me.lable_uhrzeit.Size = New System.Drawing.Size(33, 13)
        Me.lable_uhrzeit.TabIndex = 0
        Me.lable_uhrzeit.Text = "Time:"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(163, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Second"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(115, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Minute"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(70, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Hour"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(116, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Month"
        '
        'lable_day
        '
        Me.lable_day.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lable_day.AutoSize = True
        Me.lable_day.Location = New System.Drawing.Point(72, 63)
        Me.lable_day.Name = "lable_day"
        Me.lable_day.Size = New System.Drawing.Size(26, 13)
        Me.lable_day.TabIndex = 10
        Me.lable_day.Text = "Day"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label21, 2)
        Me.Label21.Location = New System.Drawing.Point(178, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Year"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(24, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Date:"
        '
        'rtc_tag
        '
        Me.rtc_tag.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtc_tag.Location = New System.Drawing.Point(63, 85)
        Me.rtc_tag.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.rtc_tag.Name = "rtc_tag"
        Me.rtc_tag.Size = New System.Drawing.Size(44, 20)
        Me.rtc_tag.TabIndex = 11
        '
        'rtc_monat
        '
        Me.rtc_monat.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtc_monat.Location = New System.Drawing.Point(113, 85)
        Me.rtc_monat.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.rtc_monat.Name = "rtc_monat"
        Me.rtc_monat.Size = New System.Drawing.Size(44, 20)
        Me.rtc_monat.TabIndex = 12
        '
        'rtc_jahr
        '
        Me.rtc_jahr.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub

End Class
