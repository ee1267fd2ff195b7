Imports DataPLAN_SDK.Rules

Namespace Rules.Setting
    ''' <summary>
    ''' Reads the four stored version parts from the settings table through one shared connection
    ''' and combines them into a Version. Any failure yields 0.0.0.0.
    ''' </summary>
    Public Module DB
        ''' <summary>
        ''' Versione DB attuale di documenti fornitore
        ''' </summary>
        Public ReadOnly Property Version() As Version
            Get
                ' Declared outside Try so the Catch can close a connection that was opened before
                ' the failure.
                Dim CommandConnection As DataAccess.CommandConnection = Nothing
                Try
                    ' This empty typed table is used only to name the value column.
                    Dim VersionDT As New Data._Settings.SettingsDataTable
                    Dim StringConnection As String = Setting.Archive.StringConnection
                    ' One connection serves all four reads, so GetSetting neither commits nor
                    ' closes it.
                    CommandConnection = New DataAccess.CommandConnection(StringConnection)

                    ' Each read takes row 0 of the returned table, so a missing setting throws and
                    ' lands in Catch.
                    Dim VersionMajor As String = CStr(Setting.GetSetting("VersionMajor", CommandConnection).Rows(0)(VersionDT.SettingsValueColumn.Caption))
                    Dim VersionMinor As String = CStr(Setting.GetSetting("VersionMinor", CommandConnection).Rows(0)(VersionDT.SettingsValueColumn.Caption))
                    Dim VersionBuild As String = CStr(Setting.GetSetting("VersionBuild", CommandConnection).Rows(0)(VersionDT.SettingsValueColumn.Caption))
                    Dim VersionRevision As String = CStr(Setting.GetSetting("VersionRevision", CommandConnection).Rows(0)(VersionDT.SettingsValueColumn.Caption))

                    CommandConnection.Connection.Close()

                    ' Stored values "1", "2", "0", "5" give 1.2.0.5.
                    Return New Version(CInt(VersionMajor), CInt(VersionMinor), CInt(VersionBuild), CInt(VersionRevision))
                Catch ex As Exception
                    ' The Nothing check covers failures before the connection exists, such as
                    ' reading StringConnection.
                    If Not IsNothing(CommandConnection) Then CommandConnection.Connection.Close()
                    ' Callers cannot tell a failed read, including a non-numeric part rejected by
                    ' CInt, from a stored zero version.
                    Return New Version(0, 0, 0, 0)
                End Try
            End Get
        End Property
    End Module
End Namespace
