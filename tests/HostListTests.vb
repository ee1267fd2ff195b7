' What the host asks of all three document types through LibraryManager.
Public Class HostListTests
    Inherits ArchiveTest

    ''' <summary>
    ''' One document of each type, made before every test; NC points at invoice Inv.
    ''' </summary>
    Private ReadOnly Inv As Long, DDT As Long, NC As Long

    Public Sub New()
        ' Invoice total 10×1 + 2×1 = 12 for supplier 1, DDT total 20 for supplier 1, NC for
        ' supplier 2.
        Inv = AddInvoice("4", #2/1/2026#, 1, {10, 10.0, 1, 22}, {11, 2.0, 1, 22})
        DDT = AddDDT("5", #2/2/2026#, 1, {10, 10.0, 2, 22})
        NC = AddNC("6", #2/3/2026#, 2, Inv, {12, 1.0, 1, 22})
    End Sub

    ''' <summary>
    ''' Joins the chosen columns of each row with a space, keeping row order, so a test can compare
    ''' a whole table in one assertion.
    ''' </summary>
    Private Shared Function Rows(ByVal Table As DataTable, ByVal ParamArray Columns() As String) As String()
        Return Table.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", Columns.Select(Function(c) r(c).ToString()))).ToArray()
    End Function

    <Fact>
    Public Sub Trash_lists_restores_and_deletes_documents_of_the_three_types()
        ' A call for another entity name returns None and trashes nothing; only the library's own
        ' name returns OK.
        Assert.Equal(DialogResult.None, Library.EntityTrash("ProductLibrary", 1, Inv))
        Assert.Empty(Library.TrashGetList().Rows)
        Assert.Equal(DialogResult.OK, Library.EntityTrash("DocumentSupplierLibrary", 1, Inv))
        Library.EntityTrash("DocumentSupplierLibrary", 2, DDT)
        Library.EntityTrash("DocumentSupplierLibrary", 3, NC)

        Dim trash As DataTable = Library.TrashGetList()
        ' The expected order is type 1, then 3, then 2, each with its type description and id.
        Assert.Equal({"1 Fattura " & Inv, "3 Nota di credito " & NC, "2 DDT " & DDT}, Rows(trash, "SubEntityType", "SubEntityDescription", "Id"))
        ' EntityInfo joins date, document number and supplier name with " - ".
        Assert.Matches("^2026-02-01.* - 4 - ACME$", trash.Rows(0)("EntityInfo"))
        Assert.All(trash.Rows.Cast(Of DataRow), Sub(r) Assert.NotNull(r("Image")))

        ' The DDT comes back out of the trash and NC is deleted for good; the delete under another
        ' entity name leaves the invoice in the trash.
        Library.TrashUndo(2, DDT)
        Library.EntityDelete("DocumentSupplierLibrary", 3, NC)
        Library.EntityDelete("ProductLibrary", 1, Inv)
        Assert.Equal({"1"}, Rows(Library.TrashGetList(), "SubEntityType"))
        Assert.Equal(0, Rules.NC.GetSingle(NC).Rows.Count)
    End Sub

    <Fact>
    Public Sub RelationShip_finds_the_documents_of_a_product_or_a_supplier()
        ' The new DDT has two lines of product 10, and the product check returns one row per
        ' matching line, so it appears twice; NC only holds product 12.
        Dim other As Long = AddDDT("7", #2/4/2026#, 2, {10, 1.0, 1, 22}, {10, 1.0, 3, 22})
        Assert.Equal({"1 " & Inv, "2 " & DDT, "2 " & other, "2 " & other}, Rows(Library.RelationShipCheck("ProductLibrary", 0, 10), "SubEntityType", "Id"))
        Assert.Equal({"1 " & Inv, "2 " & DDT}, Rows(Library.RelationShipCheck("PeopleSupplierLibrary", 0, 1), "SubEntityType", "Id"))
        ' Supplier 2 has the NC and the new DDT; the client entity name matches nothing.
        Assert.Equal({"3 Nota di credito", "2 DDT"}, Rows(Library.RelationShipCheck("PeopleSupplierLibrary", 0, 2), "SubEntityType", "SubEntityDescription"))
        Assert.Empty(Library.RelationShipCheck("PeopleClientLibrary", 0, 1).Rows)
    End Sub

    <Fact>
    Public Sub Document_list_follows_the_filters_types_and_supplier()
        Dim filter As New DocumentLibrary.Rules.Common.Document.SearchFilter
        ' An empty filter lists all three types; type "2", supplier "2" and the client entity name
        ' each narrow the list in turn.
        Assert.Equal({"1 4", "2 5", "3 6"}, Rows(Library.DocumentGetList(filter), "SubEntityType", "DocumentNumber"))
        filter.SubEntityType = "2"
        Assert.Equal({"2 5"}, Rows(Library.DocumentGetList(filter), "SubEntityType", "DocumentNumber"))
        filter.SubEntityType = ""
        filter.IdPeople = "2"
        Assert.Equal({"3 6"}, Rows(Library.DocumentGetList(filter), "SubEntityType", "DocumentNumber"))
        filter.PeopleEntityName = "PeopleClientLibrary"
        Assert.Empty(Library.DocumentGetList(filter).Rows)
    End Sub

    <Fact>
    Public Sub History_lists_one_users_actions_between_two_dates()
        Library.EntityTrash("DocumentSupplierLibrary", 2, DDT)
        Dim user As String = DataPLAN_SDK.Rules.Security.Common.UserName
        ' Everything was done today by the current user, so a range of today to today includes it
        ' all; another user, or a range ending yesterday, gives nothing.
        Assert.Equal({"2 AddNew", "2 Trash", "1 AddNew", "3 AddNew"}, Rows(Library.HystoryGetList(user, Today, Today), "SubEntityType", "Action"))
        Assert.Empty(Library.HystoryGetList("someone else", Today, Today).Rows)
        Assert.Empty(Library.HystoryGetList(user, Today.AddDays(-3), Today.AddDays(-1)).Rows)
    End Sub

    <Fact>
    Public Sub Numbers_are_counted_per_year_for_invoices_and_DDT_only()
        ' This DDT falls in the previous year, so it counts only when that year is asked for.
        AddDDT("12", #12/30/2025#, 1, {10, 1.0, 1, 22})
        ' The last number is kept per type and year; type 3 gives 0 even though an NC numbered 6
        ' exists.
        Assert.Equal({4S, 5S, 0S}, {Library.DocumentGetLastNumber(1, 2026), Library.DocumentGetLastNumber(2, 2026), Library.DocumentGetLastNumber(3, 2026)})
        Assert.Equal(12S, Library.DocumentGetLastNumber(2, 2025))
        Assert.True(Library.DocumentIsNumberPresent(2, 5, 2026, 0))
        ' The last argument is a document id to leave out, so the DDT being edited does not clash
        ' with its own number.
        Assert.False(Library.DocumentIsNumberPresent(2, 5, 2026, DDT))
        Assert.False(Library.DocumentIsNumberPresent(2, 5, 2025, 0))
        Assert.True(Library.DocumentIsNumberPresent(1, 4, 2026, 0))
        Assert.False(Library.DocumentIsNumberPresent(3, 6, 2026, 0))
    End Sub

    <Fact>
    Public Sub Refresh_gives_every_document_a_new_default_feature()
        ' The refresh writes the new default onto documents of all three types; after defaults are
        ' emptied, the next refresh removes it again.
        SetDefaults("Reparto", "Magazzino")
        Library.UpDateFeature()
        For Each f As DataTable In {Rules.Invoice_Feature.GetList(Inv), Rules.DDT_Feature.GetList(DDT), Rules.NC_Feature.GetList(NC)}
            Assert.Equal({"Reparto Magazzino"}, Rows(f, "IdFeature", "FeatureValue"))
        Next
        SetDefaults()
        Library.UpDateFeature()
        Assert.Empty(Rules.DDT_Feature.GetList(DDT).Rows)
    End Sub
End Class
