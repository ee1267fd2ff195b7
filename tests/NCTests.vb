' Credit notes (NC): the list, the editor and the default features.
Imports DocumentSupplierLibrary.Forms.NC
Imports xPlanToolkit.Windows.Form.MessageBox

Public Class NCTests
    Inherits ArchiveTest

    <Fact>
    Public Sub List_window_searches_trashes_and_opens_credit_notes()
        ' A default feature is set first. The filter and the editor below reach it as feature row
        ' 0.
        SetDefaults("Colore", "")
        Dim inv As Long = AddInvoice("1", #1/5/2026#, 1, {10, 10.0, 2, 22})
        ' Note a is tied to the invoice and belongs to people 1. Note b has no invoice (0) and
        ' belongs to people 2.
        Dim a As Long = AddNC("1", #1/10/2026#, 1, inv, {10, 10.0, 1, 22})
        Dim b As Long = AddNC("2", #1/11/2026#, 2, 0, {11, 5.0, 1, 22})
        Dim frm As frmNC = Shown(New frmNC)
        Assert.Equal("Trovati: 2", frm.lblRowCount.Text)

        ' Modify opens the editor for the selected row, which is the first note, number "1".
        Dim opened As frmNC_Single = OnDialog(Of frmNC_Single)(Sub() frm.btnModify.PerformClick(), Sub(f) Assert.Equal("1", f.txtDocumentNumber.Text))
        Assert.NotNull(opened)

        ' People 2 plus feature value "Rosso" matches nothing, because b has no value set for the
        ' feature.
        OnDialog(Of frmNC_SearchFilter)(Sub() frm.btnList.PerformClick(), Sub(d)
                                                                            d.cmbPeople.SelectedValue = 2L
                                                                            d.GV_Feature.Features.Rows(0)("FeatureValue") = "Rosso"
                                                                            d.btnOK.PerformClick()
                                                                        End Sub)
        Assert.Equal("Trovati: 0", frm.lblRowCount.Text)
        ' Clear empties the feature value first, so only the people filter applies. Only b is
        ' found, and the form's Id and Code follow that single row.
        OnDialog(Of frmNC_SearchFilter)(Sub() frm.btnList.PerformClick(), Sub(d)
                                                                            d.btnClear.PerformClick()
                                                                            d.cmbPeople.SelectedValue = 2L
                                                                            d.btnOK.PerformClick()
                                                                        End Sub)
        Assert.Equal("Trovati: 1", frm.lblRowCount.Text)
        Assert.Equal(b, frm.Id)
        Assert.Equal("2", frm.Code)

        ' Delete asks "Sei sicuro?" and trashes only the selected note; a is left untouched.
        frm.btnDelete.PerformClick()
        Assert.Equal("Sei sicuro?", Dialog.LastText)
        Assert.True(Rules.NC.GetSingle(b)(0).IsTrashed)
        Assert.False(Rules.NC.GetSingle(a)(0).IsTrashed)
    End Sub

    <Fact>
    Public Sub Editor_saves_a_credit_note_of_an_invoice_with_its_tax()
        SetDefaults("Colore", "")
        Dim inv As Long = AddInvoice("1", #1/5/2026#, 1, {10, 10.0, 2, 22})
        ' Id 0 with an invoice id opens a new credit note tied to that invoice.
        Dim frm As frmNC_Single = Shown(New frmNC_Single(0, inv))
        frm.cmbPeople.SelectedValue = 1L
        frm.txtDocumentNumber.Text = "4"
        frm.cmbDocumentDate.Value = #2/1/2026#
        frm.txtReference.Text = "RESO"
        DDTTests.AddLine(frm.DG.DataSource, 10, 10.0, 2)
        DDTTests.AddLine(frm.DG.DataSource, 11, 5.0, 2)
        frm.GV_Feature.Features.Rows(0)("FeatureValue") = "Rosso"
        frm.btnSave.PerformClick()
        Assert.Equal(DialogResult.OK, frm.DialogResult)

        Dim saved As DocumentSupplierLibrary.Data.NC.NCRow = Rules.NC.GetSingle(frm.Id)(0)
        ' Two lines: 10.0×2 + 5.0×2 gives a total of 30, and the quantity is 2+2 = 4. The tax is
        ' 6.60, which is 22% of 30. It is scaled by 100 to 660 so it can be compared as a Long.
        Assert.Equal({inv, 4L, 30L, 660L}, {saved.IdInvoice, CLng(saved.Quantity), CLng(saved.Total), CLng(saved.Tax * 100)})
        Dim again As frmNC_Single = Shown(New frmNC_Single(frm.Id, inv))
        Assert.Equal({"4", "RESO", "ACME", "Rosso"}, {again.txtDocumentNumber.Text, again.txtReference.Text, again.cmbPeople.SelectedName, CStr(again.GV_Feature.Features.Rows(0)("FeatureValue"))})
        Assert.Equal(2, again.DG.DataSource.Rows.Count)
        Assert.Equal(1, again.DGW.RowCount)

        ' Saving a reopened note updates the same record. The list then holds only "5", and the
        ' invoice link survives.
        again.txtDocumentNumber.Text = "5"
        again.btnSave.PerformClick()
        Assert.Equal({"5"}, Rules.NC.GetList(New Rules.NC.SearchFilter).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("DocumentNumber"))))
        Assert.Equal(inv, Rules.NC.GetSingle(frm.Id)(0).IdInvoice)

        ' ShowEntity with id 0 opens a blank editor whose title marks it as new.
        Dim opened As frmNC_Single = OnDialog(Of frmNC_Single)(Sub() Rules.NC.ShowEntity(0), Sub(f) Assert.Equal("", f.txtDocumentNumber.Text))
        Assert.Contains("Nota di credito: nuovo", opened.Text)
    End Sub

    <Fact>
    Public Sub Default_feature_saved_is_added_to_every_credit_note()
        ' This note exists before the default is saved. The last assert shows the default is added
        ' to existing notes too.
        Dim a As Long = AddNC("1", #1/10/2026#, 1, 0, {10, 10.0, 1, 22})
        Dim frm As frmNC_Feature_Default = Shown(New frmNC_Feature_Default)
        ' Add puts the name/value pair into the panel, and OK saves the defaults.
        frm.pnlFeature.txtName.Text = "Lotto"
        frm.pnlFeature.txtValue.Text = "L1"
        frm.pnlFeature.btnAdd.PerformClick()
        frm.btnOK.PerformClick()
        Assert.Equal("L1", Rules.NC_Feature.GetList(a).Rows(0)("FeatureValue"))
    End Sub
End Class
