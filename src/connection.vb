' Keeps one shared link to a device, over TCP or a serial port, and exchanges text commands that
' end in a carriage return. Incoming text builds up in a buffer for each transport, under a lock.
' The Ethernet buffer is filled by a background receive thread and the serial one by the port's
' DataReceived event. Each read or write clears its buffer, sends, then spins with DoEvents until
' the expected "ok" reply arrives or the 100 ms timer has pushed timeout_counter past 10. Failures
' only set connection_state, and the next timer pass hands them to error_handler, which
' disconnects. That pass also runs periodic liveness checks and enables or disables the main
' form's controls.
Imports System.IO.Ports
Imports System.Drawing.Text
Imports System.Threading
Imports System.Net
Imports System.Net.Sockets

Public Class connection
    Enum connection_state_def
        disconnected
        connected
        fault
        timeout
        read_error
        write_error
        parse_error
        ''' <summary>
        ''' Shares parse_error's value (6), so the two cannot be told apart and connection_lost
        ''' takes the "Invalid Data Received!" branch of error_handler.
        ''' </summary>
        connection_lost = parse_error
    End Enum

    ''' <summary>
    ''' The shared dispatch methods below test only for ethernet and serial, so rs485 falls through
    ''' each of their If/ElseIf chains.
    ''' </summary>
    Enum connection_type_def
        ethernet = 1
        serial = 2
        rs485 = 3
    End Enum

    'timer
    Private Shared check_counter As Integer
    ''' <summary>
    ''' Counts timer passes since the last send, capped at 200; a wait gives up once it exceeds 10,
    ''' about 1.1 s at the 100 ms interval.
    ''' </summary>
    Private Shared timeout_counter As Integer
    ''' <summary>
    ''' True while a command is in flight, so timer_work keeps check_counter at 0 and starts no
    ''' liveness test in the middle of an exchange.
    ''' </summary>
    Private Shared comm_active As Boolean
    ''' <summary>
    ''' The last state error_handler has acted on, so each state change is reported only once
    ''' however many ticks see it.
    ''' </summary>
    Private Shared old_connection_state As connection_state_def = connection_state_def.disconnected
    Private Shared connection_state As connection_state_def = connection_state_def.disconnected
    Private Shared connection_type As connection_type_def = connection_type_def.serial

    Public Shared last_error As String

    Private Shared WithEvents timeout_timer As New System.Windows.Forms.Timer

    'Ethernet UAC5
    Private Shared ethernet_rx_buffer As String
    Private Shared ethernet_rx_lock As New Object
    Private Shared new_ethernet_data As Boolean
    Private Shared server As Socket

    ''' <summary>
    ''' A Thread object can be started only once, so this single instance lives for the whole
    ''' process and ethernet_connect starts it only if it is not alive.
    ''' </summary>
    Private Shared getdata As New ThreadStart(AddressOf GetEthernetData)
    Private Shared GetEthernetDataThread As New Thread(getdata)

    'RS232 UAC5
    Private Shared serial_rx_buffer As String
    Private Shared serial_rx_lock As New Object
    Private Shared new_serial_data As Boolean

    Private Shared WithEvents serial_port As New SerialPort

    ''' <summary>
    ''' Acts only on a state change. Example: a read sets timeout, so the next tick shows "Timeout
    ''' Error" and disconnects, which sets disconnected. The following tick sees the change from
    ''' timeout to disconnected, matches no case, and only records it.
    ''' </summary>
    Public Shared Sub error_handler()

        If (old_connection_state <> connection_state) Then
            Select Case connection_state
                Case connection_state_def.fault
                    warte_form.hide_wait("Connect Error")
                    last_error = "Connect Error"
                    disconnect_uac5()
                Case connection_state_def.read_error
                    warte_form.hide_wait("Read Error")
                    last_error = "Read Error"
                    disconnect_uac5()
                Case connection_state_def.write_error
                    warte_form.hide_wait("Write Error")
                    last_error = "Write Error"
                    disconnect_uac5()
                Case connection_state_def.timeout
                    warte_form.hide_wait("Timeout Error")
                    last_error = "Timeout Error"
                    disconnect_uac5()
                Case connection_state_def.parse_error
                    warte_form.hide_wait("Invalid Data Received!")
                    last_error = "Invalid Data Received!"
                    disconnect_uac5()
            End Select
            old_connection_state = connection_state
        End If

    End Sub
    Public Shared Sub set_connection_state(ByVal type As connection_state_def)
        connection_state = type
    End Sub
    Public Shared Sub set_connection_type(ByVal type As connection_type_def)
        connection_type = type
    End Sub



    ''' <summary>
    ''' Must run before any command is sent, because every wait below ends only through
    ''' timeout_counter, which only this timer advances.
    ''' </summary>
    Public Shared Sub setup_timer()

        timeout_timer.Interval = 100
        timeout_timer.Enabled = True
        timeout_timer.Start()

    End Sub
    Private Shared Sub timer_tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeout_timer.Tick
        ' Mono starts no tick while a tick runs, yet the waits below need ticks to time out: so
        ' the work runs as a posted call, outside the tick, where later ticks still reach it.
        SynchronizationContext.Current.Post(AddressOf timer_work, Nothing)
    End Sub
    ''' <summary>
    ''' error_handler runs first, so an error set during the last exchange has already disconnected
    ''' before check_connection_objects refreshes the controls.
    ''' </summary>
    Private Shared Sub timer_work()
        error_handler()

        check_connection_objects()

        If comm_active = True Then
            check_counter = 0
        End If

        ' With no traffic, check_counter passes 30 after 31 ticks, so the link is re-tested about
        ' every three seconds.
        If (check_counter > 30) Then
            check_counter = 0

            ' And evaluates both sides, so test_connection runs on each such pass even while
            ' disconnected; read_uac5 then returns its blank array without sending anything.
            If ((connection_state = connection_state_def.connected) And (test_connection() = False)) Then

                MsgBox("Connection Lost!", MsgBoxStyle.Critical, "Connection Lost!")
                disconnect_uac5()

            End If
        End If

        check_counter = check_counter + 1
        timeout_counter = timeout_counter + 1
        ' Clamping stops the counter from growing without bound while idle; any value above 10
        ' already counts as timed out.
        If (timeout_counter > 200) Then
            timeout_counter = 200
        End If

    End Sub

    ' Funktionen Ethernet UAC5
    Public Shared Sub GetEthernetData()

        ' VB array bounds are inclusive, so this buffer holds 1025 bytes.
        Dim buffer(1024) As Byte
        While (True)

            If connection_state = connection_state_def.connected Then

                Try
                    ' Receive all data
                    Dim bytesRead As Integer
                    ' With the 10 ms ReceiveTimeout, an idle socket makes Receive throw; the empty
                    ' Catch swallows it and the loop polls again.
                    bytesRead = server.Receive(buffer)

                    ' Parse bytesRead into string
                    SyncLock ethernet_rx_lock
                        ethernet_rx_buffer = ethernet_rx_buffer + System.Text.Encoding.ASCII.GetString(buffer, 0, bytesRead)
                    End SyncLock

                Catch ex As Exception
                End Try
            Else
                ' Idles while no link is up, so the thread needs no Suspend and Resume.
                Thread.Sleep(10)
            End If

        End While

    End Sub
    ''' <summary>
    ''' Builds a new socket on each call. CInt on a non-numeric port, or an address IPAddress.Parse
    ''' rejects, throws into the Catch, which sets fault and returns False.
    ''' </summary>
    Public Shared Function ethernet_connect(ByVal uac5_ip As String, ByVal uac5_port As String) As Boolean

        server = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)

        Try

            Dim local_param As IPAddress = IPAddress.Parse(uac5_ip)
            Dim local_end_point As New IPEndPoint(local_param, CInt(uac5_port))
            ' Verbindungs Paramter
            server.ReceiveTimeout = 10
            server.SendTimeout = 10
            server.ReceiveBufferSize = 16
            ' Verbindung starten
            server.Connect(local_end_point)
            ' Eigene Daten herüber schieben
            If GetEthernetDataThread.IsAlive Then
                ' Still running from an earlier link: it reads again once connected.
            Else
                ' Empfangsthread starten
                GetEthernetDataThread.Start()
                ' Background status lets the process exit while this endless loop is still
                ' running.
                GetEthernetDataThread.IsBackground = True
            End If

        Catch ex As Exception
            server.Close()
            connection_state = connection_state_def.fault
            Return False
        End Try
        Return True
    End Function
    Public Shared Function ethernet_disconnect() As Boolean

        Try
            send_uac5("exit" + vbCr)
            ' The state is already disconnected, so the answer to "exit" may go unread, and a
            ' device that is gone sends none: the timeout or write error must not outlast the link.
            connection_state = connection_state_def.disconnected
            ' Shutdown ends both directions before Close releases the socket.
            server.Shutdown(SocketShutdown.Both)
            server.Close()
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Expects a reply of space-separated fields whose seventh is "ok" followed by CR. Example: "2
    ''' 0 a b c d ok" &amp; vbCr splits into 7 fields and is returned. On failure the nine blank
    ''' fields let callers index the result without a length check.
    ''' </summary>
    Public Shared Function uac5_ethernet_read(ByVal data_to_send As String) As String()

        Dim tmp_string() As String = {"", "", "", "", "", "", "", "", ""}

        Try
            SyncLock ethernet_rx_lock
                ' Clearing before sending keeps leftover text from an earlier reply from being
                ' matched as this command's answer.
                ethernet_rx_buffer = ""
            End SyncLock
            server.Send(System.Text.Encoding.ASCII.GetBytes(data_to_send))

            timeout_counter = 0

            While True

                tmp_string = Split(ethernet_rx_buffer, " ", -1, CompareMethod.Binary)

                ' Wird ein Timeout generiert wenn langer does mehr antwortet
                If tmp_string.Length >= 7 Then
                    If tmp_string(6) = "ok" & vbCr Then
                        Return tmp_string
                    End If
                End If

                ' Pumps the message loop so posted timer work runs and advances timeout_counter;
                ' it also runs any other queued UI event handlers during the wait.
                System.Windows.Forms.Application.DoEvents()

                ' Only the timeout path sets timeout here; error_handler reacts to it on a later
                ' tick.
                If (timeout_counter > 10) Then
                    connection_state = connection_state_def.timeout
                    Return {"", "", "", "", "", "", "", "", ""}
                End If
            End While

        Catch ex As Exception
            MsgBox("DEBUG:" + vbNewLine + ex.Message)
            connection_state = connection_state_def.read_error
            Return {"", "", "", "", "", "", "", "", ""}
        End Try

        Return tmp_string

    End Function
    ''' <summary>
    ''' Succeeds only when the whole buffer equals "ok" plus CR. A reply with any other text never
    ''' matches and ends in a timeout.
    ''' </summary>
    Public Shared Function uac5_ethernet_write(ByVal data_to_send As String) As Boolean

        Try
            SyncLock ethernet_rx_lock
                ethernet_rx_buffer = ""
            End SyncLock
            server.Send(System.Text.Encoding.ASCII.GetBytes(data_to_send))

            timeout_counter = 0
            While True

                System.Windows.Forms.Application.DoEvents()

                If ethernet_rx_buffer = "ok" & vbCr Then
                    Return True
                End If

                If (timeout_counter > 10) Then
                    connection_state = connection_state_def.timeout
                    Return False
                End If
            End While

        Catch ex As Exception
            connection_state = connection_state_def.write_error
            Return False
        End Try

        Return True

    End Function
    ' Funktionen RS232 UAC5
    Public Shared Function serial_connect(ByVal com_port As String) As Boolean
        ' Opens the port at 9600 baud, 8 data bits, no parity, one stop bit and no handshake.
        ' Unlike ethernet_connect, a failure returns False without changing connection_state.
        Try
            serial_port.PortName = com_port
            serial_port.BaudRate = 9600
            serial_port.DataBits = 8
            serial_port.Handshake = Handshake.None
            serial_port.StopBits = StopBits.One
            serial_port.Parity = Parity.None

            serial_port.Open()

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
    Public Shared Function serial_disconnect() As Boolean
        Try
            serial_port.Close()
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Same protocol as uac5_ethernet_read, but it leaves the loop with Exit While and returns the
    ''' split fields after the Try. It also logs the sent and received text to the console.
    ''' </summary>
    Public Shared Function uac5_serial_read(ByVal data_to_send As String) As String()

        Dim tmp_string() As String = {"", "", "", "", "", "", "", "", ""}

        Try
            SyncLock serial_rx_lock
                serial_rx_buffer = ""
            End SyncLock
            serial_port.Write(data_to_send)
            Console.WriteLine("Serial Read tx Data={0}", data_to_send)

            timeout_counter = 0

            While True

                tmp_string = Split(serial_rx_buffer, " ", -1, CompareMethod.Binary)

                ' Wird ein Timeout generiert wenn langer does mehr antwortet
                If tmp_string.Length >= 7 Then
                    If tmp_string(6) = "ok" & vbCr Then
                        Console.WriteLine("Serial Read RX Data={0}", serial_rx_buffer)
                        Exit While
                    End If
                End If

                System.Windows.Forms.Application.DoEvents()

                If (timeout_counter > 10) Then
                    connection_state = connection_state_def.timeout
                    Return {"", "", "", "", "", "", "", "", ""}
                End If
            End While

        Catch ex As Exception
            connection_state = connection_state_def.read_error
            Return {"", "", "", "", "", "", "", "", ""}
        End Try

        Return tmp_string

    End Function
    ''' <summary>
    ''' Mirrors uac5_ethernet_write: success needs the buffer to equal exactly "ok" plus CR before
    ''' timeout_counter passes 10.
    ''' </summary>
    Public Shared Function uac5_serial_write(ByVal data_to_send As String) As Boolean

        Try
            SyncLock serial_rx_lock
                serial_rx_buffer = ""
            End SyncLock
            serial_port.Write(data_to_send)
            Console.WriteLine("Serial SEND Data={0}", data_to_send)
            timeout_counter = 0

            While True

                System.Windows.Forms.Application.DoEvents()

                If serial_rx_buffer = "ok" & vbCr Then
                    Return True
                End If

                If (timeout_counter > 10) Then
                    connection_state = connection_state_def.timeout
                    Return False
                End If
            End While

        Catch ex As Exception
            connection_state = connection_state_def.write_error
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' SerialPort raises this event on a secondary thread, and one reply can arrive across several
    ''' events, so text is appended under the same lock the senders use to clear the buffer.
    ''' </summary>
    Public Shared Sub serielle_DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs) Handles serial_port.DataReceived
        SyncLock serial_rx_lock
            serial_rx_buffer = serial_rx_buffer + serial_port.ReadExisting()
        End SyncLock
    End Sub

    ' Gemeinsame UAC5 Funktionen
    Public Shared Function write_uac5(ByVal send As String, ByVal recive As String) As Boolean

        ' Refuses to send unless connected; comm_active brackets the exchange so the timer's
        ' liveness test stays out of the way.
        If connection_state <> connection_state_def.connected Then
            comm_active = False
            Return False
        End If
        comm_active = True

        Dim ret As Boolean = True
        If connection_type = connection_type_def.ethernet Then
            ret = uac5_ethernet_write(send + vbCr)
        ElseIf connection_type = connection_type_def.serial Then
            ret = uac5_serial_write(send + vbCr)
        End If

        comm_active = False
        Return ret

    End Function
    ''' <summary>
    ''' The parameter is untyped, and &amp; converts it to text before the CR is added. When not
    ''' connected, or for a type with no branch, the nine blank fields come back unchanged.
    ''' </summary>
    Public Shared Function read_uac5(ByVal send) As String()
        Dim ret() As String = {"", "", "", "", "", "", "", "", ""}

        If connection_state <> connection_state_def.connected Then
            comm_active = False
            Return ret
        End If
        comm_active = True

        If connection_type = connection_type_def.ethernet Then
            ret = uac5_ethernet_read(send & vbCr)
        ElseIf connection_type = connection_type_def.serial Then
            ret = uac5_serial_read(send & vbCr)
        End If

        comm_active = False

        Return ret
    End Function
    ''' <summary>
    ''' Skips the connected check and comm_active. ethernet_disconnect calls it after
    ''' disconnect_uac5 has already set disconnected, when write_uac5 would refuse.
    ''' </summary>
    Public Shared Sub send_uac5(ByVal send As String)

        If connection_type = connection_type_def.ethernet Then
            uac5_ethernet_write(send + vbCr)
        ElseIf connection_type = connection_type_def.serial Then
            uac5_serial_write(send + vbCr)
        End If

    End Sub
    ''' <summary>
    ''' The state becomes disconnected before the transport closes. This stops the receive thread
    ''' from calling Receive and gives error_handler a change to record. A failed close still
    ''' returns False, with the state left as disconnected.
    ''' </summary>
    Public Shared Function disconnect_uac5() As Boolean
        If connection_type = connection_type_def.serial Then
            connection_state = connection_state_def.disconnected
            If serial_disconnect() = False Then
                Return False
            End If
        ElseIf connection_type = connection_type_def.ethernet Then
            connection_state = connection_state_def.disconnected
            If ethernet_disconnect() = False Then
                Return False
            End If
        Else
        End If

        Return True
    End Function
    ''' <summary>
    ''' Takes the port name, IP and port from the main form's controls. connected is set before
    ''' test_connection because read_uac5 refuses to send otherwise.
    ''' </summary>
    Public Shared Function connect_uac5() As Boolean

        comm_active = True
        If connection_type = connection_type_def.serial Then
            If serial_connect(main.comport_listbox.Text) = False Then
                Return False
            End If
            connection_state = connection_state_def.connected
        ElseIf connection_type = connection_type_def.ethernet Then
            If ethernet_connect(main.connect_ip.Text, main.connect_ip_port.Text) = False Then
                Return False
            End If
            connection_state = connection_state_def.connected
        Else
        End If

        If connection_state = connection_state_def.connected Then
            If test_connection() = False Then
                ' The link is still open here. The next tick's error_handler sees fault, shows
                ' "Connect Error" and disconnects.
                connection_state = connection_state_def.fault
                Return False
            End If
        End If

        ' Jetzt Objecte überprüfen
        check_connection_objects()

        comm_active = False
        Return True
    End Function
    ''' <summary>
    ''' Counts the link as alive only when the first two fields of the reply to "read version" are
    ''' "2" and "0". A blank result from a timeout or refusal fails this test.
    ''' </summary>
    Public Shared Function test_connection() As Boolean
        Dim tmp_string() As String = {"", "", "", "", "", "", "", "", ""}

        tmp_string = read_uac5("read version")

        If tmp_string(0) = "2" And tmp_string(1) = "0" Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Only connected and disconnected change the controls; error states leave them as they are
    ''' until the disconnect that follows. The whole main layout stays disabled while the wait form
    ''' is shown.
    ''' </summary>
    Public Shared Sub check_connection_objects()
        If connection_state = connection_state_def.connected Then
            If connection_type = connection_type_def.ethernet Then
                ethernet_enable_objects()
            ElseIf connection_type = connection_type_def.serial Then
                serial_enable_objects()
            End If
        ElseIf connection_state = connection_state_def.disconnected Then
            If connection_type = connection_type_def.ethernet Then
                ethernet_disable_objects()
            ElseIf connection_type = connection_type_def.serial Then
                serial_disable_objects()
            End If
        End If

        If warte_form.wait_show Then
            main.main_layout.Enabled = False
        Else
            main.main_layout.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Differs from serial_disable_objects only in enabling the IP address and port fields; both
    ''' leave the COM port list enabled.
    ''' </summary>
    Public Shared Sub ethernet_disable_objects()
        main.button_verbinden.Enabled = True
        main.button_read.Enabled = False
        main.button_write.Enabled = False
        main.button_trennen.Enabled = False
        main.console_tx_data.Enabled = False
        main.console_send_button.Enabled = False
        main.console_run_button.Enabled = False
        main.connect_ip.Enabled = True
        main.connect_ip_port.Enabled = True
        main.comport_listbox.Enabled = True
    End Sub
    Public Shared Sub ethernet_enable_objects()
        main.button_verbinden.Enabled = False
        main.button_read.Enabled = True
        main.button_write.Enabled = True
        main.button_trennen.Enabled = True
        main.console_tx_data.Enabled = True
        main.console_send_button.Enabled = True
        main.console_run_button.Enabled = True
        main.connect_ip.Enabled = False
        main.connect_ip_port.Enabled = False
        main.comport_listbox.Enabled = False
    End Sub
    Public Shared Sub serial_disable_objects()
        main.button_verbinden.Enabled = True
        main.button_read.Enabled = False
        main.button_write.Enabled = False
        main.button_trennen.Enabled = False
        main.console_tx_data.Enabled = False
        main.console_send_button.Enabled = False
        main.console_run_button.Enabled = False
        main.connect_ip.Enabled = False
        main.connect_ip_port.Enabled = False
        main.comport_listbox.Enabled = True
    End Sub
    ''' <summary>
    ''' Sets exactly the same controls as ethernet_enable_objects, so both transports show the same
    ''' layout while connected.
    ''' </summary>
    Public Shared Sub serial_enable_objects()
        main.button_verbinden.Enabled = False
        main.button_read.Enabled = True
        main.button_write.Enabled = True
        main.button_trennen.Enabled = True
        main.console_tx_data.Enabled = True
        main.console_send_button.Enabled = True
        main.console_run_button.Enabled = True
        main.connect_ip.Enabled = False
        main.connect_ip_port.Enabled = False
        main.comport_listbox.Enabled = False
    End Sub
End Class
