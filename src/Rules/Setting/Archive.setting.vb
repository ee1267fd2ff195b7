Imports System.IO
Imports DataPLAN_SDK.Rules

Namespace Rules.Setting
    Public Module Archive
        ''' <summary>
        ''' Password di accesso al file mdb dei dati
        ''' </summary>
        Private ArchivePassword As String = "<ARCHIVE_PASSWORD>"
        ''' <summary>
        ''' Stringa di connessione
        ''' </summary>
        Friend ReadOnly Property StringConnection() As String
            Get
                ' Resolves to ArchivePath\ArchiveCurrent\DocumentSupplierLibrary.mdb. The Jet 4.0
                ' provider exists only as 32-bit, so the host process must run as 32-bit.
                Return "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Path.Combine(Path.Combine(DataPLAN_SDK.Rules.Archives.ArchivePath, DataPLAN_SDK.Rules.Setting.SettingArchive.ArchiveCurrent), Setting.Common.EntityName) & ".mdb;Jet OLEDB:Database Password=" & ArchivePassword
            End Get
        End Property
    End Module
End Namespace
