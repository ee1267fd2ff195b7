Imports DataPLAN_SDK.Rules.DataAccess
Imports DataPLAN_SDK.Data.Common

Namespace Rules
    ''' <summary>
    ''' Fatture fornitore. Saving an invoice closes the DDTs that it takes in; TotalPayment is
    ''' what has been paid of it.
    ''' </summary>
    Public Module Invoice
        ''' <summary>Filtro di ricerca</summary>
        Public Class SearchFilter
            Inherits Document.SearchFilterBase
        End Class

        ''' <summary>
        ''' Every member of this module hands the shared Document routines a new, empty table of the
        ''' invoice types, and those types are what set these calls apart from the same calls in NC.
        ''' SearchFilter adds no fields of its own, so the filter is exactly a
        ''' Document.SearchFilterBase.
        ''' </summary>
        Public Function GetList(ByVal Filter As SearchFilter, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data.Invoice.InvoiceDataTable
            Return Document.GetList(New Data.Invoice.InvoiceDataTable, Filter, String.Empty, CommandConnection)
        End Function

        ''' <summary>
        ''' The result is a whole table rather than one row, filled by Document.GetSingle for the
        ''' given Id.
        ''' </summary>
        Public Function GetSingle(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data.Invoice.InvoiceDataTable
            Return Document.GetSingle(New Data.Invoice.InvoiceDataTable, Id, CommandConnection)
        End Function

        ''' <summary>Crea una nuova fattura, chiude i DDT DDTIds ripresi in essa e ne ritorna l'Id</summary>
        Public Function AddNew(ByVal Data As Data.Invoice.InvoiceDataTable, ByVal Details As Data.Invoice.Invoice_DetailsDataTable, ByVal Features As Feature_Entity_DefaultDataTable, ByVal OwnerDocumentId As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal DDTIds As List(Of Long) = Nothing) As Long
            ' AddNew and Modify take one path, and nothing here checks that Data holds a new
            ' invoice. Passing DDTIds through means both routes close DDTs.
            Return Modify(Data, Details, Features, OwnerDocumentId, CommandConnection, DDTIds)
        End Function

        ''' <summary>Salva la fattura (Id 0: una nuova) e chiude i DDT DDTIds ripresi in essa</summary>
        Public Function Modify(ByVal Data As Data.Invoice.InvoiceDataTable, ByVal Details As Data.Invoice.Invoice_DetailsDataTable, ByVal Features As Feature_Entity_DefaultDataTable, ByVal OwnerDocumentId As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal DDTIds As List(Of Long) = Nothing) As Long
            ' The save and every DDT close run inside one Document.Run call. They all get the same
            ' cc that Run hands to the lambda, so they go through one connection. The caller's
            ' CommandConnection, or Nothing, reaches Run as given.
            Return Document.Run(CommandConnection, Function(cc)
                                                       ' Save must come first, because each DDT is closed
                                                       ' against the Id it returns, which is also what
                                                       ' AddNew hands back. The caller's features travel as
                                                       ' the shared default-feature table. The invoice
                                                       ' feature and history tables go in new and empty.
                                                       Dim Id As Long = Document.Save(Data, Details, Features, New Data.Invoice.Invoice_FeatureDataTable, New Data.Invoice.Invoice_HistoryDataTable, OwnerDocumentId, cc)
                                                       ' With DDTIds Nothing or empty, no DDT is touched.
                                                       ' Otherwise DDT.Close runs once per entry, in list
                                                       ' order. With DDTIds {7, 9} and Save returning 42,
                                                       ' the calls are DDT.Close(7, 42, cc) and then
                                                       ' DDT.Close(9, 42, cc). A repeated Id is closed
                                                       ' twice.
                                                       If DDTIds IsNot Nothing Then
                                                           For Each IdDDT As Long In DDTIds
                                                               DDT.Close(IdDDT, Id, cc)
                                                           Next
                                                       End If
                                                       Return Id
                                                   End Function)
        End Function

        ''' <summary>
        ''' Marks the invoice trashed by passing True to SetTrashed. The row stays, and UnTrash
        ''' reverses this by passing False to the same call.
        ''' </summary>
        Public Function Trash(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal Reserved As Object = Nothing) As DialogResult
            Document.SetTrashed(New Data.Invoice.InvoiceDataTable, New Data.Invoice.Invoice_HistoryDataTable, Id, True, CommandConnection)
            ' Every return gives DialogResult.OK, so a caller cannot read a cancel from the
            ' result.
            Return DialogResult.OK
        End Function

        Public Sub UnTrash(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing, Optional ByVal Reserved As Object = Nothing)
            Document.SetTrashed(New Data.Invoice.InvoiceDataTable, New Data.Invoice.Invoice_HistoryDataTable, Id, False, CommandConnection)
        End Sub

        ''' <summary>
        ''' Unlike Trash and UnTrash, Delete passes all four invoice tables, details and features
        ''' included.
        ''' </summary>
        Public Sub Delete(ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing)
            Document.Delete(New Data.Invoice.InvoiceDataTable, New Data.Invoice.Invoice_DetailsDataTable, New Data.Invoice.Invoice_FeatureDataTable, New Data.Invoice.Invoice_HistoryDataTable, Id, CommandConnection)
        End Sub

        ''' <summary>Apre la fattura (Id 0: una nuova)</summary>
        Public Function ShowEntity(ByVal Id As Long) As DialogResult
            ' ShowDialog is modal: the call blocks until the form closes and returns the
            ' DialogResult it closed with.
            Return New Forms.Invoice.frmInvoice_Single(Id).ShowDialog()
        End Function

        Public Function GetHistoryList(ByVal IdDocument As Long) As Data.Invoice.Invoice_HistoryDataTable
            Return Document.GetHistoryList(New Data.Invoice.Invoice_HistoryDataTable, IdDocument)
        End Function

        ''' <summary>
        ''' Unlike the overload above, which lists one invoice's history, this one takes a user and
        ''' a date span. It returns user actions, tagged with SubEntityType.Invoice.
        ''' </summary>
        Public Function GetHistoryList(ByVal User As String, ByVal DateFrom As Date, ByVal DateTo As Date) As DataPLAN_SDK.Data.Security.Security_UserActionDataTable
            Return Document.GetHistoryList(New Data.Invoice.Invoice_HistoryDataTable, Document.SubEntityType.Invoice, User, DateFrom, DateTo)
        End Function

        Public Function GetDocuments(ByVal Filter As DocumentLibrary.Rules.Common.Document.SearchFilter) As DocumentLibrary.Data.Common.DocumentDataTable
            Return Document.GetDocuments(New Data.Invoice.InvoiceDataTable, Document.SubEntityType.Invoice, Filter)
        End Function

        ''' <summary>
        ''' The result is a Short, so a year's last number can be at most 32767.
        ''' </summary>
        Public Function GetLastNumber(ByVal Year As Short, Optional ByVal CommandConnection As CommandConnection = Nothing) As Short
            Return Document.GetLastNumber(New Data.Invoice.InvoiceDataTable, Year, CommandConnection)
        End Function

        Public Function IsNumberPresent(ByVal Number As Short, ByVal Year As Short, ByVal Id As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Boolean
            Return Document.IsNumberPresent(New Data.Invoice.InvoiceDataTable, Number, Year, Id, CommandConnection)
        End Function

        ''' <summary>Le fatture non cestinate del fornitore del filtro, con totale e pagato</summary>
        Public Function GetContability(ByVal Filter As DataPLAN_SDK.Rules.Common.Contability.SearchFilter) As ContabilityDocumentDataTable
            ' String.Empty fills the slot where DeadlineGetList passes its extra condition, so no
            ' payment state narrows these rows. Only Filter.IdPeople does. Nothing is passed as
            ' the connection, so this call cannot join a caller's connection.
            Return Document.GetContability(New ContabilityDocumentDataTable, New Data.Invoice.InvoiceDataTable, Document.SubEntityType.Invoice, String.Empty, Filter.IdPeople, Nothing)
        End Function

        ''' <summary>Le fatture per la prima nota, con il loro totale</summary>
        Public Function GetFirstNote(ByVal Filter As DataPLAN_SDK.Rules.Common.Contability.SearchFilter) As ContabilityFirstNoteDocumentDataTable
            ' This is the same call as GetContability, except for the table type the rows come
            ' back in.
            Return Document.GetContability(New ContabilityFirstNoteDocumentDataTable, New Data.Invoice.InvoiceDataTable, Document.SubEntityType.Invoice, String.Empty, Filter.IdPeople, Nothing)
        End Function

        ''' <summary>Registra Import come pagato della fattura</summary>
        Public Sub ContabilityTotalPayment(ByVal Id As Long, ByVal Import As Double)
            ' Import overwrites TotalPayment rather than adding to it. Recording 30 and then 50
            ' leaves 50, so a second payment has to be passed as the running sum. The change goes
            ' as EntityChangeAction.Modify, and the lambda sets only that one column of the row.
            Document.Change(New Data.Invoice.InvoiceDataTable, New Data.Invoice.Invoice_HistoryDataTable, Id, DataPLAN_SDK.Rules.Common.Entity.EntityChangeAction.Modify, Sub(r) r("TotalPayment") = Import, Nothing)
        End Sub

        ''' <summary>Le fatture non cestinate non ancora pagate del tutto, in scadenza alla loro data</summary>
        Public Function DeadlineGetList(Optional ByVal CommandConnection As CommandConnection = Nothing) As DeadlineDataTable
            ' The extra condition keeps rows paid below Total+Tax. With Total 100 and Tax 22, a
            ' TotalPayment of 100 stays (100<122), while 122 or more drops out. String.Empty
            ' stands where GetContability passes Filter.IdPeople, so no supplier Id is given here.
            ' Unlike the other contability calls, this one passes the caller's connection through.
            Return Document.GetContability(New DeadlineDataTable, New Data.Invoice.InvoiceDataTable, Document.SubEntityType.Invoice, " AND TotalPayment<Total+Tax", String.Empty, CommandConnection)
        End Function
    End Module

    Public Module Invoice_Details
        ''' <summary>
        ''' Returns the detail rows of the invoice whose Id is IdDocument.
        ''' </summary>
        Public Function GetList(ByVal IdDocument As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Data.Invoice.Invoice_DetailsDataTable
            Return Document.GetDetails(New Data.Invoice.Invoice_DetailsDataTable, IdDocument, CommandConnection)
        End Function
    End Module

    Public Module Invoice_Feature
        ''' <summary>
        ''' The result has the shared Feature_Entity_DefaultDataTable type that AddNew and Modify
        ''' take as Features, so a loaded list can be edited and passed back on save.
        ''' </summary>
        Public Function GetList(ByVal IdDocument As Long, Optional ByVal CommandConnection As CommandConnection = Nothing) As Feature_Entity_DefaultDataTable
            Return Document.FeatureGetList(New Data.Invoice.Invoice_FeatureDataTable, IdDocument, CommandConnection)
        End Function

        Public Sub UpDateFeature(Optional ByVal CommandConnection As CommandConnection = Nothing)
            ' The call is given no document Id, only the invoice and invoice-feature table types
            ' and the connection.
            Document.UpDateFeature(New Data.Invoice.InvoiceDataTable, New Data.Invoice.Invoice_FeatureDataTable, CommandConnection)
        End Sub
    End Module
End Namespace
