''' <summary>
''' Saves and restores the main window's position, size and state in the registry through private
''' helpers that pick a hive from a text name. RegSchreiben writes through Registry_Speichern, and
''' RegLesen reads back through Registry_Lesen into the intHauptform fields, with defaults when
''' nothing was saved. The name CURRENT_USER or LOCAL_MACHINE selects the root key, and any other
''' text falls back to the current user. The write and delete helpers catch their own errors, so
''' callers see no exceptions from them.
''' </summary>
Module mdlRegistry

    Public Sub RegSchreiben()
        Dim strRegistryPfad As String
        Dim StrWindowState As String
        ' CStr of a FormWindowState gives its number, for example 0 for Normal or 2 for Maximized,
        ' which RegLesen later reads back with CShort.
        StrWindowState = CStr(Zentral.WindowState)

        strRegistryPfad = "VALLELIN\TropiNa\Pfade"
        strRegistryPfad = "VALLELIN\TropiNa\Version"
        strRegistryPfad = "VALLELIN\TropiNa\Position"
        ' Bounds are saved only in the normal state, so while the window is maximized or minimized
        ' the last normal size and position stay stored.
        If Zentral.WindowState = FormWindowState.Normal Then
            Registry_Speichern("CURRENT_USER", strRegistryPfad, "Left", CStr(Zentral.Left))
            Registry_Speichern("CURRENT_USER", strRegistryPfad, "Top", CStr(Zentral.Top))
            Registry_Speichern("CURRENT_USER", strRegistryPfad, "Width", CStr(Zentral.Width))
            Registry_Speichern("CURRENT_USER", strRegistryPfad, "Height", CStr(Zentral.Height))
        End If
        ' The state is saved in every case, under the path last assigned above.
        Registry_Speichern("CURRENT_USER", strRegistryPfad, "Status", StrWindowState)

        strRegistryPfad = "VALLELIN\TropiNa\Optionen"

    End Sub

    Public Sub RegLesen()
        Dim strRegistryPfad As String = "VALLELIN\TropiNa\Position"

        ' When the key or value is missing the defaults apply: position 0,0, width 700, height
        ' 500, state 0. CShort throws on text that is not a number, and nothing here catches that.
        intHauptformLeft = CShort(Registry_Lesen("CURRENT_USER", strRegistryPfad, "Left", "0"))
        intHauptformTop = CShort(Registry_Lesen("CURRENT_USER", strRegistryPfad, "Top", "0"))
        intHauptformHeight = CShort(Registry_Lesen("CURRENT_USER", strRegistryPfad, "Height", "500"))
        intHauptformWidth = CShort(Registry_Lesen("CURRENT_USER", strRegistryPfad, "Width", "700"))
        intHauptformStatus = CShort(Registry_Lesen("CURRENT_USER", strRegistryPfad, "Status", "0"))

        strRegistryPfad = "VALLELIN\TropiNa\Optionen"
    End Sub

    'Diese Funktion benutze ich um Registryeinträge zu erzeugen, bzw. die Sub-Sachen mit Daten zu füllen.
    Private Sub Registry_Speichern(ByRef hKey As String, ByRef sPath As String, _
                    ByRef sValue As String, ByRef iData As String)

        Try
            Dim regkey As Microsoft.Win32.RegistryKey
            Dim regKTest As Microsoft.Win32.RegistryKey
            Select Case hKey
                Case "CURRENT_USER"
                    ' The hive root is opened writable because CreateSubKey below needs write
                    ' access on its parent.
                    regKTest = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)
                Case "LOCAL_MACHINE"
                    regKTest = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("", True)
                Case Else
                    'keine Angabe
                    regKTest = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)
            End Select
            'Einen SubKey öffnen oder erzeugen.
            regkey = regKTest.CreateSubKey(sPath)
            'Hier wird es Praktisch in die Registry gesichert.
            'Die Eintragung geschieht im HKEY_Current_User Hive.
            regkey.SetValue(sValue, iData)
            regkey.Close()
            regKTest.Close()
        Catch ex As Exception
            ' Failures are reported to the user and not rethrown.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Registry_Speichern_DWORD(ByRef hKey As String, ByRef sPath As String, _
                     ByRef sValue As String, ByRef iData As Int32)

        ' Works like Registry_Speichern but takes an Int32 and drops errors without any message.
        Try
            Dim regkey As Microsoft.Win32.RegistryKey
            Dim regKTest As Microsoft.Win32.RegistryKey
            Select Case hKey
                Case "CURRENT_USER"
                    regKTest = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)
                Case "LOCAL_MACHINE"
                    regKTest = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("", True)
                Case Else
                    'keine Angabe
                    regKTest = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)
            End Select
            'Einen SubKey öffnen oder erzeugen.
            regkey = regKTest.CreateSubKey(sPath)
            'Hier wird es Praktisch in die Registry gesichert.
            'Die Eintragung geschieht im HKEY_Current_User Hive.
            regkey.SetValue(sValue, iData, Microsoft.Win32.RegistryValueKind.Unknown)
            regkey.Close()
            regKTest.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Function Registry_Lesen(ByRef hKey As String, ByRef sPath As String, _
                        ByRef sValue As String, ByRef Alternative As String) As String
        ' Liest einen gewissen Wert aus der REgistry- 
        ' im ersten Fall aus dem "HKEY_CURRENT_USER-Zweig"
        ' im zweiten Fall aus dem "HKEY_LOCAL_MACHINE-Zweig"
        Dim regkey As Microsoft.Win32.RegistryKey

        Select Case hKey
            Case "CURRENT_USER"
                ' Keys are opened read-only, and a missing path gives Nothing.
                regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(sPath, False)
            Case "LOCAL_MACHINE"
                regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(sPath, False)
            Case Else
                regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(sPath, False)
        End Select

        'Ist der Key vorhanden, so wird der entsprechende Wert zurückgegeben, 
        'ansonsten wird ein alternativer Wert gesetzt
        If Not regkey Is Nothing Then
            ' GetValue returns Alternative when the key exists but the value does not, so the
            ' caller gets the default in both missing cases.
            Registry_Lesen = CStr(regkey.GetValue(sValue, Alternative))
            regkey.Close()
        Else
            Return (Alternative)
        End If
    End Function

    'Diese Funktion benutze ich um Registry-Einträge kompl. zu löschen, 
    'bzw. einen bestimmten Wert zu löschen.

    Public Sub Registry_TreeLoeschen(ByRef hKey As String, ByRef sPath As String)
        Try
            Select Case hKey
                Case "CURRENT_USER"
                    ' DeleteSubKeyTree removes the key and every key below it; a missing path
                    ' throws, and the empty handler swallows that.
                    Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(sPath)
                Case "LOCAL_MACHINE"
                    Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(sPath)
                Case Else
                    'keine Angabe
                    Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(sPath)
            End Select
        Catch ex As Exception
        End Try
    End Sub


    Public Sub Registry_EintragLoeschen(ByRef hKey As String, ByRef sPath As String, ByRef sValue As String)
        Dim regkey As Microsoft.Win32.RegistryKey
        Try
            Select Case hKey
                Case "CURRENT_USER"
                    regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(sPath, True)
                Case "LOCAL_MACHINE"
                    regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(sPath, True)
                Case Else
                    regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(sPath, True)
            End Select
            'Wert löschen, falls Zweig vorhanden
            If Not regkey Is Nothing Then
                ' DeleteValue throws if the value is missing, so the empty handler turns that into
                ' a silent no-op.
                regkey.DeleteValue(sValue)
                regkey.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Module
