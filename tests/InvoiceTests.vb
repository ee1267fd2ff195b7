' Invoices: the list, the editor with its DDT import, the default features and the accounting.
Imports DocumentSupplierLibrary.Forms.Invoice
Imports DataPLAN_SDK.Rules.Common.Contability
Imports xPlanToolkit.Windows.Form.MessageBox

''' <summary>
''' Each test starts from an empty archive in which every message box answers Yes.
''' </summary>
Public Class InvoiceTests
    Inherits ArchiveTest

    <Fact>
    Public Sub List_window_adds_modifies_searches_and_trashes_invoices()
        Dim a As Long = AddInvoice("1", #1/10/2026#, 1, {10, 10.0, 2, 22})
        Dim frm As frmInvoice = Shown(New frmInvoice)
        Assert.Equal("Trovati: 1", frm.lblRowCount.Text)

        ' Saving in the new-invoice window closes it and the list reloads, so the count rises to
        ' 2.
        OnDialog(Of frmInvoice_Single)(Sub() frm.btnNew.PerformClick(), Sub(f)
                                                                          f.cmbPeople.SelectedValue = 2L
                                                                          f.txtDocumentNumber.Text = "2"
                                                                          f.btnSave.PerformClick()
                                                                      End Sub)
        Assert.Equal("Trovati: 2", frm.lblRowCount.Text)
        ' Modify opens the selected invoice, the first one, and the window's number is checked
        ' both inside the answer and afterwards.
        Assert.Equal("1", OnDialog(Of frmInvoice_Single)(Sub() frm.btnModify.PerformClick(), Sub(f) Assert.Equal("1", f.txtDocumentNumber.Text)).txtDocumentNumber.Text)

        OnDialog(Of frmInvoice_SearchFilter)(Sub() frm.btnList.PerformClick(), Sub(d)
                                                                                 d.cmbPeople.SelectedValue = 2L
                                                                                 d.btnOK.PerformClick()
                                                                             End Sub)
        Assert.Equal("Trovati: 1", frm.lblRowCount.Text)
        ' Without write permission the Delete key trashes nothing, as the button.
        Dim keyDown As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' With the button disabled the Delete key changes nothing; once it is enabled the
        ' confirmation is answered Yes and the selected invoice of supplier 2 is trashed, while a,
        ' not in the filtered list, is untouched.
        frm.btnDelete.Enabled = False
        keyDown.Invoke(frm, {New KeyEventArgs(Keys.Delete)})
        Assert.Equal("Trovati: 1", frm.lblRowCount.Text)
        frm.btnDelete.Enabled = True
        frm.btnDelete.PerformClick()
        Assert.Equal("Trovati: 0", frm.lblRowCount.Text)
        Assert.False(Rules.Invoice.GetSingle(a)(0).IsTrashed)

        ' F9 opens the default-features window modally.
        Assert.NotNull(OnDialog(Of frmInvoice_Feature_Default)(Sub() keyDown.Invoke(frm, {New KeyEventArgs(Keys.F9)}), Sub(f) f.btnCancel.PerformClick()))
    End Sub

    <Fact>
    Public Sub Editor_saves_an_invoice_and_takes_in_the_suppliers_open_DDTs()
        SetDefaults("Colore", "")
        ' d1 and d2 are supplier 1's; the third DDT belongs to supplier 2 and must not be offered.
        Dim d1 As Long = AddDDT("1", #1/3/2026#, 1, {20, 2.0, 5, 10})
        Dim d2 As Long = AddDDT("2", #1/4/2026#, 1, {21, 1.0, 1, 22})
        AddDDT("3", #1/4/2026#, 2, {22, 1.0, 1, 22})
        Dim frm As frmInvoice_Single = Shown(New frmInvoice_Single(0, 0))
        frm.cmbPeople.SelectedValue = 1L
        frm.txtDocumentNumber.Text = "8"
        frm.cmbDocumentDate.Value = #1/31/2026#
        DDTTests.AddLine(frm.DG.DataSource, 10, 10.0, 2)
        frm.GV_Feature.Features.Rows(0)("FeatureValue") = "Rosso"

        Dim listed As Integer = 0
        OnDialog(Of frmDDTForInvoice)(Sub() frm.btnDDT.PerformClick(), Sub(d)
                                                                          listed = d.DGW.RowCount
                                                                          d.DGW.Rows(0).Selected = True
                                                                          d.btnOK.PerformClick()
                                                                      End Sub)
        Assert.Equal(2, listed)
        Assert.Equal({10L, 20L}, frm.DG.DataSource.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("Id"))))
        frm.btnSave.PerformClick()

        Dim saved As DocumentSupplierLibrary.Data.Invoice.InvoiceRow = Rules.Invoice.GetSingle(frm.Id)(0)
        ' Quantity 2 + 5 = 7, total 10×2 + 2×5 = 30, tax 20×22% + 10×10% = 4.4 + 1 = 5.4.
        Assert.Equal({7.0, 30.0, 5.4}, {CDbl(saved.Quantity), saved.Total, Math.Round(saved.Tax, 2)})
        ' Only the DDT taken into the invoice is closed and linked to it; d2 stays open.
        Assert.Equal({True, False}, {Rules.DDT.GetSingle(d1)(0).IsClosed, Rules.DDT.GetSingle(d2)(0).IsClosed})
        Assert.Equal(frm.Id, Rules.DDT.GetSingle(d1)(0).IdInvoice)

        Dim again As frmInvoice_Single = Shown(New frmInvoice_Single(frm.Id, 0))
        Assert.Equal({"8", "ACME", "Rosso"}, {again.txtDocumentNumber.Text, again.cmbPeople.SelectedName, CStr(again.GV_Feature.Features.Rows(0)("FeatureValue"))})
        Assert.Equal(1, again.DGW.RowCount)
        ' With d1 closed, the import window of the reopened invoice lists only d2.
        Assert.Equal(1, OnDialog(Of frmDDTForInvoice)(Sub() again.btnDDT.PerformClick(), Sub(d) d.btnCancel.PerformClick()).DGW.RowCount)
    End Sub

    <Fact>
    Public Sub Default_feature_saved_is_added_to_every_invoice()
        Dim a As Long = AddInvoice("1", #1/10/2026#, 1, {10, 10.0, 2, 22})
        Dim frm As frmInvoice_Feature_Default = Shown(New frmInvoice_Feature_Default)
        frm.pnlFeature.txtName.Text = "Pagamento"
        frm.pnlFeature.txtValue.Text = "30 gg"
        frm.pnlFeature.btnAdd.PerformClick()
        frm.btnOK.PerformClick()
        ' The invoice existed before the default was saved and still receives it.
        Assert.Equal("30 gg", Rules.Invoice_Feature.GetList(a).Rows(0)("FeatureValue"))
    End Sub

    <Fact>
    Public Sub Accounting_lists_totals_payments_and_deadlines()
        ' An unknown flow value and the client entity name each give no rows.
        Assert.Equal(1, Library.ContabilityDocumentEntityNameGetList(Flow.Run, "PeopleSupplierLibrary").Rows.Count)
        Assert.Equal("1", Library.ContabilityDocumentEntityNameGetList(Flow.Collection, "PeopleSupplierLibrary").Rows(0)("SubEntityType"))
        Assert.Equal(0, Library.ContabilityDocumentEntityNameGetList(CType(9, Flow), "PeopleSupplierLibrary").Rows.Count)
        Assert.Equal(0, Library.ContabilityDocumentEntityNameGetList(Flow.Run, "PeopleClientLibrary").Rows.Count)

        ' Totals with IVA: a is 100 + 22% = 122, b is 50 + 10% = 55; the third invoice is trashed,
        ' and the NC on a is 10 + 22% = 12.2.
        Dim a As Long = AddInvoice("1", #1/10/2026#, 1, {10, 100.0, 1, 22})
        Dim b As Long = AddInvoice("2", #1/11/2026#, 2, {10, 50.0, 1, 10})
        Rules.Invoice.Trash(AddInvoice("3", #1/12/2026#, 2, {10, 50.0, 1, 10}))
        AddNC("1", #1/13/2026#, 1, a, {10, 10.0, 1, 22})
        Library.ContabilityTotalPayment(CInt(a), "DocumentSupplierLibrary", 1, 122)

        Dim filter As New SearchFilter
        Dim list As DataTable = Library.ContabilityDocumentGetList(filter)
        ' Only live invoices are listed, with rounded total and payment: a fully paid, b unpaid;
        ' the trashed invoice and the NC are absent.
        Assert.Equal({"1 122 122", "2 55 0"}, list.Rows.Cast(Of DataRow).Select(Function(r) r("DocumentNumber") & " " & Math.Round(CDbl(r("DocumentTotal"))) & " " & r("TotalPayment")))
        filter.IdPeople = "2"
        Assert.Equal(1, Library.ContabilityDocumentGetList(filter).Rows.Count)
        filter.IdPeople = ""
        filter.SubEntityType = "3"
        Assert.Equal(0, Library.ContabilityDocumentGetList(filter).Rows.Count)
        ' The first-note list does include NC documents, 12.2 rounded to 12, and with no type
        ' filter it has three rows: a, b and the NC.
        Assert.Equal({"3 12"}, Library.ContabilityFirstNoteDocumentGetList(filter).Rows.Cast(Of DataRow).Select(Function(r) r("SubEntityType") & " " & Math.Round(CDbl(r("DocumentTotal")))))
        filter.SubEntityType = ""
        Assert.Equal(3, Library.ContabilityFirstNoteDocumentGetList(filter).Rows.Count)

        ' Only unpaid b has a deadline, dated on its document date; paying its 55 empties the
        ' list, and the later call with 2 and 0 leaves the stored payment at 55.
        Assert.Equal({b}, DDTTests.Ids(Library.DeadlineGetList()))
        Assert.Equal(#1/11/2026#, Library.DeadlineGetList().Rows(0)("DeadlineDate"))
        Library.ContabilityTotalPayment(CInt(b), "DocumentSupplierLibrary", 1, 55)
        Assert.Empty(DDTTests.Ids(Library.DeadlineGetList()))
        Library.ContabilityTotalPayment(CInt(b), "DocumentSupplierLibrary", 2, 0)
        Assert.Equal(55.0, Rules.Invoice.GetSingle(b)(0).TotalPayment)
    End Sub
End Class
