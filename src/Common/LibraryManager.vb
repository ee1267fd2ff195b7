' Connects one document entity and its three sub-document kinds (Invoice, NC, DDT) to the host
' through IDocument, passing each request to the matching Invoice, DDT or NC rule class according
' to the sub-entity type. GetMenuItemList builds menu Value strings of the form
' "Parent\Name\<number>", and MenuItemClick matches clicks against that same format, so the two
' must be built the same way. A license value is stored in a per-entity registry key reached
' through GetRegKey. MenuItemClick and EntityModify run LicenseCheck and then the dependency check
' before opening any form. Most list methods catch exceptions and return whatever table they have
' so far, which may be empty.
Imports DocumentLibrary.Data.Common
Imports DocumentSupplierLibrary.Rules
Imports DocumentLibrary.Common
Imports DataPLAN_SDK.Data.Common
Imports DataPLAN_SDK.Data.Security
Imports DataPLAN_SDK.Rules.Security.Common

Namespace Common
Public Class LibraryManager
    Implements IDocument

    ''' <summary>
    ''' Code passed with every license check and returned unchanged by LicenseGetCode.
    ''' </summary>
    Private m_Code As String = "29438163"

    ''' <summary>
    ''' Returns a writable key under HKLM for this entity, built from the parent entity name and the
    ''' entity name. If the key is missing, it is created and seeded with an empty "License" value,
    ''' so later reads find the value. It is opened writable because LicenseCheck and
    ''' LicenseSetValue write back to it.
    ''' </summary>
    Private Function GetRegKey() As Microsoft.Win32.RegistryKey
        Dim oRegKey As Microsoft.Win32.RegistryKey

        oRegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\x-PLAN\DataPLAN\Library\" & Setting.Common.EntityNameParent & "\" & Setting.Common.EntityName, True)
        If IsNothing(oRegKey) = True Then
            oRegKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\x-PLAN\DataPLAN\Library\" & Setting.Common.EntityNameParent & "\" & Setting.Common.EntityName)
            oRegKey.SetValue("License", String.Empty)
        End If

        Return oRegKey
    End Function

#Region "IEntity"
    Public Function GetEntityName() As String Implements DocumentLibrary.Common.IDocument.GetEntityName
        Return Setting.Common.EntityName
    End Function
    Public Function GetEntityDescription() As String Implements DocumentLibrary.Common.IDocument.GetEntityDescription
        Return Setting.Common.EntityDescription
    End Function
    Public Function GetSubEntity() As System.Collections.Generic.List(Of DocumentLibrary.Common.SubEntity) Implements DocumentLibrary.Common.IDocument.GetSubEntity
        Dim oSubEntity As New List(Of DocumentLibrary.Common.SubEntity)
        ' Wraps each sub-entity type row as a SubEntity pair of type and description, in the order
        ' Document.GetSubEntityType returns them.
        For Each r As DocumentTypeDetailsRow In Document.GetSubEntityType()
            oSubEntity.Add(New DocumentLibrary.Common.SubEntity(r.SubEntityType, r.SubEntityDescription))
        Next

        Return oSubEntity
    End Function
    Public Function GetMenuItemList() As System.Collections.Generic.List(Of DataPLAN_SDK.Common.ListViewItem) Implements DocumentLibrary.Common.IDocument.GetMenuItemList
        Dim oMenuItem As New List(Of DataPLAN_SDK.Common.ListViewItem)
        ' A single group object is shared by the header item and every sub-document item, so the
        ' host shows them together under the entity's name and description.
        Dim oListViewGroup As New System.Windows.Forms.ListViewGroup(Setting.Common.EntityName, Setting.Common.EntityDescription)
        ' DBVersion comes from the database setting, while item.Version is this assembly's own version.
        Dim DBVersion As Version = Setting.DB.Version

        ' This header item carries IsLibrary and IsGroup set to True and has no sub-entity suffix
        ' in its Value. It is always added, even when the permission check below fails.
        Dim item As New DataPLAN_SDK.Common.ListViewItem
        item.Text = Setting.Common.EntityDescription
        item.Value = Setting.Common.EntityNameParent + "\" + Setting.Common.EntityName
        item.Image = My.Resources.Document_People
        item.LibraryMng = Me
        item.IsLibrary = True
        item.IsTreeNode = False
        item.IsGroup = True
        item.IsListViewItem = False
        item.Group = oListViewGroup
        item.Version = My.Application.Info.Version.ToString()
        item.DBVersion = DBVersion.ToString()
        oMenuItem.Add(item)

        ' The three sub-document entries appear only when CheckPermission passes for this entity.
        ' Otherwise the list holds just the header item.
        If CheckPermission(Setting.Common.EntityName, PermitionType.Password) = True Then

            item = New DataPLAN_SDK.Common.ListViewItem
            item.Text = Document.GetSubEntityTypeString(Document.SubEntityType.Invoice)
            ' For example, if the Invoice enum value were 1, Value would be "Parent\Name\1". That
            ' string must match the first Case in MenuItemClick for the click to open frmInvoice.
            item.Value = Setting.Common.EntityNameParent + "\" + Setting.Common.EntityName + "\" + CInt(Document.SubEntityType.Invoice).ToString()
            item.Image = My.Resources.Document_Invoice_32
            item.LibraryMng = Me
            item.IsLibrary = False
            item.IsTreeNode = False
            item.IsGroup = False
            item.IsListViewItem = True
            item.Group = oListViewGroup
            item.Version = My.Application.Info.Version.ToString()
            item.DBVersion = DBVersion.ToString()
            oMenuItem.Add(item)

            item = New DataPLAN_SDK.Common.ListViewItem
            item.Text = Document.GetSubEntityTypeString(Document.SubEntityType.NC)
            item.Value = Setting.Common.EntityNameParent + "\" + Setting.Common.EntityName + "\" + CInt(Document.SubEntityType.NC).ToString()
            item.Image = My.Resources.Document_NC_32
            item.LibraryMng = Me
            item.IsLibrary = False
            item.IsTreeNode = False
            item.IsGroup = False
            item.IsListViewItem = True
            item.Group = oListViewGroup
            item.Version = My.Application.Info.Version.ToString()
            item.DBVersion = DBVersion.ToString()
            oMenuItem.Add(item)

            item = New DataPLAN_SDK.Common.ListViewItem
            item.Text = Document.GetSubEntityTypeString(Document.SubEntityType.DDT)
            item.Value = Setting.Common.EntityNameParent + "\" + Setting.Common.EntityName + "\" + CInt(Document.SubEntityType.DDT).ToString()
            item.Image = My.Resources.Document_DDT_32
            item.LibraryMng = Me
            item.IsLibrary = False
            item.IsTreeNode = False
            item.IsGroup = False
            item.IsListViewItem = True
            item.Group = oListViewGroup
            item.Version = My.Application.Info.Version.ToString()
            item.DBVersion = DBVersion.ToString()
            oMenuItem.Add(item)
        End If

        Return oMenuItem
    End Function
    Public Function MenuItemClick(ByVal value As String) As System.Windows.Forms.Form Implements DataPLAN_SDK.Common.IEntity.MenuItemClick
        ' The license is checked first, and a form may be shown because ShowForm is True. Then the
        ' entity's dependencies are checked. If either fails, Nothing is returned and the host
        ' opens no form.
        If LicenseCheck(True) = False Then Return Nothing
        If DataPLAN_SDK.Rules.Common.Dependance.Check(Setting.Common.EntityDependance) = False Then Return Nothing

        ' The Case strings repeat the Value format from GetMenuItemList. A value that matches none
        ' of them, such as the header item's Value, falls through to Nothing.
        Select Case value
            Case Setting.Common.EntityNameParent + "\" + Setting.Common.EntityName + "\" + CInt(Document.SubEntityType.Invoice).ToString()
                Return New Forms.Invoice.frmInvoice
            Case Setting.Common.EntityNameParent + "\" + Setting.Common.EntityName + "\" + CInt(Document.SubEntityType.DDT).ToString()
                Return New Forms.DDT.frmDDT
            Case Setting.Common.EntityNameParent + "\" + Setting.Common.EntityName + "\" + CInt(Document.SubEntityType.NC).ToString()
                Return New Forms.NC.frmNC
        End Select

        Return Nothing
    End Function
    Public Sub UpDateFeature() Implements IDocument.UpDateFeature
        ' Each sub-document feature is refreshed in a fixed order, with Nothing passed as the
        ' argument.
        Invoice_Feature.UpDateFeature(Nothing)
        DDT_Feature.UpDateFeature(Nothing)
        NC_Feature.UpDateFeature(Nothing)
    End Sub
    Public Function TrashGetList() As TrashDataTable Implements IDocument.TrashGetList
        Dim otable As New TrashDataTable
        ' If Trash.GetList throws, the empty table created above is returned instead.
        Try
            otable = Trash.GetList(Nothing)
        Catch ex As Exception
        End Try

        Return otable
    End Function
    Public Sub TrashUndo(ByVal SubEntityType As Integer, ByVal id As Long) Implements IDocument.TrashUndo
        ' NC.UnTrash takes one argument fewer than the other two. An unknown type number does
        ' nothing.
        Select Case SubEntityType
            Case Document.SubEntityType.Invoice
                Invoice.UnTrash(id, Nothing, Nothing)
            Case Document.SubEntityType.DDT
                DDT.UnTrash(id, Nothing, Nothing)
            Case Document.SubEntityType.NC
                NC.UnTrash(id, Nothing)
        End Select

    End Sub
    Public Function EntityModify(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As System.Windows.Forms.DialogResult Implements IDocument.EntityModify
        ' Requests for another entity name, or for an unknown sub-entity type, return
        ' DialogResult.None without any license check.
        If EntityName = Setting.Common.EntityName Then
            If LicenseCheck(True) = False Then Return Windows.Forms.DialogResult.None
            If DataPLAN_SDK.Rules.Common.Dependance.Check(Setting.Common.EntityDependance) = False Then Return Windows.Forms.DialogResult.None

            Select Case SubEntityType
                Case Document.SubEntityType.Invoice
                    ' The DialogResult returned by the entity's own ShowEntity dialog is passed
                    ' straight back to the caller.
                    Return Invoice.ShowEntity(id)
                Case Document.SubEntityType.NC
                    Return NC.ShowEntity(id)
                Case Document.SubEntityType.DDT
                    Return DDT.ShowEntity(id)
            End Select
        End If

        Return Windows.Forms.DialogResult.None
    End Function
    Public Function EntityTrash(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As System.Windows.Forms.DialogResult Implements IDocument.EntityTrash
        ' When EntityName differs, no Return runs, so the function yields the default
        ' DialogResult, which is None.
        If EntityName = Setting.Common.EntityName Then

            Select Case SubEntityType
                Case Document.SubEntityType.Invoice
                    Return Invoice.Trash(id, Nothing, Nothing)
                Case Document.SubEntityType.NC
                    Return NC.Trash(id, Nothing)
                Case Document.SubEntityType.DDT
                    Return DDT.Trash(id, Nothing, Nothing)
                Case Else
                    Return Windows.Forms.DialogResult.None
            End Select

        End If

    End Function
    Public Sub EntityDelete(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) Implements IDocument.EntityDelete
        ' Unlike EntityModify, no license or dependency check runs before deletion. An unknown
        ' type is ignored.
        If EntityName = Setting.Common.EntityName Then

            Select Case SubEntityType
                Case Document.SubEntityType.Invoice
                    Invoice.Delete(id, Nothing)
                Case Document.SubEntityType.NC
                    NC.Delete(id, Nothing)
                Case Document.SubEntityType.DDT
                    DDT.Delete(id, Nothing)
            End Select
        End If
    End Sub
#End Region

#Region "RelationShip"
    ''' <summary>
    ''' The check is keyed on the other entity's name. When a product or supplier record with this
    ''' id is examined, the matching RelationShip check runs. Any other entity name gets the empty
    ''' table created first.
    ''' </summary>
    Public Function RelationShipCheck(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal id As Long) As DataPLAN_SDK.Data.Common.RelationShipDataTable Implements IDocument.RelationShipCheck
        Dim otable As New RelationShipDataTable

        Select Case EntityName
            Case ProductLibrary.Rules.Setting.Common.EntityName
                otable = DocumentSupplierLibrary.Rules.RelationShip.CheckProductLibrary(id, Nothing)
            Case PeopleSupplierLibrary.Rules.Setting.Common.EntityName
                otable = DocumentSupplierLibrary.Rules.RelationShip.CheckSupplierLibrary(id, Nothing)
        End Select

        Return otable
    End Function
#End Region

#Region "Contability"
    Public Function ContabilityDocumentEntityNameGetList(ByVal IdFlow As DataPLAN_SDK.Rules.Common.Contability.Flow, ByVal PeopleEntityName As String) As DataPLAN_SDK.Data.Common.ContabilityDocumentEntityNameDataTable Implements IDocument.ContabilityDocumentEntityNameGetList
        Dim otable As New ContabilityDocumentEntityNameDataTable
        Dim row As ContabilityDocumentEntityNameRow

        ' Only the supplier people entity gets a row, and only for the Run or Collection flow. In
        ' that case one Invoice row is added, with SubEntityType stored as the text of its enum
        ' number.
        If PeopleEntityName = PeopleSupplierLibrary.Rules.Setting.Common.EntityName Then
            If (IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Run Or IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Collection) And PeopleEntityName = PeopleSupplierLibrary.Rules.Setting.Common.EntityName Then
                row = otable.NewRow

                row.EntityName = Setting.Common.EntityName
                row.EntityDescription = Setting.Common.EntityDescription
                row.SubEntityType = CInt(Document.SubEntityType.Invoice).ToString()
                row.SubEntityDescription = Setting.Common.EntityDescription + ": " + Document.GetSubEntityTypeString(Document.SubEntityType.Invoice)

                otable.Rows.Add(row)
            End If
        End If

        Return otable
    End Function
    Public Function ContabilityDocumentGetList(ByVal filter As DataPLAN_SDK.Rules.Common.Contability.SearchFilter) As DataPLAN_SDK.Data.Common.ContabilityDocumentDataTable Implements IDocument.ContabilityDocumentGetList
        Dim otable As New ContabilityDocumentDataTable

        ' Empty filter fields act as wildcards. For example, EntityName "", PeopleEntityName "",
        ' SubEntityType "" and IdFlow Run pass every test, and the invoice rows are merged.
        If filter.EntityName = String.Empty Or filter.EntityName = Setting.Common.EntityName Then
            If filter.PeopleEntityName = String.Empty Or filter.PeopleEntityName = PeopleSupplierLibrary.Rules.Setting.Common.EntityName Then
                ' OrElse makes the numeric comparison run only when SubEntityType is non-empty.
                ' With a plain Or, an empty string would also be compared against the number.
                If (filter.SubEntityType = String.Empty OrElse filter.SubEntityType = CInt(Document.SubEntityType.Invoice)) And (filter.IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Run OrElse filter.IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Collection) Then
                    Try
                        ' If Invoice.GetContability throws, the table stays empty rather than the
                        ' error reaching the caller.
                        otable.Merge(Invoice.GetContability(filter))
                    Catch ex As Exception
                    End Try
                End If
            End If
        End If

        Return otable
    End Function
    Public Function ContabilityFirstNoteDocumentGetList(ByVal filter As DataPLAN_SDK.Rules.Common.Contability.SearchFilter) As DataPLAN_SDK.Data.Common.ContabilityFirstNoteDocumentDataTable Implements IDocument.ContabilityFirstNoteDocumentGetList
        Dim otable As New ContabilityFirstNoteDocumentDataTable

        If filter.EntityName = String.Empty Or filter.EntityName = Setting.Common.EntityName Then
            If filter.PeopleEntityName = String.Empty Or filter.PeopleEntityName = PeopleSupplierLibrary.Rules.Setting.Common.EntityName Then

                ' Invoice and NC each have their own condition and their own Try. A failure in one
                ' still leaves the other's first-note rows in the merged table.
                If (filter.SubEntityType = String.Empty OrElse filter.SubEntityType = CInt(Document.SubEntityType.Invoice)) And (filter.IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Run OrElse filter.IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Collection) Then
                    Try
                        otable.Merge(Invoice.GetFirstNote(filter))
                    Catch ex As Exception
                    End Try
                End If

                If (filter.SubEntityType = String.Empty OrElse filter.SubEntityType = CInt(Document.SubEntityType.NC)) And (filter.IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Run OrElse filter.IdFlow = DataPLAN_SDK.Rules.Common.Contability.Flow.Collection) Then
                    Try
                        otable.Merge(NC.GetFirstNote(filter))
                    Catch ex As Exception
                    End Try
                End If

            End If
        End If

        Return otable
    End Function
    Public Sub ContabilityTotalPayment(ByVal IdDocument As Integer, ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal Import As Double) Implements IDocument.ContabilityTotalPayment
        If EntityName = Setting.Common.EntityName Then
            ' Only invoices take part in payment totals. Import is passed on unchanged as the
            ' amount, and other types are ignored.
            Select Case SubEntityType
                Case Document.SubEntityType.Invoice
                    Invoice.ContabilityTotalPayment(IdDocument, Import)
            End Select
        End If
    End Sub
    Public Function DeadlineGetList() As DataPLAN_SDK.Data.Common.DeadlineDataTable Implements IDocument.DeadlineGetList
        ' Deadlines come only from invoices, with no filter applied.
        Return Invoice.DeadlineGetList(Nothing)
    End Function
#End Region

#Region "License"
    Public Function LicenseGetNumber() As String Implements DataPLAN_SDK.Common.IEntity.LicenseGetNumber
        ' GetRegKey has already created the value if it was missing, so a first call returns the
        ' empty seed rather than failing on a missing key.
        Dim regkey As Microsoft.Win32.RegistryKey = GetRegKey()
        Return regkey.GetValue("License")
    End Function
    Public Function LicenseCheck(ByVal ShowForm As Boolean) As Boolean Implements DataPLAN_SDK.Common.IEntity.LicenseCheck
        Dim regkey As Microsoft.Win32.RegistryKey = GetRegKey()
        ' The stored value is passed to the toolkit's License.Check together with m_Code and the
        ' entity description. ShowForm decides whether the check may show its form.
        Dim license As String = regkey.GetValue("License")

        If xPlanToolkit.Windows.Security.License.Check(license, m_Code, Setting.Common.EntityDescription, ShowForm) = True Then
            ' After a successful check, the license variable is written back to the registry
            ' value. A failed check writes nothing.
            regkey.SetValue("License", license)
            Return True
        Else : Return False
        End If
    End Function
    Public Function LicenseSetValue(ByVal entityName As String, ByVal license As String) As Boolean Implements DataPLAN_SDK.Common.IEntity.LicenseSetValue
        Try
            If entityName = Setting.Common.EntityName Then
                Dim regkey As Microsoft.Win32.RegistryKey = GetRegKey()
                ' The candidate key is validated with no form shown before it is stored. An
                ' invalid key returns False and leaves the stored value untouched, although
                ' GetRegKey above may already have created the registry key.
                If xPlanToolkit.Windows.Security.License.Check(license, m_Code, Setting.Common.EntityDescription, False) = True Then
                    regkey.SetValue("License", license)
                    Return True
                Else : Return False
                End If
            End If

            ' Another entity name returns False, and so does any exception thrown while opening
            ' the key or checking the license.
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function LicenseGetCode() As String Implements DataPLAN_SDK.Common.IEntity.LicenseGetCode
        Return m_Code
    End Function
#End Region

#Region "Document"
    Public Function GetTabPageOptions() As System.Windows.Forms.TabPage Implements DocumentLibrary.Common.IDocument.GetTabPageOptions
        ' No options page is supplied for this entity.
        Return Nothing
    End Function
    Public Function DocumentGetLastNumber(ByVal SubEntityType As Integer, ByVal Year As Short) As Short Implements DocumentLibrary.Common.IDocument.DocumentGetLastNumber
        ' Only Invoice and DDT have numbering. For NC or any other number, no Return runs and the
        ' function yields 0.
        Select Case SubEntityType
            Case Document.SubEntityType.Invoice
                Return Invoice.GetLastNumber(Year, Nothing)
            Case Document.SubEntityType.DDT
                Return DDT.GetLastNumber(Year, Nothing)
        End Select
    End Function
    Public Function DocumentIsNumberPresent(ByVal SubEntityType As Integer, ByVal Number As Short, ByVal Year As Short, ByVal Id As Long) As Boolean Implements DocumentLibrary.Common.IDocument.DocumentIsNumberPresent
        ' For NC or any other type, no Return runs, so the function yields False and the number is
        ' treated as not present.
        Select Case SubEntityType
            Case Document.SubEntityType.Invoice
                Return Invoice.IsNumberPresent(Number, Year, Id, Nothing)
            Case Document.SubEntityType.DDT
                Return DDT.IsNumberPresent(Number, Year, Id, Nothing)
        End Select
    End Function
    Public Function DocumentGetList(ByVal Filter As DocumentLibrary.Rules.Common.Document.SearchFilter) As DocumentLibrary.Data.Common.DocumentDataTable Implements DocumentLibrary.Common.IDocument.DocumentGetList
        Dim oTable As New DocumentDataTable

        ' As in the accounting lists, an empty EntityName, PeopleEntityName or SubEntityType
        ' matches everything. An empty SubEntityType merges all three kinds in the order Invoice,
        ' DDT, NC.
        If Filter.EntityName = String.Empty Or Filter.EntityName = Setting.Common.EntityName Then
            If Filter.PeopleEntityName = String.Empty Or Filter.PeopleEntityName = PeopleSupplierLibrary.Rules.Setting.Common.EntityName Then
                ' A single Try covers all three merges. If DDT.GetDocuments throws, the invoice
                ' rows already merged are kept, but NC is never queried.
                Try
                    If Filter.SubEntityType = String.Empty OrElse Filter.SubEntityType = Document.SubEntityType.Invoice Then oTable.Merge(Invoice.GetDocuments(Filter))
                    If Filter.SubEntityType = String.Empty OrElse Filter.SubEntityType = Document.SubEntityType.DDT Then oTable.Merge(DDT.GetDocuments(Filter))
                    If Filter.SubEntityType = String.Empty OrElse Filter.SubEntityType = Document.SubEntityType.NC Then oTable.Merge(NC.GetDocuments(Filter))
                Catch ex As Exception
                End Try
            End If
        End If

        Return oTable
    End Function
    ''' <summary>
    ''' Change notifications are accepted and no action is taken.
    ''' </summary>
    Public Sub DocumentChange(ByVal EntityName As String, ByVal SubEntityType As Integer, ByVal IdDocument As Long, ByVal OwnerDocumentId As Long, ByVal Action As DataPLAN_SDK.Rules.Common.Entity.EntityChangeAction) Implements DocumentLibrary.Common.IDocument.DocumentChange
    End Sub
    Public Function DocumentGetType(ByVal PeopleEntityName As String) As DocumentLibrary.Data.Common.DocumentTypeDetailsDataTable Implements DocumentLibrary.Common.IDocument.DocumentGetType
        Dim otable As New DocumentTypeDetailsDataTable
        Dim row As DocumentTypeDetailsRow

        ' The three document types are offered only to the supplier people entity. Any other name
        ' gets an empty table.
        If PeopleEntityName = PeopleSupplierLibrary.Rules.Setting.Common.EntityName Then
            row = otable.NewRow
            row.EntityName = Setting.Common.EntityName
            row.SubEntityType = Document.SubEntityType.Invoice
            ' The description combines the entity description and the sub-type text, for example
            ' "<EntityDescription>: <Invoice text>".
            row.SubEntityDescription = Setting.Common.EntityDescription + ": " + Document.GetSubEntityTypeString(Document.SubEntityType.Invoice)
            otable.Rows.Add(row)

            row = otable.NewRow
            row.EntityName = Setting.Common.EntityName
            row.SubEntityType = Document.SubEntityType.DDT
            row.SubEntityDescription = Setting.Common.EntityDescription + ": " + Document.GetSubEntityTypeString(Document.SubEntityType.DDT)
            otable.Rows.Add(row)

            row = otable.NewRow
            row.EntityName = Setting.Common.EntityName
            row.SubEntityType = Document.SubEntityType.NC
            row.SubEntityDescription = Setting.Common.EntityDescription + ": " + Document.GetSubEntityTypeString(Document.SubEntityType.NC)
            otable.Rows.Add(row)
        End If

        Return otable
    End Function
    Public Function HystoryGetList(ByVal HistoryUsername As String, ByVal HistoryDateFrom As Date, ByVal HistoryDateTo As Date) As DataPLAN_SDK.Data.Security.Security_UserActionDataTable Implements DocumentLibrary.Common.IDocument.HystoryGetList
        Dim oTable As New Security_UserActionDataTable

        ' History is merged in the order DDT, Invoice, NC inside one Try. An exception from one
        ' source skips every source after it but keeps the rows already merged.
        Try
            oTable.Merge(DDT.GetHistoryList(HistoryUsername, HistoryDateFrom, HistoryDateTo))
            oTable.Merge(Invoice.GetHistoryList(HistoryUsername, HistoryDateFrom, HistoryDateTo))
            oTable.Merge(NC.GetHistoryList(HistoryUsername, HistoryDateFrom, HistoryDateTo))
        Catch ex As Exception
        End Try

        Return oTable
    End Function
#End Region
End Class
End Namespace
