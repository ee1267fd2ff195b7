Imports DataPLAN_SDK.Rules.DataAccess
Imports DataPLAN_SDK.Data.Common

Namespace Rules
    ''' <summary>
    ''' Documenti di trasporto (DDT) fornitore. A DDT is closed when an invoice takes it in, and
    ''' IdInvoice then names that invoice.
    ''' </summary>
    Public Module DDT
        ''' <summary>Filtro di ricerca; IsClosed is "True", "False" or empty for any.</summary>
        Public Class SearchFilter
            Inherits Document.SearchFilterBase
            ''' <summary>
            ''' Document.GetList turns a non-empty value into an IsClosed match through CBool, so
            ''' only text that CBool accepts, such as "True" or "False", can be used here.
            ''' </summary>
            Public IsClosed As String = String.Empty
        End Class

        Public Function GetList(ByVal Filter As SearchFilter, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data._DDT.DDTDataTable
            ' IsClosed travels as its own argument because SearchFilterBase has no such field.
            ' Trashed DDTs are never returned, and the rows come sorted by DocumentDate, then
            ' DocumentNumber.
            Return Document.GetList(New Data._DDT.DDTDataTable, Filter, Filter.IsClosed, CommandConnection)
        End Function

        Public Function GetSingle(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data._DDT.DDTDataTable
            ' The returned table is empty when no stored DDT has this Id.
            Return Document.GetSingle(New Data._DDT.DDTDataTable, Id, CommandConnection)
        End Function

        ''' <summary>Crea un nuovo DDT e ne ritorna l'Id</summary>
        Public Function AddNew(ByVal Data As Data._DDT.DDTDataTable, ByVal Details As Data._DDT.DDT_DetailsDataTable, ByVal Features As Feature_Entity_DefaultDataTable, ByVal OwnerDocumentId As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal Reserved As Object = Nothing) As Long
            ' Document.Save picks adding or changing from the Id in Data's first row, not from
            ' which of AddNew or Modify is called. It recomputes the header from the lines. For
            ' example, lines with Total 100 at IVA 22 and Total 50 at IVA 10 give Total 150 and,
            ' where the table has a Tax column, Tax 22 + 5 = 27.
            Return Document.Save(Data, Details, Features, New Data._DDT.DDT_FeatureDataTable, New Data._DDT.DDT_HistoryDataTable, OwnerDocumentId, CommandConnection)
        End Function

        Public Function Modify(ByVal Data As Data._DDT.DDTDataTable, ByVal Details As Data._DDT.DDT_DetailsDataTable, ByVal Features As Feature_Entity_DefaultDataTable, ByVal OwnerDocumentId As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal Reserved As Object = Nothing) As Long
            ' For a stored DDT, an OwnerDocumentId of 0 leaves the stored IdInvoice as it is. Only
            ' the non-null fields of Data overwrite the stored row.
            Return Document.Save(Data, Details, Features, New Data._DDT.DDT_FeatureDataTable, New Data._DDT.DDT_HistoryDataTable, OwnerDocumentId, CommandConnection)
        End Function

        ''' <summary>Chiude il DDT ripreso nella fattura IdInvoice</summary>
        Friend Sub Close(ByVal Id As Long, ByVal IdInvoice As Long, ByVal CommandConnection As CommandConnection)
            ' Given the invoice's CommandConnection, the close joins that transaction. Given
            ' Nothing, Run opens, commits and closes its own. A history row with the Modify action
            ' is written as well.
            Document.Change(New Data._DDT.DDTDataTable, New Data._DDT.DDT_HistoryDataTable, Id, DataPLAN_SDK.Rules.Common.Entity.EntityChangeAction.Modify,
                            Sub(r)
                                r("IsClosed") = True
                                r("IdInvoice") = IdInvoice
                            End Sub, CommandConnection)
        End Sub

        Public Function Trash(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal Reserved As Object = Nothing) As DialogResult
            ' The result is always OK. A failure reaches the caller as an exception instead.
            Document.SetTrashed(New Data._DDT.DDTDataTable, New Data._DDT.DDT_HistoryDataTable, Id, True, CommandConnection)
            Return DialogResult.OK
        End Function

        Public Sub UnTrash(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal Reserved As Object = Nothing)
            Document.SetTrashed(New Data._DDT.DDTDataTable, New Data._DDT.DDT_HistoryDataTable, Id, False, CommandConnection)
        End Sub

        Public Sub Delete(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing)
            ' The history row is written before the lines, the features and the header are
            ' removed.
            Document.Delete(New Data._DDT.DDTDataTable, New Data._DDT.DDT_DetailsDataTable, New Data._DDT.DDT_FeatureDataTable, New Data._DDT.DDT_HistoryDataTable, Id, CommandConnection)
        End Sub

        ''' <summary>Apre il DDT (Id 0: uno nuovo)</summary>
        Public Function ShowEntity(ByVal Id As Long) As DialogResult
            ' The form is shown modally, so this returns only once the window closes.
            Return New Forms.DDT.frmDDT_Single(Id).ShowDialog()
        End Function

        Public Function GetHistoryList(ByVal IdDocument As Long) As Data._DDT.DDT_HistoryDataTable
            ' AddHistory copies the document's Id into each history row, so matching history Id to
            ' IdDocument finds that DDT's rows.
            Return Document.GetHistoryList(New Data._DDT.DDT_HistoryDataTable, IdDocument)
        End Function

        Public Function GetHistoryList(ByVal User As String, ByVal DateFrom As Date, ByVal DateTo As Date) As DataPLAN_SDK.Data.Security.Security_UserActionDataTable
            ' The upper bound is the start of the day after DateTo, so the whole of that day is
            ' included. An empty User matches any user.
            Return Document.GetHistoryList(New Data._DDT.DDT_HistoryDataTable, Document.SubEntityType.DDT, User, DateFrom, DateTo)
        End Function

        Public Function GetDocuments(ByVal Filter As DocumentLibrary.Rules.Common.Document.SearchFilter) As DocumentLibrary.Data.Common.DocumentDataTable
            Return Document.GetDocuments(New Data._DDT.DDTDataTable, Document.SubEntityType.DDT, Filter)
        End Function

        Public Function GetLastNumber(ByVal Year As Short, Optional ByVal CommandConnection As CommandConnection = Nothing) As Short
            ' Trashed DDTs count too. Val reads the leading digits of each number, so "7", "12"
            ' and "3A" give 7, 12 and 3, and the result is 12.
            Return Document.GetLastNumber(New Data._DDT.DDTDataTable, Year, CommandConnection)
        End Function

        Public Function IsNumberPresent(ByVal Number As Short, ByVal Year As Short, ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Boolean
            ' Excluding Id keeps a stored DDT from clashing with its own number. The number is
            ' compared as text, so 7 matches "7" but not "07".
            Return Document.IsNumberPresent(New Data._DDT.DDTDataTable, Number, Year, Id, CommandConnection)
        End Function
    End Module

    Public Module DDT_Details
        Public Function GetList(ByVal IdDocument As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data._DDT.DDT_DetailsDataTable
            Return Document.GetDetails(New Data._DDT.DDT_DetailsDataTable, IdDocument, CommandConnection)
        End Function
    End Module

    Public Module DDT_Feature
        Public Function GetList(ByVal IdDocument As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Feature_Entity_DefaultDataTable
            ' Only IdFeature and FeatureValue are filled in the returned rows.
            Return Document.FeatureGetList(New Data._DDT.DDT_FeatureDataTable, IdDocument, CommandConnection)
        End Function

        Public Sub UpDateFeature(Optional ByVal CommandConnection As CommandConnection = Nothing)
            ' Every DDT gets this pass, trashed ones included, in a single transaction.
            Document.UpDateFeature(New Data._DDT.DDTDataTable, New Data._DDT.DDT_FeatureDataTable, CommandConnection)
        End Sub
    End Module
End Namespace
