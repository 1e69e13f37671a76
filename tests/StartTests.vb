Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports UAC5_Control
Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub start_shows_tabs_ports_units_and_commands()
        Ui.run(Sub(form)
                   Assert.Equal("UAC5 Control v2.6 - 2015", form.Text)
                   Assert.Equal({"System", "Time Trigger", "Sequenzen", "Inputs", "Scripts"},
                                form.main_tab.TabPages.Cast(Of TabPage).Select(Function(page) page.Text))
                   Assert.Equal("Ethernet", form.comport_listbox.Items(form.comport_listbox.Items.Count - 1))

                   Dim units = Ui.all_controls(form).OfType(Of ComboBox).Where(Function(box) box.Name.EndsWith("_cmda")).ToList()
                   ' Every block on every tab has one unit box, 121 in all, each with 12 units.
                   Assert.Equal(121, units.Count)
                   Assert.All(units, Sub(box) Assert.Equal(12, box.Items.Count))

                   form.startup_1_cmda.SelectedItem = "Scripts"
                   Assert.True(form.startup_1_cmdb.Enabled)
                   Assert.Equal("Start Script 1", form.startup_1_cmdb.Items(1))
                   form.trigger_8_cmda.SelectedItem = "Outputs"
                   Assert.Equal("Set Output", form.trigger_8_cmdb.Items(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub close_disconnects_and_leaves_no_thread_that_keeps_the_program()
        Using device As New StandIn
            Ui.run(Sub(form)
                       Ui.connect(form, device.port)
                       form.Close()
                       Assert.True(form.IsDisposed)
                       Assert.True(device.received("exit"))
                       ' The "Connecting" notice started this thread; a foreground one would keep
                       ' the process alive.
                       Dim notice_thread = CType(GetType(warte_form).GetField("wait_worker_thread", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Thread)
                       Assert.True(notice_thread.IsBackground)
                   End Sub)
        End Using
    End Sub
End Class
