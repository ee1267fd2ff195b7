' Finds which supplier documents refer to a given product or supplier, returning one
' RelationShipDataTable that stacks invoice, credit-note (NC) and DDT rows. Both functions run
' three SELECTs in turn on one CommandConnection. Each query fills a fresh RelationShipDataTable,
' which is passed to Utility.FillImage with that document type's icon and then merged into the
' table the first query produced. When no connection is passed, a function opens its own from
' Setting.Archive.StringConnection, and only then does it roll back or close it. Every row also
' carries constant entity and sub-entity columns from Setting.Common and Document, so a consumer
' can tell which library and document kind it came from.
Imports DataPLAN_SDK
Imports xPlanToolkit.Common
Imports xPlanToolkit.Common.DataTable
Imports DocumentLibrary
Imports ProductLibrary
Imports PeopleSupplierLibrary

Namespace Rules
    Public Module RelationShip
        ''' <summary>
        ''' Ritorna un DataTable con i documenti fornitore (fatture, note di credito, DDT) che contengono il prodotto
        ''' </summary>
        ''' <param name="IdProduct">ID del prodotto da ricercare</param>
        ''' <param name="CommandConnection">Connessione, parametro opzionale</param>
        ''' <returns>DataPLAN_SDK.Data.Common.RelationShipDataTable</returns>
        Friend Function CheckProductLibrary(ByVal IdProduct As Long, Optional ByVal CommandConnection As DataPLAN_SDK.Rules.DataAccess.CommandConnection = Nothing) As DataPLAN_SDK.Data.Common.RelationShipDataTable
            ' True only when this function created the connection itself; it gates the rollback in
            ' Catch and the close in Finally, so neither acts on a connection the caller passed
            ' in.
            Dim bStartTransaction As Boolean = False
            Dim SQL As String = String.Empty

            Try
                ' A caller that already holds a CommandConnection can pass it in to run these
                ' selects inside its own transaction; otherwise a new one is built on the archive
                ' database.
                If IsNothing(CommandConnection) Then
                    CommandConnection = New DataPLAN_SDK.Rules.DataAccess.CommandConnection(Rules.Setting.Archive.StringConnection)
                    bStartTransaction = True
                End If

                ''#Fatture
                Dim RelationShipsDT As New DataPLAN_SDK.Data.Common.RelationShipDataTable

                ' These typed tables are never filled; they only supply TableName and column
                ' captions for building the SQL, so renamed columns follow automatically.
                Dim InvoiceDT As New Data.Invoice.InvoiceDataTable
                Dim InvoiceDetailsDT As New Data.Invoice.Invoice_DetailsDataTable

                ' EntityInfo is built in SQL with the & string operator as date, number and party
                ' name joined by ' - '. The inner join to the detail lines filters on IdProduct,
                ' so an invoice listing the product on two lines comes back twice from this query.
                ' IdProduct is a Long, so CStr yields only digits. The SubEntityType enum is
                ' concatenated into a quoted literal, so the column receives its numeric value as
                ' text.
                SQL = "Select " & InvoiceDT.TableName & "." & InvoiceDT.IdColumn.Caption & _
                    ", " & _
                    InvoiceDT.DocumentDateColumn.Caption & "&' - '&" & InvoiceDT.DocumentNumberColumn.Caption & "&' - '&" & InvoiceDT.PeopleNameColumn.Caption & " AS " & RelationShipsDT.EntityInfoColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityName & "' AS " & RelationShipsDT.EntityNameColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityDescription & "' AS " & RelationShipsDT.EntityDescriptionColumn.Caption & _
                    ", '" & Document.SubEntityType.Invoice & "' AS " & RelationShipsDT.SubEntityTypeColumn.Caption & _
                    ", '" & Document.GetSubEntityTypeString(Document.SubEntityType.Invoice) & "' AS " & RelationShipsDT.SubEntityDescriptionColumn.Caption & _
                    ", " & _
                    InvoiceDT.IsTrashedColumn.Caption & " AS " & RelationShipsDT.IsTrashedColumn.Caption & _
                    " FROM " & InvoiceDT.TableName & _
                    " INNER JOIN " & InvoiceDetailsDT.TableName & " ON " & InvoiceDT.TableName & "." & InvoiceDT.IdColumn.Caption & "=" & InvoiceDetailsDT.TableName & "." & InvoiceDetailsDT.IdDocumentColumn.Caption & _
                    " WHERE " & InvoiceDetailsDT.TableName & "." & InvoiceDetailsDT.IdProductColumn.Caption & "=" & CStr(IdProduct)

                ' cmdSelect's return value replaces RelationShipsDT, so the table used from here
                ' on is whatever cmdSelect hands back.
                RelationShipsDT = DataPLAN_SDK.Rules.DataAccess.cmdSelect(RelationShipsDT, SQL, CommandConnection)

                ' FillImage is called per document type before merging, so each call sees only
                ' that type's rows and that type's icon.
                Utility.FillImage(RelationShipsDT, RelationShipsDT.ImageColumn.Caption, My.Resources.Resources.Document_Invoice)

                ' ResultDT is a second reference to the invoice table, not a copy; the NC and DDT
                ' rows are merged into this same object, which is the one returned.
                Dim ResultDT As DataPLAN_SDK.Data.Common.RelationShipDataTable = RelationShipsDT

                ''#Note di credito
                Dim NCDT As New Data.NC.NCDataTable
                ' As with the invoice tables, used only for names and captions.
                Dim NCDetailsDT As New Data.NC.NC_DetailsDataTable

                ' Same column list and aliases as the invoice query, so the result has the shape
                ' Merge expects; only the source tables, the icon and SubEntityType.NC differ.
                SQL = "Select " & NCDT.TableName & "." & NCDT.IdColumn.Caption & _
                    ", " & _
                    NCDT.DocumentDateColumn.Caption & "&' - '&" & NCDT.DocumentNumberColumn.Caption & "&' - '&" & NCDT.PeopleNameColumn.Caption & " AS " & RelationShipsDT.EntityInfoColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityName & "' AS " & RelationShipsDT.EntityNameColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityDescription & "' AS " & RelationShipsDT.EntityDescriptionColumn.Caption & _
                    ", '" & Document.SubEntityType.NC & "' AS " & RelationShipsDT.SubEntityTypeColumn.Caption & _
                    ", '" & Document.GetSubEntityTypeString(Document.SubEntityType.NC) & "' AS " & RelationShipsDT.SubEntityDescriptionColumn.Caption & _
                    ", " & _
                    NCDT.IsTrashedColumn.Caption & " AS " & RelationShipsDT.IsTrashedColumn.Caption & _
                    " FROM " & NCDT.TableName & _
                    " INNER JOIN " & NCDetailsDT.TableName & " ON " & NCDT.TableName & "." & NCDT.IdColumn.Caption & "=" & NCDetailsDT.TableName & "." & NCDetailsDT.IdDocumentColumn.Caption & _
                    " WHERE " & NCDetailsDT.TableName & "." & NCDetailsDT.IdProductColumn.Caption & "=" & CStr(IdProduct)

                ' A new table is needed here: without it RelationShipsDT would still point at the
                ' object ResultDT holds, and the NC select would work on the invoice result
                ' itself.
                RelationShipsDT = New DataPLAN_SDK.Data.Common.RelationShipDataTable
                RelationShipsDT = DataPLAN_SDK.Rules.DataAccess.cmdSelect(RelationShipsDT, SQL, CommandConnection)
                Utility.FillImage(RelationShipsDT, RelationShipsDT.ImageColumn.Caption, My.Resources.Resources.Document_NC)

                ' Adds the credit-note rows to the invoice table held by ResultDT.
                ResultDT.Merge(RelationShipsDT)

                ''#DDT
                Dim DDTDT As New Data._DDT.DDTDataTable
                ' Used only for names and captions.
                Dim DDTDetailsDT As New Data._DDT.DDT_DetailsDataTable

                ' Third query in the same shape, for DDT documents and their detail lines.
                SQL = "Select " & DDTDT.TableName & "." & DDTDT.IdColumn.Caption & _
                    ", " & _
                    DDTDT.DocumentDateColumn.Caption & "&' - '&" & DDTDT.DocumentNumberColumn.Caption & "&' - '&" & DDTDT.PeopleNameColumn.Caption & " AS " & RelationShipsDT.EntityInfoColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityName & "' AS " & RelationShipsDT.EntityNameColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityDescription & "' AS " & RelationShipsDT.EntityDescriptionColumn.Caption & _
                    ", '" & Document.SubEntityType.DDT & "' AS " & RelationShipsDT.SubEntityTypeColumn.Caption & _
                    ", '" & Document.GetSubEntityTypeString(Document.SubEntityType.DDT) & "' AS " & RelationShipsDT.SubEntityDescriptionColumn.Caption & _
                    ", " & _
                    DDTDT.IsTrashedColumn.Caption & " AS " & RelationShipsDT.IsTrashedColumn.Caption & _
                    " FROM " & DDTDT.TableName & _
                    " INNER JOIN " & DDTDetailsDT.TableName & " ON " & DDTDT.TableName & "." & DDTDT.IdColumn.Caption & "=" & DDTDetailsDT.TableName & "." & DDTDetailsDT.IdDocumentColumn.Caption & _
                    " WHERE " & DDTDetailsDT.TableName & "." & DDTDetailsDT.IdProductColumn.Caption & "=" & CStr(IdProduct)

                ' Again a fresh table, so the DDT select does not reuse the object ResultDT points
                ' to.
                RelationShipsDT = New DataPLAN_SDK.Data.Common.RelationShipDataTable
                RelationShipsDT = DataPLAN_SDK.Rules.DataAccess.cmdSelect(RelationShipsDT, SQL, CommandConnection)
                Utility.FillImage(RelationShipsDT, RelationShipsDT.ImageColumn.Caption, My.Resources.Resources.Document_DDT)

                ' After this merge ResultDT holds the rows of all three queries.
                ResultDT.Merge(RelationShipsDT)

                ' Worked case: a product on one invoice line, on lines of two different credit
                ' notes and on no DDT line gives 1, 2 and 0 rows from the three queries, and the
                ' last two results are merged into the invoice table.
                Return ResultDT

            Catch ex As Exception
                ' Rolls back only a transaction on a connection this function opened; a caller's
                ' transaction is left for the caller to handle.
                If bStartTransaction Then CommandConnection.Transaction.Rollback()
                ' Rethrows the exception to the caller after the rollback.
                Throw ex
            Finally
                ' Runs on success and failure alike; a caller-supplied connection stays open.
                If bStartTransaction Then CommandConnection.Connection.Close()
            End Try
        End Function


        ''' <summary>
        ''' Same three-query pattern as CheckProductLibrary, but documents are matched on their
        ''' header IdPeople against IdSupplier. No detail table is joined, so each query returns one
        ''' row per matching document header.
        ''' </summary>
        Friend Function CheckSupplierLibrary(ByVal IdSupplier As Long, Optional ByVal CommandConnection As DataPLAN_SDK.Rules.DataAccess.CommandConnection = Nothing) As DataPLAN_SDK.Data.Common.RelationShipDataTable
            ' True only when the connection is created here; it gates the commit, the rollback and
            ' the close.
            Dim bStartTransaction As Boolean = False
            Dim SQL As String = String.Empty

            Try
                ' Lets a caller run these selects on its own connection and transaction.
                If IsNothing(CommandConnection) Then
                    CommandConnection = New DataPLAN_SDK.Rules.DataAccess.CommandConnection(Rules.Setting.Archive.StringConnection)
                    bStartTransaction = True
                End If

                ''#Fatture
                Dim RelationShipsDT As New DataPLAN_SDK.Data.Common.RelationShipDataTable

                Dim InvoiceDT As New Data.Invoice.InvoiceDataTable

                ' No join: the filter uses the invoice header's IdPeople column, and the Long
                ' IdSupplier becomes digits through CStr.
                SQL = "Select " & InvoiceDT.TableName & "." & InvoiceDT.IdColumn.Caption & _
                    ", " & _
                    InvoiceDT.DocumentDateColumn.Caption & "&' - '&" & InvoiceDT.DocumentNumberColumn.Caption & "&' - '&" & InvoiceDT.PeopleNameColumn.Caption & " AS " & RelationShipsDT.EntityInfoColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityName & "' AS " & RelationShipsDT.EntityNameColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityDescription & "' AS " & RelationShipsDT.EntityDescriptionColumn.Caption & _
                    ", '" & Document.SubEntityType.Invoice & "' AS " & RelationShipsDT.SubEntityTypeColumn.Caption & _
                    ", '" & Document.GetSubEntityTypeString(Document.SubEntityType.Invoice) & "' AS " & RelationShipsDT.SubEntityDescriptionColumn.Caption & _
                    ", " & _
                    InvoiceDT.IsTrashedColumn.Caption & " AS " & RelationShipsDT.IsTrashedColumn.Caption & _
                    " FROM " & InvoiceDT.TableName & _
                    " WHERE " & InvoiceDT.TableName & "." & InvoiceDT.IdPeopleColumn.Caption & "=" & CStr(IdSupplier)

                RelationShipsDT = DataPLAN_SDK.Rules.DataAccess.cmdSelect(RelationShipsDT, SQL, CommandConnection)

                Utility.FillImage(RelationShipsDT, RelationShipsDT.ImageColumn.Caption, My.Resources.Resources.Document_Invoice)

                ' Reference to the invoice table, not a copy; the later results are merged into
                ' it.
                Dim ResultDT As DataPLAN_SDK.Data.Common.RelationShipDataTable = RelationShipsDT

                ''#Note di credito
                Dim NCDT As New Data.NC.NCDataTable

                ' Same column list as the invoice query, so Merge lines up the columns.
                SQL = "Select " & NCDT.TableName & "." & NCDT.IdColumn.Caption & _
                    ", " & _
                    NCDT.DocumentDateColumn.Caption & "&' - '&" & NCDT.DocumentNumberColumn.Caption & "&' - '&" & NCDT.PeopleNameColumn.Caption & " AS " & RelationShipsDT.EntityInfoColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityName & "' AS " & RelationShipsDT.EntityNameColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityDescription & "' AS " & RelationShipsDT.EntityDescriptionColumn.Caption & _
                    ", '" & Document.SubEntityType.NC & "' AS " & RelationShipsDT.SubEntityTypeColumn.Caption & _
                    ", '" & Document.GetSubEntityTypeString(Document.SubEntityType.NC) & "' AS " & RelationShipsDT.SubEntityDescriptionColumn.Caption & _
                    ", " & _
                    NCDT.IsTrashedColumn.Caption & " AS " & RelationShipsDT.IsTrashedColumn.Caption & _
                    " FROM " & NCDT.TableName & _
                    " WHERE " & NCDT.TableName & "." & NCDT.IdPeopleColumn.Caption & "=" & CStr(IdSupplier)

                ' A fresh table, so the NC select does not work on the object ResultDT holds.
                RelationShipsDT = New DataPLAN_SDK.Data.Common.RelationShipDataTable
                RelationShipsDT = DataPLAN_SDK.Rules.DataAccess.cmdSelect(RelationShipsDT, SQL, CommandConnection)
                Utility.FillImage(RelationShipsDT, RelationShipsDT.ImageColumn.Caption, My.Resources.Resources.Document_NC)

                ResultDT.Merge(RelationShipsDT)

                ''#DDT
                Dim DDTDT As New Data._DDT.DDTDataTable

                ' DDT headers filtered the same way on IdPeople.
                SQL = "Select " & DDTDT.TableName & "." & DDTDT.IdColumn.Caption & _
                    ", " & _
                    DDTDT.DocumentDateColumn.Caption & "&' - '&" & DDTDT.DocumentNumberColumn.Caption & "&' - '&" & DDTDT.PeopleNameColumn.Caption & " AS " & RelationShipsDT.EntityInfoColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityName & "' AS " & RelationShipsDT.EntityNameColumn.Caption & _
                    ", '" & Rules.Setting.Common.EntityDescription & "' AS " & RelationShipsDT.EntityDescriptionColumn.Caption & _
                    ", '" & Document.SubEntityType.DDT & "' AS " & RelationShipsDT.SubEntityTypeColumn.Caption & _
                    ", '" & Document.GetSubEntityTypeString(Document.SubEntityType.DDT) & "' AS " & RelationShipsDT.SubEntityDescriptionColumn.Caption & _
                    ", " & _
                    DDTDT.IsTrashedColumn.Caption & " AS " & RelationShipsDT.IsTrashedColumn.Caption & _
                    " FROM " & DDTDT.TableName & _
                    " WHERE " & DDTDT.TableName & "." & DDTDT.IdPeopleColumn.Caption & "=" & CStr(IdSupplier)

                ' A fresh table again before the DDT select.
                RelationShipsDT = New DataPLAN_SDK.Data.Common.RelationShipDataTable
                RelationShipsDT = DataPLAN_SDK.Rules.DataAccess.cmdSelect(RelationShipsDT, SQL, CommandConnection)
                Utility.FillImage(RelationShipsDT, RelationShipsDT.ImageColumn.Caption, My.Resources.Resources.Document_DDT)

                ResultDT.Merge(RelationShipsDT)

                ' Commits only an owned connection, and only after all three selects and merges
                ' have succeeded.
                If bStartTransaction Then CommandConnection.Transaction.Commit()

                Return ResultDT

            Catch ex As Exception
                ' Rolls back only what this function opened; a caller's transaction is left to the
                ' caller.
                If bStartTransaction Then CommandConnection.Transaction.Rollback()
                Throw ex
            Finally
                ' Closes only an owned connection, on both success and failure.
                If bStartTransaction Then CommandConnection.Connection.Close()
            End Try
        End Function
    End Module
End Namespace
