' Reads and writes named rows of the settings table in the archive database through DataAccess.
' SetSetting passes its own connection to GetSetting, so the lookup and the update share one
' transaction.
Imports DataPLAN_SDK.Rules

Namespace Rules.Setting
    Module Settings
        ''' <summary>
        ''' Ottiene un valore di setup
        ''' </summary>
        ''' <param name="Name">Nome del settaggio</param>
        ''' <returns>Data._Settings.SettingsDataTable</returns>
        Friend Function GetSetting(ByVal Name As String, Optional ByVal CommandConnection As DataAccess.CommandConnection = Nothing) As Data._Settings.SettingsDataTable
            ' Set only when GetSetting opens the connection itself, so a connection passed in by
            ' SetSetting is not committed, rolled back or closed here.
            Dim bStartTransaction As Boolean = False

            Try
                If IsNothing(CommandConnection) Then
                    CommandConnection = New DataAccess.CommandConnection(Setting.Archive.StringConnection)
                    bStartTransaction = True
                End If

                Dim SettingDT As New Data._Settings.SettingsDataTable
                ' Doubling single quotes keeps Name inside the SQL literal, so it's becomes
                ' 'it''s'. When no row matches, an empty table is returned.
                SettingDT = DataAccess.cmdSelect(SettingDT, "SELECT * FROM " & SettingDT.TableName & " WHERE " & SettingDT.SettingsNameColumn.Caption & "='" & Replace(Name, "'", "''") & "'", CommandConnection)

                If bStartTransaction Then CommandConnection.Transaction.Commit()

                Return SettingDT
            Catch ex As Exception
                If bStartTransaction Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                If bStartTransaction Then CommandConnection.Connection.Close()
            End Try
        End Function
        ''' <summary>
        ''' Modifica un parametro di settaggio
        ''' </summary>
        ''' <param name="Name">Nome del parametro</param>
        ''' <param name="Value">Valore</param>
        Friend Sub SetSetting(ByVal Name As String, ByVal Value As String)
            ' Always opens its own connection, so this sub commits, rolls back and closes it
            ' itself.
            Dim CommandConnection As New DataAccess.CommandConnection(Setting.Archive.StringConnection)

            Try
                Dim SettingDT As New Data._Settings.SettingsDataTable
                SettingDT = GetSetting(Name, CommandConnection)

                ' Rows(0) needs the setting to exist already. For an unknown Name the table is
                ' empty, Rows(0) throws, and the Catch rolls back and rethrows; no new row is
                ' inserted.
                SettingDT.Rows(0)(SettingDT.SettingsNameColumn.Caption) = Name
                SettingDT.Rows(0)(SettingDT.SettingsValueColumn.Caption) = Value

                DataAccess.cmdModify(SettingDT, CommandConnection)

                CommandConnection.Transaction.Commit()
                Exit Sub

            Catch ex As Exception
                CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                CommandConnection.Connection.Close()
            End Try
        End Sub
    End Module
End Namespace
