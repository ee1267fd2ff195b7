' Stand-in for the host's DocumentLibrary, written for this project: the interface through which
' the host calls a document library, and the tables it hands over, with only the members that
' DocumentSupplierLibrary uses.

Namespace DocumentLibrary.Common
    Public Class SubEntity
        Public ReadOnly SubEntityType As Integer
        Public ReadOnly SubEntityDescription As String

        Public Sub New(ByVal SubEntityType As Integer, ByVal SubEntityDescription As String)
            Me.SubEntityType = SubEntityType
            Me.SubEntityDescription = SubEntityDescription
        End Sub
    End Class

    Public Interface IDocument
        Inherits DataPLAN_SDK.Common.IEntity
        Function GetEntityName() As String
        Function GetEntityDescription() As String
        Function GetSubEntity() As List(Of SubEntity)
        Function GetMenuItemList() As List(Of DataPLAN_SDK.Common.ListViewItem)
        Sub UpDateFeature()
        Function TrashGetList() As DataPLAN_SDK.Data.Common.TrashDataTable
        Sub TrashUndo(ByVal SubEntityType As Integer, ByVal id As Long)
        Function EntityModify(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As DialogResult
        Function EntityTrash(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As DialogResult
        Sub EntityDelete(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long)
        Function RelationShipCheck(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As DataPLAN_SDK.Data.Common.RelationShipDataTable
        Function ContabilityDocumentEntityNameGetList(ByVal IdFlow As DataPLAN_SDK.Rules.Common.Contability.Flow, ByVal PeopleEntityName As String) As DataPLAN_SDK.Data.Common.ContabilityDocumentEntityNameDataTable
        Function ContabilityDocumentGetList(ByVal filter As DataPLAN_SDK.Rules.Common.Contability.SearchFilter) As DataPLAN_SDK.Data.Common.ContabilityDocumentDataTable
        Function ContabilityFirstNoteDocumentGetList(ByVal filter As DataPLAN_SDK.Rules.Common.Contability.SearchFilter) As DataPLAN_SDK.Data.Common.ContabilityFirstNoteDocumentDataTable
        Sub ContabilityTotalPayment(ByVal IdDocument As Integer, ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal Import As Double)
        Function DeadlineGetList() As DataPLAN_SDK.Data.Common.DeadlineDataTable
        Function GetTabPageOptions() As TabPage
        Function DocumentGetLastNumber(ByVal SubEntityType As Integer, ByVal Year As Short) As Short
        Function DocumentIsNumberPresent(ByVal SubEntityType As Integer, ByVal Number As Short, ByVal Year As Short, ByVal Id As Long) As Boolean
        Function DocumentGetList(ByVal Filter As Rules.Common.Document.SearchFilter) As Data.Common.DocumentDataTable
        Sub DocumentChange(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal IdDocument As Long, ByVal OwnerDocumentId As Long, ByVal Action As DataPLAN_SDK.Rules.Common.Entity.EntityChangeAction)
        Function DocumentGetType(ByVal PeopleEntityName As String) As Data.Common.DocumentTypeDetailsDataTable
        Function HystoryGetList(ByVal HistoryUsername As String, ByVal HistoryDateFrom As Date, ByVal HistoryDateTo As Date) As DataPLAN_SDK.Data.Security.Security_UserActionDataTable
    End Interface
End Namespace

Namespace DocumentLibrary.Rules.Common
    Public Class Document
        ''' <summary>Empty fields mean any.</summary>
        Public Class SearchFilter
            Public EntityName As String = String.Empty
            Public PeopleEntityName As String = String.Empty
            Public SubEntityType As String = String.Empty
            Public IdPeople As String = String.Empty
        End Class
    End Class
End Namespace

Namespace DocumentLibrary.Data.Common
    Public Class DocumentDataTable
        Inherits DataTable
        Public ReadOnly Property IdColumn As DataColumn = Columns.Add("Id", GetType(Long))
        Public ReadOnly Property EntityNameColumn As DataColumn = Columns.Add("EntityName", GetType(String))
        Public ReadOnly Property SubEntityTypeColumn As DataColumn = Columns.Add("SubEntityType", GetType(String))
        Public ReadOnly Property DocumentNumberColumn As DataColumn = Columns.Add("DocumentNumber", GetType(String))
        Public ReadOnly Property DocumentDateColumn As DataColumn = Columns.Add("DocumentDate", GetType(Date))
        Public ReadOnly Property IdPeopleColumn As DataColumn = Columns.Add("IdPeople", GetType(Long))
        Public ReadOnly Property PeopleNameColumn As DataColumn = Columns.Add("PeopleName", GetType(String))
        Public ReadOnly Property TotalColumn As DataColumn = Columns.Add("Total", GetType(Double))
    End Class

    Public Class DocumentTypeDetailsDataTable
        Inherits DataTable
        Implements IEnumerable
        Public ReadOnly Property EntityNameColumn As DataColumn = Columns.Add("EntityName", GetType(String))
        Public ReadOnly Property SubEntityTypeColumn As DataColumn = Columns.Add("SubEntityType", GetType(Integer))
        Public ReadOnly Property SubEntityDescriptionColumn As DataColumn = Columns.Add("SubEntityDescription", GetType(String))

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New DocumentTypeDetailsRow(builder)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function
    End Class

    Public Class DocumentTypeDetailsRow
        Inherits DataRow
        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub
        Public Property EntityName As String
            Get
                Return CStr(Me("EntityName"))
            End Get
            Set(ByVal value As String)
                Me("EntityName") = value
            End Set
        End Property
        Public Property SubEntityType As Integer
            Get
                Return CInt(Me("SubEntityType"))
            End Get
            Set(ByVal value As Integer)
                Me("SubEntityType") = value
            End Set
        End Property
        Public Property SubEntityDescription As String
            Get
                Return CStr(Me("SubEntityDescription"))
            End Get
            Set(ByVal value As String)
                Me("SubEntityDescription") = value
            End Set
        End Property
    End Class
End Namespace
