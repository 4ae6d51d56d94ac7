Partial Public Class Form1

    ''' <summary>
    ''' Connection string for database db on the Codice server: the site's database named by
    ''' activate.site_db_name, or codice itself. The server, user and password are the ones
    ''' Form1_Load uses for the same server.
    ''' </summary>
    Public Function GetConnectionStringForCodice(ByVal db As String) As String
        Return String.Format(MySqlConnectionStringTemplate, My.Settings.CodiceServer, "vkey", "YOUR_DB_PASSWORD", db)
    End Function

    ''' <summary>
    ''' Starts the Codice link for site database db: points dbCon at it, removes any request and
    ''' response left over from the last run (as Remote mode does in Form1_Load), then marks the
    ''' link running and starts sqlQueryTimer. Errors go to the caller, whose Catch starts the
    ''' timer with server_running False so that the next tick calls codice_reset.
    ''' </summary>
    Public Sub ClearCodiceTables(ByVal db As String, ByVal tablePrefix As String)
        dbCon = New MySql.Data.MySqlClient.MySqlConnection(GetConnectionStringForCodice(db))
        dbCon.Open()
        ' Table names cannot be passed as parameters, so the prefix from the activation row is
        ' joined into the statement.
        strQuery = "DELETE FROM " & tablePrefix & "_request;"
        sqlCmd = New MySql.Data.MySqlClient.MySqlCommand(strQuery, dbCon)
        sqlCmd.ExecuteNonQuery()
        strQuery = "DELETE FROM " & tablePrefix & "_response;"
        sqlCmd = New MySql.Data.MySqlClient.MySqlCommand(strQuery, dbCon)
        sqlCmd.ExecuteNonQuery()
        dbCon.Close()
        server_running = True
        msg_flg2 = 2
        If Me.GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "Remote" Then STAT_lab2 = "Codice Started"
        msglog("", "", "", "", "", "", "GarnoNor", "Codice Started")
        codice_stat_label.Visible = False
        sqlQueryTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' The keypad's answer to a code that a Codice request sent to a gate: a reply row in the
    ''' site's prefix_response table, as the other requests get theirs.
    ''' </summary>
    Public Sub codice_keypad_answer(ByVal unit As String, ByVal name As String, ByVal code As String, ByVal location As String, ByVal message As String)
        Try
            Using cn As New MySql.Data.MySqlClient.MySqlConnection(GetConnectionStringForCodice(codicedb))
                cn.Open()
                Dim cmd As New MySql.Data.MySqlClient.MySqlCommand("INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`, `sysman_index`) VALUES (@code, @name, @unit, @location, @message, NULL);", cn)
                cmd.Parameters.AddWithValue("@code", code)
                cmd.Parameters.AddWithValue("@name", name)
                cmd.Parameters.AddWithValue("@unit", unit)
                cmd.Parameters.AddWithValue("@location", location)
                cmd.Parameters.AddWithValue("@message", message)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            If Not disable_error_msgs Then
                msg_flg2 = 2
                msglog("", "", "", "", "", "", "Codice", "Codice Response Error")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Brings the Codice link back: sqlqueryTimer_Tick calls it while server_running is False and
    ''' on every second failure to open dbCon. If the activation lookup of Form1_Load never got an
    ''' answer (codicedb still empty) it is made again; no activation row, or isactive 0, turns
    ''' Codice off as at start. A failure leaves server_running False, so a later tick tries again.
    ''' </summary>
    Public Sub codice_reset()
        Try
            dbCon.Close()
            If codicedb = "" Then
                dbCon2 = New MySql.Data.MySqlClient.MySqlConnection(GetConnectionStringForCodice("codice"))
                strQuery = "SELECT activate.site_db_name, activate.table_prefix, activate.isactive FROM activate WHERE activation_code=@activation_code ORDER BY id ASC LIMIT 1;"
                sqlCmd2 = New MySql.Data.MySqlClient.MySqlCommand(strQuery, dbCon2)
                sqlCmd2.Parameters.AddWithValue("@activation_code", Me.GarnoNorSettingsDataSet.SysMan.Rows(0).Item("Site_Name"))
                dbCon2.Open()
                sqlDR2 = sqlCmd2.ExecuteReader()
                If sqlDR2.Read() Then
                    codicedb = sqlDR2("site_db_name")
                    codiceTable = sqlDR2("table_prefix")
                    codiceactive = sqlDR2("isactive")
                Else
                    codiceactive = "0"
                End If
                sqlDR2.Close()
                dbCon2.Close()
                If codiceactive = "0" Then
                    msg_flg2 = 0
                    msglog("", "", "", "", "", "", "GarnoNor", "Codice Inactive")
                    codice_stat_label.Visible = True
                    Exit Sub
                End If
            End If
            ClearCodiceTables(codicedb, codiceTable)
        Catch ex As Exception
            server_running = False
            codice_stat_label.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' codice2 mode: takes the oldest request (lowest MyIndex) from the prefix_request table of the
    ''' site database that dbCon points at, fills rCode, rGate, rUnit, rName, rStatus, rTZ, rAZ,
    ''' rVip, rExpo, rOldCode, rOldUnit and ruser from it and deletes that row, so a failure further
    ''' on does not read it again. Returns False when there is no request or it cannot be read.
    ''' Failures to open dbCon are counted as on the standard path.
    ''' </summary>
    Public Function ProcessCodiceDatabaseRequest(ByVal prefix As String) As Boolean
        Try
            If dbCon.State = ConnectionState.Closed Then
                dbCon.Open()
                codice_connection_ctr = 0
            End If
        Catch ex As Exception
            codice_connection_ctr += 1
            If codice_connection_ctr = 2 Then
                codice_connection_ctr = 0
                msg_flg2 = 0
                msglog("", "", "", "", "", "", "Codice", "Codice Network Retrying")
                codice_reset()
            End If
            Return False
        End Try
        Try
            strQuery = "SELECT `MyIndex`, `code`, `gate`, `unit`, `name`, `status`, `tz`, `az`, `vip`, `expo`, `oldcode`, `oldunit`, `user` FROM " & prefix & "_request ORDER BY MyIndex ASC LIMIT 1;"
            sqlCmd = New MySql.Data.MySqlClient.MySqlCommand(strQuery, dbCon)
            sqlDR = sqlCmd.ExecuteReader()
            If Not sqlDR.Read() Then
                sqlDR.Close()
                dbCon.Close()
                Return False
            End If
            Dim index As Long = sqlDR("MyIndex")
            rCode = sqlDR("code")
            rGate = sqlDR("gate")
            rUnit = sqlDR("unit")
            rName = sqlDR("name")
            rStatus = sqlDR("status")
            rTZ = sqlDR("tz")
            rAZ = sqlDR("az")
            rVip = sqlDR("vip")
            rExpo = sqlDR("expo")
            rOldCode = sqlDR("oldcode")
            rOldUnit = sqlDR("oldunit")
            ruser = sqlDR("user")
            sqlDR.Close()
            strQuery = "DELETE FROM " & prefix & "_request WHERE MyIndex = @MyIndex;"
            sqlCmd = New MySql.Data.MySqlClient.MySqlCommand(strQuery, dbCon)
            sqlCmd.Parameters.AddWithValue("@MyIndex", index)
            sqlCmd.ExecuteNonQuery()
            dbCon.Close()
            Return True
        Catch ex As Exception
            If Not disable_error_msgs Then
                msg_flg2 = 2
                msglog("", "", "", "", "", "", "Codice", "SQL Query Timer section 2")
            End If
            dbCon.Close()
            Return False
        End Try
    End Function

End Class
