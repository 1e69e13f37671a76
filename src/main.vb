' Declares the controls of a Windows Forms window for steps 2 through 10 of script_8:
' NumericUpDown time fields, two ComboBoxes per step (cmda and cmdb) and one Label. Every field is
' Friend WithEvents, so other code in the same assembly can reach the controls, and event handlers
' can attach to them through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Only steps 6 through 10 have both a minute and a sekunde field. Steps 2 through 5 have only
    ''' a sekunde field, so code that reads a step's time must not assume both controls exist for
    ''' every step.
    ''' </summary>
    Friend WithEvents script_8_step_7_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_9_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_2_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_8_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_3_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_4_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_6_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_5_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_8_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_7_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_6_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_10_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_10_sekunde As System.Windows.Forms.NumericUpDown
    Friend WithEvents script_8_step_9_sekunde As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' There is one cmda ComboBox for each step from 2 to 10, nine in all. The step number in the
    ''' name is the only link to that step's time and cmdb controls.
    ''' </summary>
    Friend WithEvents script_8_step_2_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_3_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_4_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_5_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_6_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_7_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_8_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_9_cmda As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_10_cmda As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each cmdb matches the cmda of the same step, so every step from 2 to 10 has two ComboBox
    ''' selections.
    ''' </summary>
    Friend WithEvents script_8_step_2_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_3_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_4_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_5_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_6_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_7_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_8_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_9_cmdb As System.Windows.Forms.ComboBox
    Friend WithEvents script_8_step_10_cmdb As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Nothing in the name Label261 ties it to one of the step groups.
    ''' </summary>
    Friend WithEvents Label261 As System.Windows.Forms.Label
End Class
