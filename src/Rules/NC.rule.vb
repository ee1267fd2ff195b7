Imports DataPLAN_SDK.Rules.DataAccess
Imports DataPLAN_SDK.Data.Common

Namespace Rules
    ''' <summary>
    ''' Note di credito fornitore. A credit note belongs to the invoice named by its IdInvoice.
    ''' </summary>
    Public Module NC
        ''' <summary>Filtro di ricerca</summary>
        Public Class SearchFilter
            Inherits Document.SearchFilterBase
        End Class

        ''' <summary>
        ''' Mirrors Invoice.GetList with the credit-note tables. SearchFilter adds nothing to
        ''' Document.SearchFilterBase.
        ''' </summary>
        Public Function GetList(ByVal Filter As SearchFilter, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data.NC.NCDataTable
            Return Document.GetList(New Data.NC.NCDataTable, Filter, String.Empty, CommandConnection)
        End Function

        Public Function GetSingle(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data.NC.NCDataTable
            Return Document.GetSingle(New Data.NC.NCDataTable, Id, CommandConnection)
        End Function

        ''' <summary>Crea una nuova nota di credito e ne ritorna l'Id</summary>
        Public Function AddNew(ByVal Data As Data.NC.NCDataTable, ByVal Details As Data.NC.NC_DetailsDataTable, ByVal Features As Feature_Entity_DefaultDataTable, ByVal OwnerDocumentId As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Long
            ' AddNew and Modify make the same Document.Save call, so the two are interchangeable.
            ' Unlike Invoice.Modify, there is no Document.Run wrapper and no DDT is closed.
            ' CommandConnection, Nothing included, goes straight to Save.
            Return Document.Save(Data, Details, Features, New Data.NC.NC_FeatureDataTable, New Data.NC.NC_HistoryDataTable, OwnerDocumentId, CommandConnection)
        End Function

        Public Function Modify(ByVal Data As Data.NC.NCDataTable, ByVal Details As Data.NC.NC_DetailsDataTable, ByVal Features As Feature_Entity_DefaultDataTable, ByVal OwnerDocumentId As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Long
            ' The feature and history tables go to Save new and empty, as for invoices, while
            ' Features carries the caller's values.
            Return Document.Save(Data, Details, Features, New Data.NC.NC_FeatureDataTable, New Data.NC.NC_HistoryDataTable, OwnerDocumentId, CommandConnection)
        End Function

        ''' <summary>
        ''' Marks the credit note trashed by passing True to SetTrashed. Every return gives
        ''' DialogResult.OK, so the result carries no cancel.
        ''' </summary>
        Public Function Trash(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As DialogResult
            Document.SetTrashed(New Data.NC.NCDataTable, New Data.NC.NC_HistoryDataTable, Id, True, CommandConnection)
            Return DialogResult.OK
        End Function

        Public Sub UnTrash(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing)
            ' Passes False to the same SetTrashed call, undoing Trash without removing anything.
            Document.SetTrashed(New Data.NC.NCDataTable, New Data.NC.NC_HistoryDataTable, Id, False, CommandConnection)
        End Sub

        Public Sub Delete(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing)
            ' Unlike Trash and UnTrash, Delete passes all four credit-note tables, details and
            ' features included.
            Document.Delete(New Data.NC.NCDataTable, New Data.NC.NC_DetailsDataTable, New Data.NC.NC_FeatureDataTable, New Data.NC.NC_HistoryDataTable, Id, CommandConnection)
        End Sub

        ''' <summary>Apre la nota di credito (Id 0: una nuova)</summary>
        Public Function ShowEntity(ByVal Id As Long) As DialogResult
            ' Modal: the call blocks until frmNC_Single closes and returns its DialogResult.
            Return New Forms.NC.frmNC_Single(Id).ShowDialog()
        End Function

        Public Function GetHistoryList(ByVal IdDocument As Long) As Data.NC.NC_HistoryDataTable
            Return Document.GetHistoryList(New Data.NC.NC_HistoryDataTable, IdDocument)
        End Function

        Public Function GetHistoryList(ByVal User As String, ByVal DateFrom As Date, ByVal DateTo As Date) As DataPLAN_SDK.Data.Security.Security_UserActionDataTable
            ' Lists the user actions in the date span for credit notes, tagged with
            ' SubEntityType.NC, rather than one document's history.
            Return Document.GetHistoryList(New Data.NC.NC_HistoryDataTable, Document.SubEntityType.NC, User, DateFrom, DateTo)
        End Function

        Public Function GetDocuments(ByVal Filter As DocumentLibrary.Rules.Common.Document.SearchFilter) As DocumentLibrary.Data.Common.DocumentDataTable
            Return Document.GetDocuments(New Data.NC.NCDataTable, Document.SubEntityType.NC, Filter)
        End Function

        Public Function GetLastNumber(ByVal Year As Short, Optional ByVal CommandConnection As CommandConnection = Nothing) As Short
            ' The result is a Short, so a year's last credit-note number can be at most 32767.
            Return Document.GetLastNumber(New Data.NC.NCDataTable, Year, CommandConnection)
        End Function

        Public Function IsNumberPresent(ByVal Number As Short, ByVal Year As Short, ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Boolean
            ' Takes the same arguments as Invoice.IsNumberPresent, but hands Document the
            ' credit-note table.
            Return Document.IsNumberPresent(New Data.NC.NCDataTable, Number, Year, Id, CommandConnection)
        End Function

        ''' <summary>Le note di credito per la prima nota, con il loro totale</summary>
        Public Function GetFirstNote(ByVal Filter As DataPLAN_SDK.Rules.Common.Contability.SearchFilter) As ContabilityFirstNoteDocumentDataTable
            ' Same call shape as Invoice.GetFirstNote: no extra condition, Filter.IdPeople as the
            ' supplier and Nothing as the connection. Both return a
            ' ContabilityFirstNoteDocumentDataTable, so invoices and credit notes come back in one
            ' table type.
            Return Document.GetContability(New ContabilityFirstNoteDocumentDataTable, New Data.NC.NCDataTable, Document.SubEntityType.NC, String.Empty, Filter.IdPeople, Nothing)
        End Function
    End Module

    Public Module NC_Details
        Public Function GetList(ByVal IdDocument As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data.NC.NC_DetailsDataTable
            ' Returns the detail rows of the credit note whose Id is IdDocument.
            Return Document.GetDetails(New Data.NC.NC_DetailsDataTable, IdDocument, CommandConnection)
        End Function
    End Module

    Public Module NC_Feature
        Public Function GetList(ByVal IdDocument As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Feature_Entity_DefaultDataTable
            ' The result has the shared default-feature type that AddNew and Modify take as
            ' Features.
            Return Document.FeatureGetList(New Data.NC.NC_FeatureDataTable, IdDocument, CommandConnection)
        End Function

        Public Sub UpDateFeature(Optional ByVal CommandConnection As CommandConnection = Nothing)
            ' Same form as Invoice_Feature.UpDateFeature, with the credit-note table types and no
            ' document Id.
            Document.UpDateFeature(New Data.NC.NCDataTable, New Data.NC.NC_FeatureDataTable, CommandConnection)
        End Sub
    End Module
End Namespace
