' Stand-in for the host's DataPLAN_SDK rules, written for this project: it holds only the members
' that DocumentSupplierLibrary calls. The archive is a Jet file on the host; here the file that the
' connection string's Data Source names is opened with SQLite (Mono.Data.Sqlite).
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Namespace DataPLAN_SDK.Rules

    Public Module Archives
        ''' <summary>Folder of the archives, set by the host.</summary>
        Public ArchivePath As String = String.Empty
    End Module

    Public Module DataAccess

        ''' <summary>An open connection to the archive file with a transaction begun on it.</summary>
        Public Class CommandConnection
            Public ReadOnly Connection As System.Data.Common.DbConnection
            Public ReadOnly Transaction As System.Data.Common.DbTransaction

            Public Sub New(ByVal StringConnection As String)
                Dim builder As New System.Data.Common.DbConnectionStringBuilder
                builder.ConnectionString = StringConnection
                Connection = New SqliteConnection("Data Source=" & CStr(builder("Data Source")) & ";FailIfMissing=True")
                Connection.Open()
                Transaction = Connection.BeginTransaction()
            End Sub
        End Class

        ''' <summary>Fills Table with the rows that SQL selects, matching columns by name.</summary>
        Public Function cmdSelect(Of T As DataTable)(ByVal Table As T, ByVal SQL As String, ByVal CommandConnection As CommandConnection, ByVal ParamArray Values() As Object) As T
            Using cmd As SqliteCommand = Command(CommandConnection, JetToSqlite(SQL), Values)
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    Do While reader.Read()
                        Dim row As DataRow = Table.NewRow()
                        For i As Integer = 0 To reader.FieldCount - 1
                            Dim column As DataColumn = Table.Columns(reader.GetName(i))
                            If column IsNot Nothing AndAlso Not reader.IsDBNull(i) Then row(column) = reader.GetValue(i)
                        Next
                        Table.Rows.Add(row)
                    Loop
                End Using
            End Using
            Table.AcceptChanges()
            Return Table
        End Function

        ''' <summary>
        ''' Writes the added, modified and deleted rows of Table to the database table of the same
        ''' name, keyed by the table's primary key. An AutoIncrement column is left to the database
        ''' on insert, and the new value is written back into the row.
        ''' </summary>
        Public Sub cmdModify(ByVal Table As DataTable, ByVal CommandConnection As CommandConnection)
            Dim rows(Table.Rows.Count - 1) As DataRow
            Table.Rows.CopyTo(rows, 0)
            ' The new Ids written back may meet in-memory ones of rows not written yet.
            Table.BeginLoadData()
            For Each row As DataRow In rows
                Dim names As New List(Of String)
                Dim values As New List(Of Object)
                Select Case row.RowState
                    Case DataRowState.Added
                        Dim identity As DataColumn = Nothing
                        For Each c As DataColumn In Table.Columns
                            If c.AutoIncrement Then
                                identity = c
                            Else
                                names.Add("[" & c.ColumnName & "]")
                                values.Add(row(c))
                            End If
                        Next
                        Execute(CommandConnection, "INSERT INTO [" & Table.TableName & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.ConvertAll(Function(n) "?")) & ")", values.ToArray())
                        If identity IsNot Nothing Then
                            Using cmd As SqliteCommand = Command(CommandConnection, "SELECT last_insert_rowid()", New Object() {})
                                row(identity) = cmd.ExecuteScalar()
                            End Using
                        End If
                    Case DataRowState.Modified
                        For Each c As DataColumn In Table.Columns
                            If Not c.AutoIncrement Then
                                names.Add("[" & c.ColumnName & "]=?")
                                values.Add(row(c))
                            End If
                        Next
                        Execute(CommandConnection, "UPDATE [" & Table.TableName & "] SET " & String.Join(", ", names) & KeyWhere(row, values), values.ToArray())
                    Case DataRowState.Deleted
                        Execute(CommandConnection, "DELETE FROM [" & Table.TableName & "]" & KeyWhere(row, values), values.ToArray())
                End Select
            Next
            Table.EndLoadData()
            Table.AcceptChanges()
        End Sub

        Private Function KeyWhere(ByVal row As DataRow, ByVal values As List(Of Object)) As String
            Dim keys As New List(Of String)
            For Each c As DataColumn In row.Table.PrimaryKey
                keys.Add("[" & c.ColumnName & "]=?")
                values.Add(row(c, DataRowVersion.Original))
            Next
            Return " WHERE " & String.Join(" AND ", keys)
        End Function

        Friend Sub Execute(ByVal CommandConnection As CommandConnection, ByVal SQL As String, ByVal ParamArray Values() As Object)
            Using cmd As SqliteCommand = Command(CommandConnection, SQL, Values)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Function Command(ByVal CommandConnection As CommandConnection, ByVal SQL As String, ByVal Values() As Object) As SqliteCommand
            Dim cmd As New SqliteCommand(SQL, CType(CommandConnection.Connection, SqliteConnection), CType(CommandConnection.Transaction, SqliteTransaction))
            For Each v As Object In Values
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(v Is Nothing, DBNull.Value, v)})
            Next
            Return cmd
        End Function

        ''' <summary>Jet joins text with &amp;; SQLite with ||. Quoted literals are left alone.</summary>
        Private Function JetToSqlite(ByVal SQL As String) As String
            Dim result As New StringBuilder
            Dim quoted As Boolean = False
            For Each ch As Char In SQL
                If ch = "'"c Then quoted = Not quoted
                If ch = "&"c AndAlso Not quoted Then result.Append("||") Else result.Append(ch)
            Next
            Return result.ToString()
        End Function

        ''' <summary>
        ''' Opens a stand-in's own archive file beside the library's, creating it and its tables
        ''' where they are missing.
        ''' </summary>
        Friend Function OwnArchive(ByVal FileName As String, ByVal CreateSQL As String) As CommandConnection
            Dim file As String = Path.Combine(Path.Combine(Archives.ArchivePath, Setting.SettingArchive.ArchiveCurrent), FileName)
            Using connection As New SqliteConnection("Data Source=" & file)
                connection.Open()
                Using cmd As New SqliteCommand(CreateSQL, connection)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return New CommandConnection("Data Source=" & file)
        End Function
    End Module

    Namespace DataPLAN_Dal
        Public Class SmartException
            Public Enum ExceptionTypeEnum
                Business
                Warning
            End Enum
        End Class
    End Namespace

    Namespace Setting
        Public Module Common
            ''' <summary>Casing of the text fields, set by the host.</summary>
            Public CharacterCasing As System.Windows.Forms.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        End Module

        Public Module SettingArchive
            ''' <summary>The archive in use inside ArchivePath, set by the host.</summary>
            Public ArchiveCurrent As String = String.Empty
        End Module
    End Namespace

    Namespace Security
        ''' <summary>Plain stand-in for the host's sign-in and permissions: every permission is granted.</summary>
        Public Module Common
            Public Enum PermitionType
                Read
                Write
                Modify
                Password
            End Enum

            Public Entity_Security As String = "Security"

            ''' <summary>The signed-in user's name.</summary>
            Public UserName As String = Environment.UserName

            Public Function CheckPermission(ByVal EntityName As String, ByVal Permition As PermitionType) As Boolean
                Return True
            End Function
        End Module
    End Namespace

    Namespace Common
        ''' <summary>Plain stand-in: the host's libraries that a library depends on are always there.</summary>
        Public Module Dependance
            Public Function Check(ByVal Entities() As String) As Boolean
                Return True
            End Function
        End Module

        Public Class Entity
            Public Enum EntityChangeAction
                AddNew = 1
                Modify = 2
                Trash = 3
                UnTrash = 4
                Delete = 5
            End Enum
        End Class

        Public Module Contability
            Public Enum Flow
                Run = 1
                Collection = 2
            End Enum

            ''' <summary>Empty fields mean any.</summary>
            Public Class SearchFilter
                Public EntityName As String = String.Empty
                Public PeopleEntityName As String = String.Empty
                Public SubEntityType As String = String.Empty
                Public IdFlow As Flow = Flow.Run
                Public IdPeople As String = String.Empty
            End Class
        End Module

        ''' <summary>The default features of each entity, kept in the stand-in's own archive file.</summary>
        Public Module Feature_Entity_Default
            Private Const Table As String = "CREATE TABLE IF NOT EXISTS Feature_Entity_Default (EntityName TEXT, IdFeature TEXT, FeatureValue TEXT)"

            Public Function GetList(ByVal EntityName As String, ByVal CommandConnection As DataAccess.CommandConnection) As Data.Common.Feature_Entity_DefaultDataTable
                Dim own As DataAccess.CommandConnection = OwnArchive("DataPLAN_SDK.mdb", Table)
                Try
                    Return cmdSelect(New Data.Common.Feature_Entity_DefaultDataTable, "SELECT IdFeature, FeatureValue FROM Feature_Entity_Default WHERE EntityName=? ORDER BY IdFeature", own, EntityName)
                Finally
                    own.Connection.Close()
                End Try
            End Function

            Public Sub AddNew(ByVal EntityName As String, ByVal Features As Data.Common.Feature_Entity_DefaultDataTable, ByVal CommandConnection As DataAccess.CommandConnection)
                Dim own As DataAccess.CommandConnection = OwnArchive("DataPLAN_SDK.mdb", Table)
                Try
                    Execute(own, "DELETE FROM Feature_Entity_Default WHERE EntityName=?", EntityName)
                    For Each r As Data.Common.Feature_Entity_DefaultRow In Features.Rows
                        If r.RowState <> DataRowState.Deleted Then Execute(own, "INSERT INTO Feature_Entity_Default VALUES (?, ?, ?)", EntityName, r.IdFeature, r.FeatureValue)
                    Next
                    own.Transaction.Commit()
                Finally
                    own.Connection.Close()
                End Try
            End Sub
        End Module
    End Namespace
End Namespace
