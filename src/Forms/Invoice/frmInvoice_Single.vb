' Edits one supplier invoice: its header, product lines, features and history. An id of 0 starts a
' blank invoice with the entity's default features. A positive id loads everything through Fill.
' Lines live in the product grid DG as a ProductDataTable. Fill and btnDDT_Click convert invoice
' or DDT detail rows into product rows, and btnSave_Click converts them back into Invoice_Details
' rows. Save sends header, lines, features, owner id and the DDT ids gathered by btnDDT_Click to
' AddNew or Modify, then closes with OK. Choosing a supplier points DG at that supplier.
Imports DataPLAN_SDK.Rules.DataAccess
Imports DocumentSupplierLibrary.Rules
Imports DataPLAN_SDK.Rules
Imports ProductLibrary.Rules

Namespace Forms.Invoice
Public Class frmInvoice_Single

#Region " Members "

    ''' <summary>
    ''' m_Id is 0 until a new invoice is first saved, after which it holds the id AddNew returned.
    ''' </summary>
    Private m_Id As Int64
    Private m_Id_Details As Int64
    Private m_OwnerDocumentId As Int64
    ' The DDTs taken into this invoice, closed when it is saved.
    Private m_DDTIds As New List(Of Long)

#End Region

#Region " Properties "

    ''' <summary>
    ''' Stays 0 for an invoice that has not been saved.
    ''' </summary>
    Public ReadOnly Property Id() As Int64
        Get
            Return m_Id
        End Get
    End Property

    ''' <summary>
    ''' Write Only
    ''' </summary>
    ''' <value></value>
    ''' <remarks>
    ''' Per specificare il fornitore per il quale cercare
    ''' </remarks>
    Public WriteOnly Property IdPeople() As Int64
        Set(ByVal value As Int64)
            cmbPeople.SelectedValue = value
        End Set
    End Property

    ''' <summary>
    ''' Write Only
    ''' </summary>
    ''' <value></value>
    ''' <remarks>
    ''' Per specificare la Reference della fattura
    ''' </remarks>
    Public WriteOnly Property Reference() As String
        Set(ByVal value As String)
            txtReference.Text = value
        End Set
    End Property

#End Region

#Region " Construnctor "

    ''' <summary>
    ''' An id of 0 creates a new invoice. OwnerDocumentId is passed unchanged to AddNew or Modify.
    ''' </summary>
    Public Sub New(ByVal id As Int64, Optional ByVal OwnerDocumentId As Int64 = 0)
        InitializeComponent()

        ' The reference box follows the casing set in the SDK's settings.
        Me.txtReference.CharacterCasing = DataPLAN_SDK.Rules.Setting.Common.CharacterCasing
        Me.Text = DocumentSupplierLibrary.Rules.Setting.Common.EntityDescription

        ' se passato l'id (0 default) la funzione GetSingle lo utilizzerà come filtro di ricerca del documento nella tabella
        ' altrimenti verrà creato un nuovo documento

        m_Id = id
        m_OwnerDocumentId = OwnerDocumentId

        ' The title is built after Fill because it reads the document number and date that Fill
        ' loads.
        If m_Id > 0 Then
            Fill()

            Me.Text = DocumentSupplierLibrary.Rules.Setting.Common.EntityDescription & "-" & DocumentSupplierLibrary.Rules.Document.GetSubEntityTypeString(DocumentSupplierLibrary.Rules.Document.SubEntityType.Invoice) & ": modifica - n. " & txtDocumentNumber.Text & " del " & cmbDocumentDate.Value

            ' Permissions
            If Not DataPLAN_SDK.Rules.Security.Common.CheckPermission(DataPLAN_SDK.Rules.Security.Common.Entity_Security, DataPLAN_SDK.Rules.Security.Common.PermitionType.Read) Then
                ' History is shown only to users with Read permission on the security entity.
                Me.TabControl.TabPages.Remove(TabPageHistory)
            End If
        Else
            Me.Text = DocumentSupplierLibrary.Rules.Setting.Common.EntityDescription & "-" & DocumentSupplierLibrary.Rules.Document.GetSubEntityTypeString(DocumentSupplierLibrary.Rules.Document.SubEntityType.Invoice) & ": nuovo"

            ' A new invoice has no history, so its tab is always removed.
            Me.TabControl.TabPages.Remove(TabPageHistory)

            ' Product
            Me.DG.IdSupplier = CInt(cmbPeople.SelectedValue)

            ' Objects
            GV_Feature.Features = DataPLAN_SDK.Rules.Common.Feature_Entity_Default.GetList(DocumentSupplierLibrary.Rules.Setting.Common.EntityName, Nothing)
        End If

        ' The supplier combo takes focus, whether the invoice is new or loaded.
        cmbPeople.Focus()
    End Sub

#End Region

#Region " Form "

    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Yes runs the save handler, which asks for confirmation again. No discards the form
            ' without saving, and Cancel leaves it open.
            Select Case xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Salvare le modifiche?", "Uscita...", MessageBoxButtons.YesNoCancel, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Question)
                Case MsgBoxResult.Yes
                    btnSave_Click(btnSave, EventArgs.Empty)

                Case MsgBoxResult.Cancel
                    ' Non faccio nulla

                Case MsgBoxResult.No
                    Me.Dispose()
            End Select
        End If
    End Sub

#End Region

#Region " Function "

    ''' <summary>
    ''' Loads header, lines, history and features for m_Id. If GetSingle returns no row, indexing
    ''' (0) throws, and the error is shown in the message box.
    ''' </summary>
    Private Sub Fill()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim objData As Data.Invoice.InvoiceRow = DocumentSupplierLibrary.Rules.Invoice.GetSingle(m_Id, Nothing)(0)

            txtDocumentNumber.Text = objData.DocumentNumber
            cmbDocumentDate.Value = objData.DocumentDate

            txtReference.Text = objData.Reference

            cmbPeople.SelectedValue = objData.IdPeople
            Me.DG.IdSupplier = objData.IdPeople

            Dim objDetailsTable As Data.Invoice.Invoice_DetailsDataTable = DocumentSupplierLibrary.Rules.Invoice_Details.GetList(m_Id)
            Dim objProductTable As ProductLibrary.Data.Product.ProductDataTable = New ProductLibrary.Data.Product.ProductDataTable
            Dim objProduct As ProductLibrary.Data.Product.ProductRow

            ' Each detail row becomes a product row. For example, Price 10 and Quantity 3 give
            ' Total 30, and with IVA 22 TotalIva is 30 * 1.22 = 36.6.
            For Each rowDetail As Data.Invoice.Invoice_DetailsRow In objDetailsTable
                objProduct = objProductTable.NewProductRow
                objProduct.Id = rowDetail.IdProduct
                objProduct.Code = rowDetail.Code
                objProduct.Description = rowDetail.Description
                objProduct.Iva = rowDetail.IVA
                objProduct.Price = rowDetail.Price
                objProduct.Quantity = rowDetail.Quantity
                objProduct.Total = rowDetail.Price * rowDetail.Quantity
                objProduct.TotalIva = objProduct.Total * (rowDetail.IVA / 100 + 1)
                objProductTable.Rows.Add(objProduct)
            Next
            Me.DG.DataSource = objProductTable

            ' History rows fill DGW, and its first row is selected when there is one.
            Dim objHistoryTable As Data.Invoice.Invoice_HistoryDataTable = DocumentSupplierLibrary.Rules.Invoice.GetHistoryList(m_Id)

            DGW.DataSource = objHistoryTable

            If DGW.RowCount > 0 Then
                DGW.Rows(0).Selected = True
            End If

            ' A loaded invoice shows its own feature values, not the entity defaults.
            GV_Feature.Features = DocumentSupplierLibrary.Rules.Invoice_Feature.GetList(m_Id, Nothing)

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region " ToolStrip "

    ''' <summary>
    ''' Passes 0, the id this form's constructor treats as a new invoice.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        DocumentSupplierLibrary.Rules.Invoice.ShowEntity(0)
    End Sub

    ''' <summary>
    ''' Nothing is written unless the user confirms. Any error is shown, and the form stays open.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Sei sicuro?", Me.Text, MessageBoxButtons.YesNo, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Question) = System.Windows.Forms.DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor

                ' Header row; Id is m_Id, which is 0 for a new invoice.
                Dim objData As New Data.Invoice.InvoiceDataTable
                Dim objRow As Data.Invoice.InvoiceRow = objData.NewInvoiceRow
                objRow.Id = m_Id
                objRow.DocumentNumber = txtDocumentNumber.Text
                objRow.DocumentDate = CDate(cmbDocumentDate.Text)
                objRow.IdPeople = CLng(cmbPeople.SelectedValue)
                objRow.PeopleName = cmbPeople.SelectedName
                objRow.Reference = txtReference.Text
                objData.Rows.Add(objRow)

                Dim objDetailsTable As New Data.Invoice.Invoice_DetailsDataTable
                Dim objDetailsRow As Data.Invoice.Invoice_DetailsRow
                ' Product rows are copied back into detail rows. TotalIva is not carried over,
                ' while Total is copied as it stands in the grid.
                For Each r As ProductLibrary.Data.Product.ProductRow In Me.DG.DataSource
                    objDetailsRow = objDetailsTable.NewInvoice_DetailsRow
                    objDetailsRow.IdDocument = m_Id
                    objDetailsRow.IdProduct = r.Id

                    objDetailsRow.Code = r.Code
                    objDetailsRow.Description = r.Description
                    objDetailsRow.IVA = r.Iva
                    objDetailsRow.Price = r.Price
                    objDetailsRow.Quantity = r.Quantity
                    objDetailsRow.Total = r.Total

                    objDetailsTable.Rows.Add(objDetailsRow)
                Next

                ' A positive m_Id means the invoice already exists. Otherwise AddNew's returned id
                ' is kept, so a later save in this form calls Modify.
                If m_Id > 0 Then
                    DocumentSupplierLibrary.Rules.Invoice.Modify(objData, objDetailsTable, GV_Feature.Features, m_OwnerDocumentId, Nothing, m_DDTIds)
                Else
                    m_Id = DocumentSupplierLibrary.Rules.Invoice.AddNew(objData, objDetailsTable, GV_Feature.Features, m_OwnerDocumentId, Nothing, m_DDTIds)
                End If

                ' Setting OK closes the modal form, and the list form reloads its grid.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK

            End If
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' DDT lines are appended to the lines already in DG. Nothing changes if the picker is
    ''' cancelled.
    ''' </summary>
    Private Sub btnDDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDDT.Click
        Try
            ' Only the open DDTs of the chosen supplier are listed; the lines of those picked are
            ' added to the invoice.
            With New Forms.Invoice.frmDDTForInvoice(CLng(cmbPeople.SelectedValue))
                If .ShowDialog = DialogResult.OK Then
                    Dim objProductTable As ProductLibrary.Data.Product.ProductDataTable = Me.DG.DataSource
                    Dim objProduct As ProductLibrary.Data.Product.ProductRow
                    For Each IdDDT As Long In .Ids
                        ' A DDT already taken in this form is skipped, so its lines are never
                        ' added twice. Its id is recorded once for Save.
                        If m_DDTIds.Contains(IdDDT) Then Continue For
                        m_DDTIds.Add(IdDDT)
                        ' Each DDT detail becomes a product row with the same Total and TotalIva
                        ' arithmetic as Fill.
                        For Each rowDetail As Data._DDT.DDT_DetailsRow In DocumentSupplierLibrary.Rules.DDT_Details.GetList(IdDDT)
                            objProduct = objProductTable.NewProductRow
                            objProduct.Id = rowDetail.IdProduct
                            objProduct.Code = rowDetail.Code
                            objProduct.Description = rowDetail.Description
                            objProduct.Iva = rowDetail.IVA
                            objProduct.Price = rowDetail.Price
                            objProduct.Quantity = rowDetail.Quantity
                            objProduct.Total = rowDetail.Price * rowDetail.Quantity
                            objProduct.TotalIva = objProduct.Total * (rowDetail.IVA / 100 + 1)
                            objProductTable.Rows.Add(objProduct)
                        Next
                    Next
                End If
            End With
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

#End Region

#Region " cmbPeople "

    ''' <summary>
    ''' Looks up the selected supplier to show its address and to point DG at its id. Any lookup
    ''' error is shown and the previous values are kept.
    ''' </summary>
    Private Sub cmbPeople_SelectedIndexChanged(ByVal e As System.EventArgs) _
                            Handles cmbPeople.SelectedIndexChanged
        Try
            Dim s As PeopleSupplierLibrary.Data.People.EntityDataTable = PeopleSupplierLibrary.Rules.Entity.GetSingle(CLng(cmbPeople.SelectedValue), Nothing)
            If s.Rows.Count > 0 Then
                lblPeopleAddress.Text = CStr(s.Rows(0)(s.AddressCompleteColumn))
                Me.DG.IdSupplier = CInt(s.Rows(0)(s.IdColumn))
            Else
                ' When no supplier row is found, DG gets 0 as its supplier id.
                Me.DG.IdSupplier = 0
            End If
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

#End Region

End Class
End Namespace
