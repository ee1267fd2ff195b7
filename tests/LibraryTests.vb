' The library as the host sees it: identity, menu, licence and the start.
Public Class LibraryTests
    Inherits ArchiveTest

    ''' <summary>
    ''' The sub-entity list, its type numbers and its descriptions are all pinned. The type table is
    ''' filled only for the supplier people entity; the client entity gets an empty table rather
    ''' than an error.
    ''' </summary>
    <Fact>
    Public Sub Identity_names_the_entity_and_its_three_document_types()
        Assert.Equal("DocumentSupplierLibrary", Library.GetEntityName())
        Assert.Equal("Documenti fornitore", Library.GetEntityDescription())
        ' Each sub-entity is flattened to "number description", so the check covers the order as
        ' well as the text.
        Assert.Equal({"1 Fattura", "2 DDT", "3 Nota di credito"}, Library.GetSubEntity().Select(Function(s) s.SubEntityType & " " & s.SubEntityDescription))
        Dim types As DocumentLibrary.Data.Common.DocumentTypeDetailsDataTable = Library.DocumentGetType("PeopleSupplierLibrary")
        Assert.Equal({1, 2, 3}, types.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("SubEntityType"))))
        ' Row 1 is the second row, type 2. Its description is the entity description, a colon and
        ' the sub-entity name.
        Assert.Equal("Documenti fornitore: DDT", types.Rows(1)("SubEntityDescription"))
        Assert.Equal(0, Library.DocumentGetType("PeopleClientLibrary").Rows.Count)
    End Sub

    <Fact>
    Public Sub Menu_lists_the_group_and_the_three_documents_with_the_archive_version()
        Dim items As List(Of DataPLAN_SDK.Common.ListViewItem) = Library.GetMenuItemList()
        ' The group comes first, then the documents in the order 1, 3, 2 rather than by number.
        ' The test pins that order.
        Assert.Equal({"DocumentLibrary\DocumentSupplierLibrary", "DocumentLibrary\DocumentSupplierLibrary\1", "DocumentLibrary\DocumentSupplierLibrary\3", "DocumentLibrary\DocumentSupplierLibrary\2"}, items.Select(Function(i) i.Value))
        Assert.True(items(0).IsGroup)
        Assert.All(items, Sub(i) Assert.Equal("1.0.0.0", i.DBVersion))

        ' Pointing the current archive at a name that has no archive makes every item, the group
        ' included, report version 0.0.0.0.
        DataPLAN_SDK.Rules.Setting.SettingArchive.ArchiveCurrent = "Missing"
        Assert.All(Library.GetMenuItemList(), Sub(i) Assert.Equal("0.0.0.0", i.DBVersion))
    End Sub

    <Fact>
    Public Sub Licence_is_refused_and_nothing_opens_behind_it()
        ' The number is empty both before and after the refused set call, so a failed set stores
        ' nothing.
        Assert.Equal("", Library.LicenseGetNumber())
        Assert.False(Library.LicenseCheck(False))
        Assert.False(Library.LicenseSetValue("DocumentSupplierLibrary", "1234-5678"))
        Assert.Equal("", Library.LicenseGetNumber())
        Assert.Equal("29438163", Library.LicenseGetCode())
        ' Without a licence, a menu click gives back Nothing and a modify call returns
        ' DialogResult.None.
        Assert.Null(Library.MenuItemClick("DocumentLibrary\DocumentSupplierLibrary\2"))
        Assert.Equal(DialogResult.None, Library.EntityModify("DocumentSupplierLibrary", 2, 0))
    End Sub

    <Fact>
    Public Sub Start_creates_the_archive_lists_the_menu_and_says_no_form_came_back()
        Dim output As New StringWriter
        Console.SetOut(output)
        Dim archive As String = Path.Combine(Folder, "New")
        Assert.Equal(0, Host.Host.Main({archive, "DocumentLibrary\DocumentSupplierLibrary\1"}))
        Console.SetOut(New StreamWriter(Console.OpenStandardOutput()) With {.AutoFlush = True})

        Assert.True(File.Exists(Path.Combine(archive, "DocumentSupplierLibrary.mdb")))
        ' Tab-separated columns: description, menu value, library version and archive version.
        ' Backslashes are doubled because this is a regex.
        Assert.Matches("DDT\tDocumentLibrary\\DocumentSupplierLibrary\\2\tversion [0-9.]+\tDB 1\.0\.0\.0", output.ToString())
        Assert.Contains("No form came back for DocumentLibrary\DocumentSupplierLibrary\1.", output.ToString())
    End Sub
End Class
