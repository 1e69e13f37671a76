' Defines fixed label tables plus the construction and disposal of a Windows Forms window. cmd_a
' lists twelve command categories, and each cmd_b_ array holds the actions for one category, each
' led by a "Nothing" entry at index 0; inputmask_list names eight inputs. The constructor builds
' the form's controls, and Dispose releases the component container before handing off to the base
' form.
Imports System.ComponentModel

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entries are ordered, so index 7 is "Outputs" and index 11 is "System"; this field is typed
    ''' Object() while the tables below are plain Object fields that each hold an Object array.
    ''' </summary>
    Private cmd_a() As Object = New Object() {"Nothing", "Tuner", "Player", "Scripts", "Time Trigger", "Time Sequences", "Ethernet", "Outputs", "CD Macros", "SD Macros", "USB Macros", "System"}
    Private cmd_b_nothing As Object = New Object() {"Nothing"}
    ''' <summary>
    ''' Digit keys run in keypad order, so indices 1 to 9 are keys 1 to 9 and index 10 is key 0, not
    ''' key 10.
    ''' </summary>
    Private cmd_b_tuner As Object = New Object() {"Nothing", "Press Key 1", "Press Key 2", "Press Key 3", "Press Key 4", "Press Key 5", "Press Key 6", "Press Key 7", "Press Key 8", "Press Key 9", "Press Key 0", "Press Key +10", "Press Key Direct", "Press Key Mem", "Press Key ASM", "Press Key Mono/Stereo", "Press Key Memory Down", "Press Key Memory Up", "Press Key Freq. Down", "Press Key Freq. Up", "Press Key Sleep", "Search Down", "Search Up"}
    Private cmd_b_player As Object = New Object() {"Nothing", "Press Key 1", "Press Key 2", "Press Key 3", "Press Key 4", "Press Key 5", "Press Key 6", "Press Key 7", "Press Key 8", "Press Key 9", "Press Key 0", "Play/Pause", "Stop", "Prog", "Find", "ESP", "Prev. Folder", "Next Folder", "Next Track", "Prev. Track", "Repeat", "Display", "Source", "Eject", "Mute", "Vol -", "Vol +", "Select CD", "Select Card", "Select USB", "Search +", "Search -"}
    ''' <summary>
    ''' Layout is symmetric: index n from 1 to 8 starts script n, 9 starts all, 10 to 17 stop
    ''' scripts 1 to 8, and 18 stops all; the trigger and sequence tables below follow the same
    ''' layout.
    ''' </summary>
    Private cmd_b_scripts As Object = New Object() {"Nothing", "Start Script 1", "Start Script 2", "Start Script 3", "Start Script 4", "Start Script 5", "Start Script 6", "Start Script 7", "Start Script 8", "Start All", "Stop Script 1", "Stop Script 2", "Stop Script 3", "Stop Script 4", "Stop Script 5", "Stop Script 6", "Stop Script 7", "Stop Script 8", "Stop All"}
    Private cmd_b_time_trigger As Object = New Object() {"Nothing", "Activate Trigger 1", "Activate Trigger 2", "Activate Trigger 3", "Activate Trigger 4", "Activate Trigger 5", "Activate Trigger 6", "Activate Trigger 7", "Activate Trigger 8", "Activate All", "Deactivate Trigger 1", "Deactivate Trigger 2", "Deactivate Trigger 3", "Deactivate Trigger 4", "Deactivate Trigger 5", "Deactivate Trigger 6", "Deactivate Trigger 7", "Deactivate Trigger 8", "Deactivate All"}
    Private cmd_b_time_sequences As Object = New Object() {"Nothing", "Activate Sequence 1", "Activate Sequence 2", "Activate Sequence 3", "Activate Sequence 4", "Activate Sequence 5", "Activate Sequence 6", "Activate Sequence 7", "Activate Sequence 8", "Activate All", "Deactivate Sequence 1", "Deactivate Sequence 2", "Deactivate Sequence 3", "Deactivate Sequence 4", "Deactivate Sequence 5", "Deactivate Sequence 6", "Deactivate Sequence 7", "Deactivate Sequence 8", "Deactivate All"}
    ''' <summary>
    ''' Indices 1 to 9 select MP3-CD tracks and 10 to 18 select audio CD tracks, so CD track 3 sits
    ''' at index 12.
    ''' </summary>
    Private cmd_b_cd_macros As Object = New Object() {"Nothing", "Run Track 1 from MP3-CD", "Run Track 2 from MP3-CD", "Run Track 3 from MP3-CD", "Run Track 4 from MP3-CD", "Run Track 5 from MP3-CD", "Run Track 6 from MP3-CD", "Run Track 7 from MP3-CD", "Run Track 8 from MP3-CD", "Run Track 9 from MP3-CD", "Run Track 1 from CD", "Run Track 2 from CD", "Run Track 3 from CD", "Run Track 4 from CD", "Run Track 5 from CD", "Run Track 6 from CD", "Run Track 7 from CD", "Run Track 8 from CD", "Run Track 9 from CD"}
    Private cmd_b_card_macros As Object = New Object() {"Nothing", "Run Track 1 from CARD", "Run Track 2 from CARD", "Run Track 3 from CARD", "Run Track 4 from CARD", "Run Track 5 from CARD", "Run Track 6 from CARD", "Run Track 7 from CARD", "Run Track 8 from CARD", "Run Track 9 from CARD"}
    Private cmd_b_usb_macros As Object = New Object() {"Nothing", "Run Track 1 from USB", "Run Track 2 from USB", "Run Track 3 from USB", "Run Track 4 from USB", "Run Track 5 from USB", "Run Track 6 from USB", "Run Track 7 from USB", "Run Track 8 from USB", "Run Track 9 from USB"}
    Private cmd_b_output As Object = New Object() {"Nothing", "Set Output", "Reset Output", "Toggle Output", "As Stop LED", "As Play LED", "Set if Stop", "Set if Play"}
    ''' <summary>
    ''' Unlike the command tables, this list has no "Nothing" entry, so index 0 is Input 1.
    ''' </summary>
    Private inputmask_list As Object = New Object() {"Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7", "Input 8"}

    ''' <summary>
    ''' InitializeComponent creates the form's controls, so it has to run before any of them is
    ''' touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so the managed component
            ' container is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally makes the base form release its own resources even if disposing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
