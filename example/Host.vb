' The host's part, and no more: mono Host.exe <archive folder> [menu value]
' It sets the archive location, creates the archive from the schema where it is missing, creates
' the library's LibraryManager, lists its menu and, with a menu value, runs the form it returns.
Imports Mono.Data.Sqlite

Public Module Host
    Function Main(ByVal args() As String) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: mono Host.exe <archive folder> [menu value]")
            Return 2
        End If
        Dim folder As String = Path.GetFullPath(args(0))
        DataPLAN_SDK.Rules.Archives.ArchivePath = Path.GetDirectoryName(folder)
        DataPLAN_SDK.Rules.Setting.SettingArchive.ArchiveCurrent = Path.GetFileName(folder)

        Dim archive As String = Path.Combine(folder, DocumentSupplierLibrary.Rules.Setting.Common.EntityName & ".mdb")
        If Not File.Exists(archive) Then
            Directory.CreateDirectory(folder)
            Using connection As New SqliteConnection("Data Source=" & archive)
                connection.Open()
                Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "DocumentSupplierLibrary.sql")), connection)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Console.WriteLine("Archive created: " & archive)
        End If

        Dim library As New DocumentSupplierLibrary.Common.LibraryManager
        For Each item As DataPLAN_SDK.Common.ListViewItem In library.GetMenuItemList()
            Console.WriteLine(item.Text & vbTab & item.Value & vbTab & "version " & item.Version & vbTab & "DB " & item.DBVersion)
        Next

        If args.Length > 1 Then
            Dim form As System.Windows.Forms.Form = library.MenuItemClick(args(1))
            If form Is Nothing Then
                Console.WriteLine("No form came back for " & args(1) & ".")
            Else
                System.Windows.Forms.Application.Run(form)
            End If
        End If
        Return 0
    End Function
End Module
