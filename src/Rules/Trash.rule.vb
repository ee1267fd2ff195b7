Imports DataPLAN_SDK.Rules.DataAccess
Imports DataPLAN_SDK.Data.Common

Namespace Rules
    ''' <summary>
    ''' Il cestino: the trashed documents of the three kinds, in rows built as RelationShip builds
    ''' them.
    ''' </summary>
    Public Module Trash
        ''' <summary>
        ''' Runs the three per-kind reads with the one cc that Document.Run passes and merges them
        ''' into one table. The order is invoices, then credit notes, then DDTs, each tagged with
        ''' its SubEntityType and its resource image.
        ''' </summary>
        Friend Function GetList(Optional ByVal CommandConnection As CommandConnection = Nothing) As TrashDataTable
            Return Document.Run(CommandConnection, Function(cc)
                                                       Dim ResultDT As New TrashDataTable
                                                       ResultDT.Merge(GetList(New Data.Invoice.InvoiceDataTable, Document.SubEntityType.Invoice, My.Resources.Resources.Document_Invoice, cc))
                                                       ResultDT.Merge(GetList(New Data.NC.NCDataTable, Document.SubEntityType.NC, My.Resources.Resources.Document_NC, cc))
                                                       ResultDT.Merge(GetList(New Data._DDT.DDTDataTable, Document.SubEntityType.DDT, My.Resources.Resources.Document_DDT, cc))
                                                       Return ResultDT
                                                   End Function)
        End Function

        Private Function GetList(ByVal Table As DataTable, ByVal Type As Document.SubEntityType, ByVal Image As Image, ByVal cc As CommandConnection) As TrashDataTable
            Dim TrashDT As New TrashDataTable
            ' The & operators concatenate inside the SQL, so an invoice numbered 12 gets
            ' EntityInfo "DocumentDate - 12 - PeopleName" with its own values filled in. Each
            ' alias is a column Caption, which .NET sets to the ColumnName when no caption is
            ' given, so the selected names match the table's columns.
            Dim SQL As String = "Select Id, DocumentDate&' - '&DocumentNumber&' - '&PeopleName AS " & TrashDT.EntityInfoColumn.Caption & _
                ", ? AS " & TrashDT.EntityNameColumn.Caption & _
                ", ? AS " & TrashDT.EntityDescriptionColumn.Caption & _
                ", ? AS " & TrashDT.SubEntityTypeColumn.Caption & _
                ", ? AS " & TrashDT.SubEntityDescriptionColumn.Caption & _
                ", IsTrashed AS " & TrashDT.IsTrashedColumn.Caption & _
                " FROM " & Table.TableName & " WHERE IsTrashed=?"
            ' The ? marks bind by position: EntityName, EntityDescription, the type's number as
            ' text, its description, and then True for IsTrashed=?, so only trashed rows come
            ' back. Reordering either the SQL or these arguments breaks the mapping.
            TrashDT = cmdSelect(TrashDT, SQL, cc, Setting.Common.EntityName, Setting.Common.EntityDescription, CInt(Type).ToString(), Document.GetSubEntityTypeString(Type), True)
            ' The image is not part of the SQL. FillImage gets the Image column's caption and this
            ' kind's image after the select.
            xPlanToolkit.Common.Utility.FillImage(TrashDT, TrashDT.ImageColumn.Caption, Image)
            Return TrashDT
        End Function
    End Module
End Namespace
