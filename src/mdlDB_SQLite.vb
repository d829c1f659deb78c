''' <summary>
''' Wraps a single shared SQLite connection and runs SQL text through it. sub_open_sqlitedb must
''' succeed before func_sqlite_run_cmd, func_sql_one_res or func_sql_1d_ary run, since all three
''' build their commands from the shared SQLconnect field, and sub_close_sqlitedb ends it.
''' sub_create_sqlitedb uses its own connection only to make the file exist. EinzelAnzeige reads one
''' cell from a filled DataTable without touching the database.
''' </summary>
Module mdlDB_SQLite

    Public SQLconnect As System.Data.SQLite.SQLiteConnection
    '
    'Datenbank erstellen
    '
    Public Sub sub_create_sqlitedb(ByVal sub_dbname As String)
        Dim SQLconnect As System.Data.SQLite.SQLiteConnection
        Try
            'Datenbank anlegen
            SQLconnect = New System.Data.SQLite.SQLiteConnection
            ' Opening a connection to a path with no file makes SQLite create an empty database
            ' file there, which is all this method needs.
            SQLconnect.ConnectionString = "Data Source=" & sub_dbname & ";"
            SQLconnect.Open()
            SQLconnect.Close()
        Catch
            MessageBox.Show("Fehler beim Erstellen der Sqlite Datenbank!")
        End Try
    End Sub
    '
    'Datenbank öffnen 
    '
    Public Function sub_open_sqlitedb(ByVal sub_dbname As String) As Boolean
        Try
            ' The new connection goes into the shared field that every query helper below reads.
            SQLconnect = New System.Data.SQLite.SQLiteConnection
            SQLconnect.ConnectionString = "Data Source=" & sub_dbname & ";"
            SQLconnect.Open()
            sub_open_sqlitedb = True
        Catch
            MessageBox.Show("Fehler beim Öffnen der Datenbank!")
            sub_open_sqlitedb = False
        End Try
    End Function

    '
    'Datenbankverbindung schliessen
    '
    Public Sub sub_close_sqlitedb()
        Try
            ' Failures are ignored, including the case where no connection was ever opened.
            SQLconnect.Close()
        Catch
        End Try
    End Sub

    '
    'SQLite Cmd ausführen
    '
    Public Sub func_sqlite_run_cmd(ByVal sub_sql_string As String)
        Dim SQLCommand As System.Data.SQLite.SQLiteCommand = SQLconnect.CreateCommand

        SQLCommand.CommandText = sub_sql_string

        ' The SQL text runs as given, without parameters, and errors reach the caller.
        SQLCommand.ExecuteNonQuery()
        SQLCommand.Dispose()
    End Sub

    '
    'SQLite Cmd ausführen
    '
    Public Function func_sql_one_res(ByVal sub_sql As String) As String
        Dim SQLCommand As System.Data.SQLite.SQLiteCommand = SQLconnect.CreateCommand
        SQLCommand.CommandText = sub_sql
        Dim dr As System.Data.SQLite.SQLiteDataReader = SQLCommand.ExecuteReader

        ' Only the first column of the first row is returned, and with no rows the function
        ' returns Nothing.
        If dr.Read Then
            func_sql_one_res = dr.Item(0)
        End If
        dr.Close()
        SQLCommand.Dispose()
    End Function
    '
    'SQLite Cmd ausführen
    '
    Public Function func_sql_1d_ary(ByVal sub_sql As String) As String()
        Dim feld() As String = Nothing
        Dim Dimension As Long = 0
        Dim SQLCommand As System.Data.SQLite.SQLiteCommand
        Dim dr As System.Data.SQLite.SQLiteDataReader

        SQLCommand = SQLconnect.CreateCommand
        SQLCommand.CommandText = sub_sql
        dr = SQLCommand.ExecuteReader
        While dr.Read
            ' The array grows by one slot per row, so with no rows the function returns Nothing
            ' instead of an empty array.
            ReDim Preserve feld(Dimension)
            feld(Dimension) = dr.Item(0)
            Dimension = Dimension + 1
        End While
        dr.Close()
        SQLCommand.Dispose()
        Return feld
    End Function

    Public Function EinzelAnzeige(ByVal lngNummer As Long, ByVal strItem As String, dtaDatenLesen As DataTable) As String
        Dim strAnzuzeigendeDaten As String = ""

        ' lngNummer counts rows from 1, so 1 reads row 0, and a bad row number or column name is
        ' caught and yields an empty string.
        lngNummer -= 1
        Try
            strAnzuzeigendeDaten = dtaDatenLesen.Rows(lngNummer).Item(strItem).ToString
            ' A cell holding the text NULL is shown as empty.
            If strAnzuzeigendeDaten = "NULL" Then
                strAnzuzeigendeDaten = ""
            End If
        Catch exParsing As Exception

        End Try
        Return strAnzuzeigendeDaten
    End Function

End Module
