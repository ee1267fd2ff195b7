Imports DataPLAN_SDK.Rules
Imports DataPLAN_SDK.Rules.DataAccess
Imports DataPLAN_SDK.Data.Common
Imports DataPLAN_SDK.Rules.Common.Entity

Namespace Rules
    ''' <summary>
    ''' The three kinds of supplier document, and the routines that DDT, NC and Invoice share. The
    ''' shared routines work on the typed tables that each kind hands in: the header table X, and
    ''' X_Details, X_Feature and X_History beside it.
    ''' </summary>
    Public Module Document
        Public Enum SubEntityType
            Invoice = 1
            DDT = 2
            NC = 3
        End Enum

        Public Function GetSubEntityTypeString(ByVal Type As SubEntityType) As String
            Select Case Type
                Case SubEntityType.Invoice
                    Return "Fattura"
                Case SubEntityType.DDT
                    Return "DDT"
                Case SubEntityType.NC
                    Return "Nota di credito"
            End Select
            Return String.Empty
        End Function

        ''' <summary>
        ''' I tre tipi di documento
        ''' </summary>
        Public Function GetSubEntityType() As DocumentLibrary.Data.Common.DocumentTypeDetailsDataTable
            Dim otable As New DocumentLibrary.Data.Common.DocumentTypeDetailsDataTable
            For Each t As SubEntityType In New SubEntityType() {SubEntityType.Invoice, SubEntityType.DDT, SubEntityType.NC}
                Dim row As DocumentLibrary.Data.Common.DocumentTypeDetailsRow = otable.NewRow
                row.EntityName = Setting.Common.EntityName
                row.SubEntityType = t
                row.SubEntityDescription = GetSubEntityTypeString(t)
                otable.Rows.Add(row)
            Next
            Return otable
        End Function

        ''' <summary>
        ''' Filtro di ricerca: Feature holds the entity's default features with their values
        ''' emptied. An empty field means any.
        ''' </summary>
        Public Class SearchFilterBase
            Public Feature As Feature_Entity_DefaultDataTable = DataPLAN_SDK.Rules.Common.Feature_Entity_Default.GetList(Setting.Common.EntityName, Nothing)
            Public IdPeople As String = String.Empty

            Public Sub New()
                Feature_Clear()
            End Sub

            Public Sub Feature_Clear()
                For Each r As Feature_Entity_DefaultRow In Feature.Rows
                    r.FeatureValue = String.Empty
                Next
            End Sub
        End Class

        ''' <summary>
        ''' Runs Work on CommandConnection. When it is Nothing, one is opened here, and then this
        ''' call alone commits, rolls back and closes it.
        ''' </summary>
        Friend Function Run(Of T)(ByVal CommandConnection As CommandConnection, ByVal Work As Func(Of CommandConnection, T)) As T
            Dim bStartTransaction As Boolean = IsNothing(CommandConnection)
            If bStartTransaction Then CommandConnection = New CommandConnection(Setting.Archive.StringConnection)
            Try
                Dim result As T = Work(CommandConnection)
                If bStartTransaction Then CommandConnection.Transaction.Commit()
                Return result
            Catch ex As Exception
                If bStartTransaction Then CommandConnection.Transaction.Rollback()
                Throw
            Finally
                If bStartTransaction Then CommandConnection.Connection.Close()
            End Try
        End Function

        ''' <summary>The first day of Year and of the year after, for a search by year.</summary>
        Private Function YearBounds(ByVal Year As Short) As Object()
            Return New Object() {New Date(Year, 1, 1), New Date(Year + 1, 1, 1)}
        End Function

        ''' <summary>A match on the supplier IdPeople, its value added to Values; nothing when it is empty (any).</summary>
        Private Function PeopleWhere(ByVal IdPeople As String, ByVal Values As List(Of Object)) As String
            If IdPeople = String.Empty Then Return String.Empty
            Values.Add(CLng(IdPeople))
            Return " AND IdPeople=?"
        End Function

        ''' <summary>
        ''' The documents not in the trash that match every filled field of the filter. A feature
        ''' matches where the document holds that value.
        ''' </summary>
        Friend Function GetList(Of T As DataTable)(ByVal Table As T, ByVal Filter As SearchFilterBase, ByVal IsClosed As String, ByVal CommandConnection As CommandConnection) As T
            Dim SQL As String = "SELECT * FROM " & Table.TableName & " WHERE IsTrashed=?"
            Dim values As New List(Of Object) From {False}
            SQL &= PeopleWhere(Filter.IdPeople, values)
            If IsClosed <> String.Empty Then
                SQL &= " AND IsClosed=?"
                values.Add(CBool(IsClosed))
            End If
            For Each r As Feature_Entity_DefaultRow In Filter.Feature.Rows
                If r.FeatureValue <> String.Empty Then
                    SQL &= " AND Id IN (SELECT IdDocument FROM " & Table.TableName & "_Feature WHERE IdFeature=? AND FeatureValue=?)"
                    values.Add(r.IdFeature)
                    values.Add(r.FeatureValue)
                End If
            Next
            SQL &= " ORDER BY DocumentDate, DocumentNumber"
            Return Run(CommandConnection, Function(cc) cmdSelect(Table, SQL, cc, values.ToArray()))
        End Function

        Friend Function GetSingle(Of T As DataTable)(ByVal Table As T, ByVal Id As Long, ByVal CommandConnection As CommandConnection) As T
            Return Run(CommandConnection, Function(cc) cmdSelect(Table, "SELECT * FROM " & Table.TableName & " WHERE Id=?", cc, Id))
        End Function

        ''' <summary>Le righe di un documento</summary>
        Friend Function GetDetails(Of T As DataTable)(ByVal Details As T, ByVal IdDocument As Long, ByVal CommandConnection As CommandConnection) As T
            Return Run(CommandConnection, Function(cc) cmdSelect(Details, "SELECT * FROM " & Details.TableName & " WHERE IdDocument=? ORDER BY Id", cc, IdDocument))
        End Function

        ''' <summary>
        ''' Adds the document in Data (Id 0) or changes the one it names, with its lines and
        ''' features, and writes a history row. Quantity, Total and, where the kind has it, Tax
        ''' come from the lines; OwnerDocumentId is stored as IdInvoice. Returns the Id.
        ''' </summary>
        Friend Function Save(ByVal Data As DataTable, ByVal Details As DataTable, ByVal Features As Feature_Entity_DefaultDataTable, ByVal FeatureTable As DataTable, ByVal History As DataTable, ByVal OwnerDocumentId As Long, ByVal CommandConnection As CommandConnection) As Long
            Return Run(CommandConnection, Function(cc)
                                              Dim source As DataRow = Data.Rows(0)
                                              Dim quantity As Single = 0, total As Double = 0, tax As Double = 0
                                              For Each line As DataRow In Details.Rows
                                                  quantity += CSng(line("Quantity"))
                                                  total += CDbl(line("Total"))
                                                  tax += CDbl(line("Total")) * CDbl(line("IVA")) / 100
                                              Next
                                              source("Quantity") = quantity
                                              source("Total") = total
                                              If Data.Columns.Contains("Tax") Then source("Tax") = tax
                                              ' A new document takes its owner, 0 when none; a change keeps the stored one unless given.
                                              If Data.Columns.Contains("IdInvoice") AndAlso (OwnerDocumentId > 0 OrElse CLng(source("Id")) <= 0) Then source("IdInvoice") = OwnerDocumentId

                                              Dim header As DataTable = Data
                                              Dim action As EntityChangeAction = EntityChangeAction.AddNew
                                              If CLng(source("Id")) > 0 Then
                                                  ' The stored row takes every field that Data fills.
                                                  action = EntityChangeAction.Modify
                                                  header = GetSingle(Data.Clone(), CLng(source("Id")), cc)
                                                  For Each c As DataColumn In Data.Columns
                                                      If Not source.IsNull(c) Then header.Rows(0)(c.ColumnName) = source(c)
                                                  Next
                                              Else
                                                  source("IsTrashed") = False
                                                  If Data.Columns.Contains("IsClosed") Then source("IsClosed") = False
                                                  If Data.Columns.Contains("TotalPayment") Then source("TotalPayment") = 0
                                              End If
                                              cmdModify(header, cc)
                                              Dim Id As Long = CLng(header.Rows(0)("Id"))

                                              ' Lines and features are replaced by those given.
                                              RemoveChildren(Details.Clone(), Id, cc)
                                              For Each line As DataRow In Details.Rows
                                                  line("IdDocument") = Id
                                              Next
                                              cmdModify(Details, cc)
                                              RemoveChildren(FeatureTable.Clone(), Id, cc)
                                              For Each f As Feature_Entity_DefaultRow In Features.Rows
                                                  FeatureTable.Rows.Add(Id, f.IdFeature, f.FeatureValue)
                                              Next
                                              cmdModify(FeatureTable, cc)

                                              AddHistory(History, header.Rows(0), action, cc)
                                              Return Id
                                          End Function)
        End Function

        Private Sub RemoveChildren(ByVal Table As DataTable, ByVal IdDocument As Long, ByVal cc As CommandConnection)
            cmdSelect(Table, "SELECT * FROM " & Table.TableName & " WHERE IdDocument=?", cc, IdDocument)
            For Each r As DataRow In Table.Rows
                r.Delete()
            Next
            cmdModify(Table, cc)
        End Sub

        ''' <summary>
        ''' Writes the header's values to History with the user, the date and the action. The
        ''' history row keeps the document's Id, so its Id is not left to the database.
        ''' </summary>
        Friend Sub AddHistory(ByVal History As DataTable, ByVal Header As DataRow, ByVal Action As EntityChangeAction, ByVal cc As CommandConnection)
            History.Columns("Id").AutoIncrement = False
            Dim row As DataRow = History.NewRow()
            For Each c As DataColumn In History.Columns
                If Header.Table.Columns.Contains(c.ColumnName) Then row(c) = Header(c.ColumnName)
            Next
            row("HistoryUser") = DataPLAN_SDK.Rules.Security.Common.UserName
            row("HistoryDate") = Now
            row("HistoryIdAction") = CShort(Action)
            row("HistoryAction") = Action.ToString()
            History.Rows.Add(row)
            cmdModify(History, cc)
        End Sub

        ''' <summary>Changes one stored document by Apply and writes its history row with Action.</summary>
        Friend Sub Change(ByVal Table As DataTable, ByVal History As DataTable, ByVal Id As Long, ByVal Action As EntityChangeAction, ByVal Apply As Action(Of DataRow), ByVal CommandConnection As CommandConnection)
            Run(CommandConnection, Function(cc)
                                       GetSingle(Table, Id, cc)
                                       Apply(Table.Rows(0))
                                       cmdModify(Table, cc)
                                       AddHistory(History, Table.Rows(0), Action, cc)
                                       Return Nothing
                                   End Function)
        End Sub

        ''' <summary>Moves a document to the trash (Value True) or back, with its history row.</summary>
        Friend Sub SetTrashed(ByVal Table As DataTable, ByVal History As DataTable, ByVal Id As Long, ByVal Value As Boolean, ByVal CommandConnection As CommandConnection)
            Change(Table, History, Id, If(Value, EntityChangeAction.Trash, EntityChangeAction.UnTrash), Sub(r) r("IsTrashed") = Value, CommandConnection)
        End Sub

        ''' <summary>Removes a document for good, with its lines and features.</summary>
        Friend Sub Delete(ByVal Table As DataTable, ByVal Details As DataTable, ByVal FeatureTable As DataTable, ByVal History As DataTable, ByVal Id As Long, ByVal CommandConnection As CommandConnection)
            Run(CommandConnection, Function(cc)
                                       GetSingle(Table, Id, cc)
                                       AddHistory(History, Table.Rows(0), EntityChangeAction.Delete, cc)
                                       RemoveChildren(Details, Id, cc)
                                       RemoveChildren(FeatureTable, Id, cc)
                                       Table.Rows(0).Delete()
                                       cmdModify(Table, cc)
                                       Return Nothing
                                   End Function)
        End Sub

        Friend Function GetHistoryList(Of T As DataTable)(ByVal History As T, ByVal IdDocument As Long) As T
            Return Run(Nothing, Function(cc) cmdSelect(History, "SELECT * FROM " & History.TableName & " WHERE Id=? ORDER BY HistoryDate", cc, IdDocument))
        End Function

        ''' <summary>What a user (empty: any) did to documents of one kind between two days.</summary>
        Friend Function GetHistoryList(ByVal History As DataTable, ByVal Type As SubEntityType, ByVal User As String, ByVal DateFrom As Date, ByVal DateTo As Date) As DataPLAN_SDK.Data.Security.Security_UserActionDataTable
            Dim SQL As String = "SELECT HistoryUser AS UserName, HistoryDate AS ActionDate, HistoryAction AS Action, Id AS IdEntity, DocumentDate&' - '&DocumentNumber&' - '&PeopleName AS EntityInfo FROM " & History.TableName & " WHERE HistoryDate>=? AND HistoryDate<?"
            Dim values As New List(Of Object) From {DateFrom.Date, DateTo.Date.AddDays(1)}
            If User <> String.Empty Then
                SQL &= " AND HistoryUser=?"
                values.Add(User)
            End If
            Dim otable As DataPLAN_SDK.Data.Security.Security_UserActionDataTable = Run(Nothing, Function(cc) cmdSelect(New DataPLAN_SDK.Data.Security.Security_UserActionDataTable, SQL & " ORDER BY HistoryDate", cc, values.ToArray()))
            Return Fill(otable, Type)
        End Function

        ''' <summary>Writes this library's name and the kind into every row.</summary>
        Private Function Fill(Of T As DataTable)(ByVal Table As T, ByVal Type As SubEntityType) As T
            For Each r As DataRow In Table.Rows
                r("EntityName") = Setting.Common.EntityName
                r("SubEntityType") = CInt(Type).ToString()
            Next
            Return Table
        End Function

        ''' <summary>The documents of one kind not in the trash, of the filter's supplier (empty: any).</summary>
        Friend Function GetDocuments(ByVal Table As DataTable, ByVal Type As SubEntityType, ByVal Filter As DocumentLibrary.Rules.Common.Document.SearchFilter) As DocumentLibrary.Data.Common.DocumentDataTable
            Dim SQL As String = "SELECT Id, DocumentNumber, DocumentDate, IdPeople, PeopleName, Total FROM " & Table.TableName & " WHERE IsTrashed=?"
            Dim values As New List(Of Object) From {False}
            SQL &= PeopleWhere(Filter.IdPeople, values)
            Return Fill(Run(Nothing, Function(cc) cmdSelect(New DocumentLibrary.Data.Common.DocumentDataTable, SQL, cc, values.ToArray())), Type)
        End Function

        ''' <summary>
        ''' The documents of one kind not in the trash, of the filter's supplier (empty: any), with
        ''' their total and tax as DocumentTotal and, where the kind has it, TotalPayment.
        ''' </summary>
        Friend Function GetContability(Of T As ContabilityDocumentDataTable)(ByVal Result As T, ByVal Table As DataTable, ByVal Type As SubEntityType, ByVal Where As String, ByVal IdPeople As String, ByVal CommandConnection As CommandConnection) As T
            Dim SQL As String = "SELECT Id, DocumentNumber, DocumentDate, DocumentDate AS DeadlineDate, IdPeople, PeopleName, Total+Tax AS DocumentTotal" & If(Table.Columns.Contains("TotalPayment"), ", TotalPayment", "") & " FROM " & Table.TableName & " WHERE IsTrashed=?" & Where
            Dim values As New List(Of Object) From {False}
            SQL &= PeopleWhere(IdPeople, values)
            Return Fill(Run(CommandConnection, Function(cc) cmdSelect(Result, SQL & " ORDER BY DocumentDate", cc, values.ToArray())), Type)
        End Function

        ''' <summary>The highest document number dated in Year, 0 if none.</summary>
        Friend Function GetLastNumber(ByVal Table As DataTable, ByVal Year As Short, ByVal CommandConnection As CommandConnection) As Short
            Dim last As Short = 0
            Run(CommandConnection, Function(cc) cmdSelect(Table, "SELECT * FROM " & Table.TableName & " WHERE DocumentDate>=? AND DocumentDate<?", cc, YearBounds(Year)))
            For Each r As DataRow In Table.Rows
                last = Math.Max(last, CShort(Val(r("DocumentNumber").ToString())))
            Next
            Return last
        End Function

        ''' <summary>Whether a document other than Id has that number in that year.</summary>
        Friend Function IsNumberPresent(ByVal Table As DataTable, ByVal Number As Short, ByVal Year As Short, ByVal Id As Long, ByVal CommandConnection As CommandConnection) As Boolean
            Dim bounds() As Object = YearBounds(Year)
            Run(CommandConnection, Function(cc) cmdSelect(Table, "SELECT * FROM " & Table.TableName & " WHERE DocumentNumber=? AND DocumentDate>=? AND DocumentDate<? AND Id<>?", cc, CStr(Number), bounds(0), bounds(1), Id))
            Return Table.Rows.Count > 0
        End Function

        ''' <summary>Le caratteristiche di un documento</summary>
        Friend Function FeatureGetList(ByVal FeatureTable As DataTable, ByVal IdDocument As Long, ByVal CommandConnection As CommandConnection) As Feature_Entity_DefaultDataTable
            Return Run(CommandConnection, Function(cc) cmdSelect(New Feature_Entity_DefaultDataTable, "SELECT IdFeature, FeatureValue FROM " & FeatureTable.TableName & " WHERE IdDocument=? ORDER BY IdFeature", cc, IdDocument))
        End Function

        ''' <summary>
        ''' Brings every document's features in line with the entity's defaults: a missing one is
        ''' added with its default value, one no longer defined is dropped.
        ''' </summary>
        Friend Sub UpDateFeature(ByVal Table As DataTable, ByVal FeatureTable As DataTable, ByVal CommandConnection As CommandConnection)
            Run(CommandConnection, Function(cc)
                                       Dim defaults As Feature_Entity_DefaultDataTable = DataPLAN_SDK.Rules.Common.Feature_Entity_Default.GetList(Setting.Common.EntityName, cc)
                                       Dim names As New List(Of String)
                                       For Each d As Feature_Entity_DefaultRow In defaults.Rows
                                           names.Add(d.IdFeature)
                                       Next
                                       cmdSelect(FeatureTable, "SELECT * FROM " & FeatureTable.TableName, cc)
                                       For Each f As DataRow In FeatureTable.Select()
                                           If Not names.Contains(f("IdFeature").ToString()) Then f.Delete()
                                       Next
                                       For Each doc As DataRow In cmdSelect(Table, "SELECT * FROM " & Table.TableName, cc).Rows
                                           For Each d As Feature_Entity_DefaultRow In defaults.Rows
                                               If FeatureTable.Select("IdDocument=" & CLng(doc("Id")) & " AND IdFeature='" & d.IdFeature.Replace("'", "''") & "'").Length = 0 Then
                                                   FeatureTable.Rows.Add(doc("Id"), d.IdFeature, d.FeatureValue)
                                               End If
                                           Next
                                       Next
                                       cmdModify(FeatureTable, cc)
                                       Return Nothing
                                   End Function)
        End Sub
    End Module
End Namespace
