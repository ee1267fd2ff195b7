' Delivery notes (DDT): the list, the editor, the default features, and the rules beneath them.
Imports DocumentSupplierLibrary.Forms.DDT
Imports DocumentSupplierLibrary.Rules
Imports xPlanToolkit.Windows.Form.MessageBox

''' <summary>
''' Each test starts from the empty archive built by ArchiveTest, with every message box answering
''' Yes.
''' </summary>
Public Class DDTTests
    Inherits ArchiveTest

    <Fact>
    Public Sub List_window_counts_searches_and_trashes_DDTs()
        AddDDT("1", #1/10/2026#, 1, {10, 10.0, 2, 22})
        Dim b As Long = AddDDT("2", #1/11/2026#, 2, {11, 5.0, 1, 22})
        ' The third DDT is trashed, so the count of 2 shows that the list leaves trashed documents
        ' out.
        Rules.DDT.Trash(AddDDT("3", #1/12/2026#, 2, {11, 5.0, 1, 22}))
        Dim frm As frmDDT = Shown(New frmDDT)
        Assert.Equal("Trovati: 2", frm.lblRowCount.Text)

        ' The search window opens modally from the list button; picking supplier 2 leaves only b,
        ' since the other DDT of supplier 2 is trashed, and b becomes the current row whose id
        ' frm.Id reports.
        Dim seen = OnDialog(Of frmDDT_SearchFilter)(Sub() frm.btnList.PerformClick(), Sub(d)
                                                                             d.cmbPeople.SelectedValue = 2L
                                                                             d.btnOK.PerformClick()
                                                                         End Sub)
        Assert.NotNull(seen)
        Assert.Equal("Trovati: 1", frm.lblRowCount.Text)
        Assert.Equal(b, frm.Id)

        ' A user without write permission: the buttons are off, and so are their keys and the double click.
        frm.btnNew.Enabled = False : frm.btnModify.Enabled = False : frm.btnDelete.Enabled = False
        ' OnKeyDown and OnMouseDoubleClick are protected, so they are invoked through reflection
        ' on Control. With the buttons disabled, no editor may open (OnDialog returns Nothing) and
        ' no confirmation may be asked (LastText stays Nothing); the Close answer only ends a
        ' window that opens wrongly, so the test cannot hang.
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        For Each key As Keys In {Keys.F2, Keys.F3, Keys.Delete}
            Assert.Null(OnDialog(Of frmDDT_Single)(Sub() GetType(Control).GetMethod("OnKeyDown", flags).Invoke(frm, {New KeyEventArgs(key)}), Sub(f) f.Close()))
        Next
        Assert.Null(OnDialog(Of frmDDT_Single)(Sub() GetType(Control).GetMethod("OnMouseDoubleClick", flags).Invoke(frm.DGW, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)}), Sub(f) f.Close()))
        Assert.Null(Dialog.LastText)
        frm.btnNew.Enabled = True : frm.btnModify.Enabled = True : frm.btnDelete.Enabled = True

        ' The confirmation is answered Yes by the base class. The DDT is trashed, not deleted, and
        ' the list, still filtered on supplier 2, drops to zero.
        frm.btnDelete.PerformClick()
        Assert.Equal("Sei sicuro?", Dialog.LastText)
        Assert.Equal("Trovati: 0", frm.lblRowCount.Text)
        Assert.True(Rules.DDT.GetSingle(b)(0).IsTrashed)

        ' With nothing selected, Modify opens no editor and only shows the message.
        frm.DGW.ClearSelection()
        frm.btnModify.PerformClick()
        Assert.Equal("Nessuna riga selezionata", Dialog.LastText)
    End Sub

    <Fact>
    Public Sub Editor_saves_a_new_DDT_and_shows_it_again()
        ' One default feature with an empty value gives the new editor's feature grid exactly one
        ' row, which the test fills in below.
        SetDefaults("Colore", "")
        ' An id of 0 opens an empty editor for a new DDT.
        Dim frm As frmDDT_Single = Shown(New frmDDT_Single(0, 0))
        frm.cmbPeople.SelectedValue = 1L
        ' Choosing the supplier fills the address label from the People table.
        Assert.Equal("Via Roma 1, Milano", frm.lblPeopleAddress.Text)
        frm.txtDocumentNumber.Text = "7"
        frm.cmbDocumentDate.Value = #3/5/2026#
        frm.txtReference.Text = "ORD 12"
        AddLine(frm.DG.DataSource, 10, 10.0, 2)
        AddLine(frm.DG.DataSource, 11, 5.0, 3)
        frm.GV_Feature.Features.Rows(0)("FeatureValue") = "Rosso"
        frm.btnSave.PerformClick()
        Assert.Equal(DialogResult.OK, frm.DialogResult)

        ' Reopening with the saved id reloads header, lines in their insert order, and features.
        Dim again As frmDDT_Single = Shown(New frmDDT_Single(frm.Id, 0))
        Assert.Equal({"7", "ORD 12", "ACME"}, {again.txtDocumentNumber.Text, again.txtReference.Text, again.cmbPeople.SelectedName})
        Assert.Equal(#3/5/2026#, again.cmbDocumentDate.Value.Date)
        Assert.Equal({10L, 11L}, again.DG.DataSource.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("Id"))))
        Assert.Equal("Rosso", again.GV_Feature.Features.Rows(0)("FeatureValue"))
        Assert.Equal(1, again.DGW.RowCount)
        Dim saved As DocumentSupplierLibrary.Data._DDT.DDTRow = Rules.DDT.GetSingle(frm.Id)(0)
        ' The header sums its lines: quantity 2 + 3 = 5, total 10×2 + 5×3 = 35.
        Assert.Equal({5.0, 35.0}, {CDbl(saved.Quantity), saved.Total})

        ' Saving an editor opened on an existing id changes that DDT instead of adding one, so the
        ' list still holds a single row with the new reference.
        again.txtReference.Text = "ORD 13"
        again.btnSave.PerformClick()
        Dim list As DocumentSupplierLibrary.Data._DDT.DDTDataTable = Rules.DDT.GetList(New Rules.DDT.SearchFilter)
        Assert.Equal(1, list.Rows.Count)
        Assert.Equal("ORD 13", list(0).Reference)
    End Sub

    ''' <summary>
    ''' Adds a product line to an editor's grid with IVA fixed at 22; Price and Quantity are set
    ''' after the row has joined the table.
    ''' </summary>
    Friend Shared Sub AddLine(ByVal Lines As ProductLibrary.Data.Product.ProductDataTable, ByVal Id As Long, ByVal Price As Double, ByVal Quantity As Single)
        Dim line As ProductLibrary.Data.Product.ProductRow = Lines.NewProductRow()
        line.Id = Id
        line.Code = "P" & Id
        line.Description = "Prodotto " & Id
        line.Iva = 22
        Lines.Rows.Add(line)
        line.Price = Price
        line.Quantity = Quantity
    End Sub

    <Fact>
    Public Sub Default_feature_saved_is_added_to_every_DDT()
        Dim a As Long = AddDDT("1", #1/10/2026#, 1, {10, 10.0, 2, 22})
        Dim b As Long = AddDDT("2", #1/11/2026#, 2, {11, 5.0, 1, 22})
        ' Both DDTs exist before the default is saved, so the check shows that saving the defaults
        ' also writes the feature onto existing documents, and that it is their only feature.
        Dim frm As frmDDT_Feature_Default = Shown(New frmDDT_Feature_Default)
        frm.pnlFeature.txtName.Text = "Colore"
        frm.pnlFeature.txtValue.Text = "Blu"
        frm.pnlFeature.btnAdd.PerformClick()
        frm.btnOK.PerformClick()
        For Each id As Long In {a, b}
            Assert.Equal("Colore=Blu", String.Join(";", Rules.DDT_Feature.GetList(id).Rows.Cast(Of DataRow).Select(Function(r) r("IdFeature") & "=" & r("FeatureValue"))))
        Next
    End Sub

    <Fact>
    Public Sub Filter_matches_every_filled_field()
        ' Two defaults give every DDT two feature rows, and the search filter's feature table
        ' starts with Colore as row 0.
        SetDefaults("Colore", "", "Taglia", "")
        Dim a As Long = AddDDT("1", #1/10/2026#, 1, {10, 10.0, 2, 22})
        Dim b As Long = AddDDT("2", #1/11/2026#, 1, {10, 10.0, 2, 22})
        Dim c As Long = AddDDT("3", #1/12/2026#, 2, {10, 10.0, 2, 22})
        Dim h As New DocumentSupplierLibrary.Data._DDT.DDTDataTable, d As New DocumentSupplierLibrary.Data._DDT.DDT_DetailsDataTable
        ' Rewrites b with no lines and Colore set to Rosso, so b alone carries that value.
        Fill(h, d, b, "2", #1/11/2026#, 1, {})
        Rules.DDT.Modify(h, d, Features("Colore", "Rosso"), 0)
        Dim ih As New DocumentSupplierLibrary.Data.Invoice.InvoiceDataTable, id As New DocumentSupplierLibrary.Data.Invoice.Invoice_DetailsDataTable
        Fill(ih, id, 0, "9", #1/20/2026#, 1, {})
        ' The invoice is created with DDT a in its list, which marks a as closed.
        Rules.Invoice.AddNew(ih, id, Features(), 0, Nothing, New List(Of Long) From {a})

        Dim filter As New Rules.DDT.SearchFilter
        Assert.Equal({a, b, c}, Ids(Rules.DDT.GetList(filter)))
        filter.IdPeople = "1"
        Assert.Equal({a, b}, Ids(Rules.DDT.GetList(filter)))
        ' IsClosed is a string, where "False" and "True" select open or closed DDTs and "" drops
        ' the condition; IdPeople "1" still holds, so only a and b are in play.
        filter.IsClosed = "False"
        Assert.Equal({b}, Ids(Rules.DDT.GetList(filter)))
        filter.IsClosed = "True"
        Assert.Equal({a}, Ids(Rules.DDT.GetList(filter)))
        filter.IsClosed = ""
        filter.Feature.Rows(0)("FeatureValue") = "Rosso"
        Assert.Equal({b}, Ids(Rules.DDT.GetList(filter)))
        filter.Feature.Rows(0)("FeatureValue") = "Verde"
        Assert.Empty(Ids(Rules.DDT.GetList(filter)))
        ' With the feature criteria cleared and a trashed, supplier 1's filter returns only b.
        filter.Feature_Clear()
        Rules.DDT.Trash(a)
        Assert.Equal({b}, Ids(Rules.DDT.GetList(filter)))
    End Sub

    ''' <summary>
    ''' Returns the Id column in the table's row order, so comparisons also check ordering;
    ''' InvoiceTests reuses it.
    ''' </summary>
    Friend Shared Function Ids(ByVal Table As DataTable) As Long()
        Return Table.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("Id"))).ToArray()
    End Function

    <Fact>
    Public Sub Modify_replaces_the_lines_and_recomputes_the_totals()
        Dim id As Long = AddDDT("1", #1/10/2026#, 1, {10, 10.0, 2, 22}, {11, 4.0, 1, 22})
        Dim h As New DocumentSupplierLibrary.Data._DDT.DDTDataTable, d As New DocumentSupplierLibrary.Data._DDT.DDT_DetailsDataTable
        ' The rewrite keeps the id but brings one line, product 12 at price 3, quantity 5.
        Fill(h, d, id, "1", #1/10/2026#, 1, {New Double() {12, 3.0, 5, 22}})
        Rules.DDT.Modify(h, d, Features(), 0)

        ' Modify replaces the lines rather than adding to them: only product 12 remains, quantity
        ' 5 and total 3×5 = 15, and the document stays untrashed.
        Assert.Equal({12L}, Rules.DDT_Details.GetList(id).Rows.Cast(Of DataRow).Select(Function(r) CLng(r("IdProduct"))))
        Dim saved As DocumentSupplierLibrary.Data._DDT.DDTRow = Rules.DDT.GetSingle(id)(0)
        Assert.Equal({5.0, 15.0}, {CDbl(saved.Quantity), saved.Total})
        Assert.False(saved.IsTrashed)
    End Sub

    <Fact>
    Public Sub Every_change_writes_a_history_row()
        Dim id As Long = AddDDT("1", #1/10/2026#, 1, {10, 10.0, 2, 22})
        Dim h As New DocumentSupplierLibrary.Data._DDT.DDTDataTable, d As New DocumentSupplierLibrary.Data._DDT.DDT_DetailsDataTable
        Fill(h, d, id, "1", #1/10/2026#, 1, {})
        Rules.DDT.Modify(h, d, Features(), 0)
        Rules.DDT.Trash(id)
        Rules.DDT.UnTrash(id)
        Dim history As DocumentSupplierLibrary.Data._DDT.DDT_HistoryDataTable = Rules.DDT.GetHistoryList(id)
        ' One history row per action in call order; the total is 20 (10×2) at AddNew and 0
        ' afterwards, because the Modify saved no lines.
        Assert.Equal({"AddNew", "Modify", "Trash", "UnTrash"}, history.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("HistoryAction"))))
        Assert.Equal({20.0, 0.0, 0.0, 0.0}, history.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Total"))))
        Assert.All(history.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(DataPLAN_SDK.Rules.Security.Common.UserName, r("HistoryUser")))

        ' Delete removes the header and its lines, yet the history survives and gains a fifth row,
        ' at index 4, for the delete.
        Rules.DDT.Delete(id)
        Assert.Equal(0, Rules.DDT.GetSingle(id).Rows.Count)
        Assert.Equal(0, Rules.DDT_Details.GetList(id).Rows.Count)
        Assert.Equal("Delete", Rules.DDT.GetHistoryList(id).Rows(4)("HistoryAction"))
    End Sub
End Class
