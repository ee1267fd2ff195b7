' Stand-in for the host's DataPLAN_SDK tables, written for this project: each table holds the
' columns that DocumentSupplierLibrary reads, writes or selects AS, and no primary key, so rows of
' several document types that share an Id are merged into one table.

Namespace DataPLAN_SDK.Data.Common

    Public Class RelationShipDataTable
        Inherits DataTable
        Public ReadOnly Property IdColumn As DataColumn = Columns.Add("Id", GetType(Long))
        Public ReadOnly Property EntityInfoColumn As DataColumn = Columns.Add("EntityInfo", GetType(String))
        Public ReadOnly Property EntityNameColumn As DataColumn = Columns.Add("EntityName", GetType(String))
        Public ReadOnly Property EntityDescriptionColumn As DataColumn = Columns.Add("EntityDescription", GetType(String))
        Public ReadOnly Property SubEntityTypeColumn As DataColumn = Columns.Add("SubEntityType", GetType(String))
        Public ReadOnly Property SubEntityDescriptionColumn As DataColumn = Columns.Add("SubEntityDescription", GetType(String))
        Public ReadOnly Property IsTrashedColumn As DataColumn = Columns.Add("IsTrashed", GetType(Boolean))
        Public ReadOnly Property ImageColumn As DataColumn = Columns.Add("Image", GetType(Image))
    End Class

    Public Class TrashDataTable
        Inherits RelationShipDataTable
    End Class

    Public Class Feature_Entity_DefaultDataTable
        Inherits DataTable
        Public ReadOnly Property IdFeatureColumn As DataColumn = Columns.Add("IdFeature", GetType(String))
        Public ReadOnly Property FeatureValueColumn As DataColumn = Columns.Add("FeatureValue", GetType(String))

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New Feature_Entity_DefaultRow(builder)
        End Function
    End Class

    Public Class Feature_Entity_DefaultRow
        Inherits DataRow
        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub
        Public Property IdFeature As String
            Get
                Return Me("IdFeature").ToString()
            End Get
            Set(ByVal value As String)
                Me("IdFeature") = value
            End Set
        End Property
        Public Property FeatureValue As String
            Get
                Return Me("FeatureValue").ToString()
            End Get
            Set(ByVal value As String)
                Me("FeatureValue") = value
            End Set
        End Property
    End Class

    Public Class ContabilityDocumentEntityNameDataTable
        Inherits DataTable
        Public ReadOnly Property EntityNameColumn As DataColumn = Columns.Add("EntityName", GetType(String))
        Public ReadOnly Property EntityDescriptionColumn As DataColumn = Columns.Add("EntityDescription", GetType(String))
        Public ReadOnly Property SubEntityTypeColumn As DataColumn = Columns.Add("SubEntityType", GetType(String))
        Public ReadOnly Property SubEntityDescriptionColumn As DataColumn = Columns.Add("SubEntityDescription", GetType(String))

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ContabilityDocumentEntityNameRow(builder)
        End Function
    End Class

    Public Class ContabilityDocumentEntityNameRow
        Inherits DataRow
        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub
        Public WriteOnly Property EntityName As String
            Set(ByVal value As String)
                Me("EntityName") = value
            End Set
        End Property
        Public WriteOnly Property EntityDescription As String
            Set(ByVal value As String)
                Me("EntityDescription") = value
            End Set
        End Property
        Public WriteOnly Property SubEntityType As String
            Set(ByVal value As String)
                Me("SubEntityType") = value
            End Set
        End Property
        Public WriteOnly Property SubEntityDescription As String
            Set(ByVal value As String)
                Me("SubEntityDescription") = value
            End Set
        End Property
    End Class

    ''' <summary>A document for the accounting: its total with tax and what has been paid.</summary>
    Public Class ContabilityDocumentDataTable
        Inherits DataTable
        Public ReadOnly Property IdColumn As DataColumn = Columns.Add("Id", GetType(Long))
        Public ReadOnly Property EntityNameColumn As DataColumn = Columns.Add("EntityName", GetType(String))
        Public ReadOnly Property SubEntityTypeColumn As DataColumn = Columns.Add("SubEntityType", GetType(String))
        Public ReadOnly Property DocumentNumberColumn As DataColumn = Columns.Add("DocumentNumber", GetType(String))
        Public ReadOnly Property DocumentDateColumn As DataColumn = Columns.Add("DocumentDate", GetType(Date))
        Public ReadOnly Property IdPeopleColumn As DataColumn = Columns.Add("IdPeople", GetType(Long))
        Public ReadOnly Property PeopleNameColumn As DataColumn = Columns.Add("PeopleName", GetType(String))
        Public ReadOnly Property DocumentTotalColumn As DataColumn = Columns.Add("DocumentTotal", GetType(Double))
        Public ReadOnly Property TotalPaymentColumn As DataColumn = Columns.Add("TotalPayment", GetType(Double))
    End Class

    Public Class ContabilityFirstNoteDocumentDataTable
        Inherits ContabilityDocumentDataTable
    End Class

    ''' <summary>A payment due: DeadlineDate is when the document falls due.</summary>
    Public Class DeadlineDataTable
        Inherits ContabilityDocumentDataTable
        Public ReadOnly Property DeadlineDateColumn As DataColumn = Columns.Add("DeadlineDate", GetType(Date))
    End Class
End Namespace

Namespace DataPLAN_SDK.Data.Security
    ''' <summary>What a user did to a document, and when.</summary>
    Public Class Security_UserActionDataTable
        Inherits DataTable
        Public ReadOnly Property UserNameColumn As DataColumn = Columns.Add("UserName", GetType(String))
        Public ReadOnly Property ActionDateColumn As DataColumn = Columns.Add("ActionDate", GetType(Date))
        Public ReadOnly Property ActionColumn As DataColumn = Columns.Add("Action", GetType(String))
        Public ReadOnly Property EntityNameColumn As DataColumn = Columns.Add("EntityName", GetType(String))
        Public ReadOnly Property SubEntityTypeColumn As DataColumn = Columns.Add("SubEntityType", GetType(String))
        Public ReadOnly Property IdEntityColumn As DataColumn = Columns.Add("IdEntity", GetType(Long))
        Public ReadOnly Property EntityInfoColumn As DataColumn = Columns.Add("EntityInfo", GetType(String))
    End Class
End Namespace
