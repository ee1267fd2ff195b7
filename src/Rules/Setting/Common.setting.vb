' Holds this library's identity strings: EntityName names the .mdb file that
' Archive.StringConnection opens, and with EntityDescription it labels every row the relationship
' queries return.
Namespace Rules.Setting
    Public Module Common
        Friend EntityNameParent As String = "DocumentLibrary"
        Public EntityName As String = "DocumentSupplierLibrary"
        Friend EntityDescription As String = "Documenti fornitore"

        Friend EntityDependance() As String = {"DocumentLibrary", _
                                               "ProductLibrary", _
                                               "PeopleSupplierLibrary"}
    End Module
End Namespace
