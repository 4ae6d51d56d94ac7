Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports EASendMail
Imports System.IO
''' <summary>
''' Module members are shared by every form for the whole process, so there is one copy of each
''' setting and state flag, and a change made by one form is seen by all the others.
''' </summary>
Module Module1

    Public Client, Server As TCPControl


    Public server_running As Boolean = False

    'CODICE GLOBALS
    '------------------------------------------
    'used for codice diagnostics on Form2
    Public Num_Codes_downloaded As UInt16 'count of codes (names) downloaded
    Public commtimeout As Boolean
    Public port, site_port As String
    'flags used for offline/online check
    Public sysman_comm_type_delay As UInt64
    Public pollcount As Byte
    Public port_num As String
    Public Const port_test_time As Integer = 2900 'normal comm poll time (1 sec + overhead)
    ''' <summary>
    ''' The retry period of 15000 is a little over five times the normal poll time of 2900.
    ''' </summary>
    Public Const port_retry_time As Integer = 15000
    Public inprogress As Boolean 'set when writing and reading from the keypad
    Public wait_for_sysman As Boolean 'this sets to true until a comm from Form1 telnet tests for response(ip or direct serial) and sets this back to false
    Public commcount As Integer ' set to zero on each successful transfer of data to and from Keypad
    Public downloading As Boolean 'used to indicate if we are doing a download (and therefore kill codice for the duration)

    '- if we have just connected, flag that its a success, down load codes etc.
    Public online As Boolean 'if 1 then we can communicate with our Codice database
    Public ip_changed As Boolean

    'last 4 digits of IP for diagnostics
    Public xip1, xip2, xip3, xip4 As String
    'to ouput to diagnostic screen
    Public rec_pos As String
    'for Reading tables
    'table fields
    Public logged_in As Byte
    Public on_site_update As Boolean
    Public full_sign_stat As Byte '0=all off (reset to off), 1=all on (reset to off), 2=custom (don't reset)
    Public full_manual_stat As Byte '0=all off (reset to off), 1=all on (reset to off), 2=custom (don't reset)
    Public count_reset_stat As Byte '0=all off (reset to off), 1=all on (reset to off), 2=custom (don't reset)
    'temp fields for msgdata
    Public msg_DATE_S As String
    Public msg_DAY_S As String
    Public msg_TIME_S As String
    Public msg_unit As String
    Public msg_name As String
    Public msg_code As String
    Public msg_LOCATION_S As String
    Public msg_msg As String
    Public msg_flg As Byte ' sets to 1 when tables read, codes added or changed on site, resets to 0 when drives download table and codice flags download
    Public msg_flg2 As Byte 'to make sure main prog sends msg once
    Public changedsite As Byte 'to flag when codes have been edited from control program
    '-codicedata
    Public codiceTable As String = ""

    'for codice
    'MySQL database variables
    Public codicedb As String = ""
    Public codiceactive As String = ""
    Public codicesubdomain As String = ""
    Public codicelatchlink As String = ""
    Public strQuery As String = ""
    Public strQuery_p2p As String = ""
    ''' <summary>
    ''' A MySqlConnection allows only one open data reader at a time, so close any open reader
    ''' before running another command on the same connection. dbCon_p2p is a separate connection
    ''' with its own command and reader.
    ''' </summary>
    Public dbCon As New MySqlConnection
    Public dbCon_p2p As New MySqlConnection
    Public sqlCmd As MySqlCommand
    Public sqlDR As MySqlDataReader
    Public sqlDR2 As MySqlDataReader
    Public sqlCmd_p2p As MySqlCommand
    Public sqlDR_p2p As MySqlDataReader
    Public codice2 As Boolean 'used to set access-time format and flag ready for Codice use
    Public sim_kp_top As String
    Public sim_kp_bottom As String
    Public first_hour_tick As Boolean
    Public flashing_sysman As Boolean


    Public DU_SunOn As DateTime
    Public DU_SunOff As DateTime
    Public DU_Won As DateTime
    Public DU_Woff As DateTime
    Public DU_SatOn As DateTime
    Public DU_SatOff As DateTime
    Public DU_enable As Boolean
    Public DU_allowed As Boolean

    Public all_events_send As Boolean
    Public send_tenant_tracking As Boolean
    Public t_carier1 As String
    Public t_carier2 As String
    Public t_carier3 As String
    Public t_carier4 As String
    Public t_carier5 As String
    Public t_carier6 As String
    Public tenant_overstay_send As Boolean
    ''' <summary>
    ''' Byte limits the overstay threshold to 0 to 255.
    ''' </summary>
    Public tenant_overstay_hrs As Byte
    Public online_offline_send As Boolean
    Public invalid_code_atempts_lockout_send As Boolean
    Public tailgate_send As Boolean
    Public sysman_ipPORT As String
    Public sysman_IP As String
    Public sysman_DDNS As String
    Public use_ddns As Boolean
    Public DDNS_provider As String
    Public smtp_host As String
    Public smtp_port As String
    Public smtp_user As String
    Public smtp_pw As String

    Public DL_codes_after_DB_clear As Boolean
    Public sending_update_flg As Boolean
    Public Has_exit_kp As Boolean
    ''' <summary>
    ''' Not assigned in this module, so it holds the default value of Date.
    ''' </summary>
    Public nulldate As Date

    Public input1_alarm As String
    Public input1_reset As String
    Public input2_alarm As String
    Public input2_reset As String
    Public site_name As String
    Public site_email As String
    Public text1 As String
    Public text2 As String
    Public text3 As String
    Public text4 As String
    Public text5 As String
    Public text6 As String
    Public email1 As String
    Public email2 As String
    Public email3 As String
    Public email4 As String
    Public email5 As String
    Public email6 As String
    Public send_alarm1 As Boolean
    Public send_alarm2 As Boolean
    Public send_tamper As Boolean
    ''' <summary>
    ''' Each delay is a Byte, so it holds 0 to 255.
    ''' </summary>
    Public alarm1_delay, alarm2_delay As Byte
    Public a1_relay1 As Boolean
    Public a1_relay2 As Boolean
    Public a2_relay1 As Boolean
    Public a2_relay2 As Boolean
    Public tamper_relay1 As Boolean
    Public tamper_relay2 As Boolean
    Public a1_pulse As Boolean
    Public a1_hold As Boolean
    Public a2_pulse As Boolean
    Public a2_hold As Boolean
    Public tamper_pulse As Boolean
    Public tamper_hold As Boolean
    'these represent relay #  ,"WA","WB","WC","WD","DA","DB","DC","DD"
    Public a1_board As String
    Public a2_board As String
    Public tamper_board As String

    Public DL_mode As Byte

    Public mgrunit As String
    Public mgrcode As String
    Public mgrmessage As String
    Public mgrname As String

    Public holiday_ctl As Boolean
    Public holiday_master As Boolean
    Public non_holiday_master As Boolean
    Public alarm1_master As Boolean


    Public db_udating_flg As Boolean

    Public codice_connection_ctr As Byte


    Public ip_slap_ctr As Byte
    Public ip_connected As Boolean


    'Array for holding most recent valid tamper events
    Public tamper_state(32) As Boolean
    ''' <summary>
    ''' Like tamper_state, this array is declared by its upper bound: (32) gives 33 slots, index 0
    ''' to 32. alarm1_time and alarm2_time use the same bound, so one index lines up across all five
    ''' arrays.
    ''' </summary>
    Public alarm1_state(32) As Byte
    Public alarm2_state(32) As Byte

    Public alarm1_time(32) As DateTime
    Public alarm2_time(32) As DateTime

    'ping variables
    Public ping_site As String
    Public pinging_in_progress As Boolean = False
    Public offline_time As Integer = 100000
    Public hour_timer_tick_counter As Byte

    'TIBBO DEVICE VARIABLES
    Public tibbo_mac_address As String

    'ONLY 1 INSTANCE OF PRG ise allowed
    Public isrunning_ptr As FileStream


    'COMMUNICATION INFO FOR REMOTE ACCESS VIA SERVICE MODULES
    Public IP_Protocol_Mode As String
    'Variables to hold the current states of the input/output control ports
    Public alarm_status1 As Boolean
    Public Board_status1 As Boolean
    Public gate_status1 As Boolean
    Public ac_status1 As Boolean
    Public bat_status1 As Boolean
    'Used to enable/disable error messages
    Public disable_error_msgs As Boolean

    Public is_remote_SM As Boolean

    Public r_board, r_relay, A_board As String
    Public r_cmd_pending As Byte
    'relay process vars


    'variables and structures for sending/receiving data

    'modbus relay stuff
    Public comm As New System.IO.Ports.SerialPort
    Public baud As Integer
    Public txd_data As String
    Public Rxd_data As String
    Public Rxd_data_flag As Boolean
    Public txd_data_flag As Boolean
    Public command_byte As Byte
    Public command_byte_holder As Byte
    Public txed As Boolean
    ''' <summary>
    ''' Upper bound 256 gives 257 bytes, index 0 to 256.
    ''' </summary>
    Public rvc_data_aray(256) As Byte
    ''' <summary>
    ''' A System.Timers.Timer raises Elapsed on a thread-pool thread by default, so handlers that
    ''' touch forms or these shared fields run off the UI thread.
    ''' </summary>
    Public comm_poll_Timer As New System.Timers.Timer
    Public commTimer As New System.Timers.Timer


    ''' <summary>
    ''' Upper bound 34 gives 35 entries each, index 0 to 34. The status and command arrays share
    ''' this size.
    ''' </summary>
    Public relay_stat_byte_array(34) As Byte
    Public relay_command_byte_array(34) As Byte


    'sysman app checks the ip vs lockout status of kp to display online or offline
    Public poll_toggle_flg As Boolean = True 'false=online, true=offline
    Public ip_polling_mode As Boolean = False
    ''' <summary>
    ''' Int16 caps poll_speed and dl_speed at 32767, so no larger interval can be stored. At the
    ''' defaults, the poll interval of 2500 is ten times the download interval of 250.
    ''' </summary>
    Public poll_speed As Int16 = 2500
    Public dl_speed As Int16 = 250
    Public reset_codes As Boolean = False

    Public interface_dir As String = ""
    Public data_Path As String = ""
    ''' <summary>
    ''' The program's fixed Windows paths (C:\garnonor, c:\kpcgate\update.xml, ...) on this machine. On
    ''' Windows a path is returned as it is. Elsewhere the drive is the folder in the setting DriveC (by
    ''' default the folder C beside the program), \ separates the names, and, as Windows ignores the
    ''' case of names, each name takes the case of a file or folder of that name that is there.
    ''' </summary>
    Public Function MachinePath(ByVal windowsPath As String) As String
        If Path.DirectorySeparatorChar = "\"c OrElse windowsPath Like "[A-Za-z]:*" = False Then Return windowsPath
        Dim result As String = My.Settings.DriveC
        If result = "" Then result = Path.Combine(My.Application.Info.DirectoryPath, "C")
        For Each part As String In windowsPath.Substring(2).Split({"\"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim found As String = Nothing
            If Directory.Exists(result) Then found = Directory.GetFileSystemEntries(result).FirstOrDefault(Function(f) String.Equals(Path.GetFileName(f), part, StringComparison.OrdinalIgnoreCase))
            result = If(found, Path.Combine(result, part))
        Next
        If windowsPath.EndsWith("\") Then result &= Path.DirectorySeparatorChar
        Return result
    End Function

    ''' <summary>
    ''' Opens a document (a manual) with the machine's opener, as Process.Start does through the
    ''' Windows shell. Mono's Process.Start does not reach the opener here, so elsewhere xdg-open is
    ''' started with it; a file that is not there throws, as Process.Start does.
    ''' </summary>
    Public Sub OpenDocument(ByVal file As String)
        If Path.DirectorySeparatorChar = "\"c Then
            Process.Start(file)
        ElseIf IO.File.Exists(file) Then
            Process.Start("xdg-open", """" & file & """")
        Else
            Throw New FileNotFoundException(file)
        End If
    End Sub

    ''' <summary>
    ''' Where Mono finds no removable drive (on Linux it reports none: no mount type counts as
    ''' removable), the folder C:\USB, when it is there, stands in for one USB drive.
    ''' </summary>
    Public Sub UsbStandIn(ByRef count As Short, ByRef drive As String)
        If count = 0 And Path.DirectorySeparatorChar = "/"c And Directory.Exists(MachinePath("C:\USB")) Then
            count = 1
            drive = "C:\USB\"
        End If
    End Sub

    ''' <summary>
    ''' ContainerControl.Validate, which Mono does not implement (it prints "not yet implemented"):
    ''' the pending edit of the focused control, a bound box or a grid cell, goes into its row.
    ''' </summary>
    Public Sub ValidateActive(ByVal form As ContainerControl)
        Dim c As Control = form.ActiveControl
        Do While c IsNot Nothing
            If TypeOf c Is DataGridView Then CType(c, DataGridView).EndEdit()
            For Each b As Binding In c.DataBindings
                b.WriteValue()
            Next
            c = c.Parent
        Loop
    End Sub
End Module
