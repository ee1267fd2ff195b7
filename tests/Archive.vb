' Test helpers: a fresh archive for each test, documents put in through the rules, and answers to
' the modal dialogs that a window opens.
Imports Mono.Data.Sqlite
Imports DocumentSupplierLibrary.Rules
Imports xPlanToolkit.Windows.Form.MessageBox

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a new instance, so the constructor gives every test its own archive folder, its
''' two database files and a fresh dialog state, and Dispose removes any window the test left open.
''' The archive settings and the dialog answer are shared statics, which is why the assembly
''' attribute above runs the tests one at a time.
''' </summary>
Public MustInherit Class ArchiveTest
    Implements IDisposable

    ''' <summary>
    ''' A new GUID per instance keeps each test's files apart from every other test's.
    ''' </summary>
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "dsl-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Library As New DocumentSupplierLibrary.Common.LibraryManager

    ''' <summary>Suppliers 1 (ACME) and 2 (BETA) of the suppliers' stand-in file.</summary>
    Public Sub New()
        ' The Current folder must exist before Execute opens a file in it, since SQLite creates a
        ' missing database file but not its folder.
        Directory.CreateDirectory(Path.Combine(Folder, "Current"))
        ' The archive root plus the ArchiveCurrent subfolder is where the rules look for the
        ' database files, so these two settings must point at the folder made above.
        DataPLAN_SDK.Rules.Archives.ArchivePath = Folder
        DataPLAN_SDK.Rules.Setting.SettingArchive.ArchiveCurrent = "Current"
        ' The schema script is read from the Data folder beside the test assembly and run as a
        ' single command.
        Execute("DocumentSupplierLibrary.mdb", File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "DocumentSupplierLibrary.sql")))
        ' AUTOINCREMENT hands out ids in insert order, so the first supplier gets id 1 and the
        ' second id 2; Fill and every test depend on that numbering.
        Execute("PeopleSupplierLibrary.mdb", "CREATE TABLE People (Id INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT, AddressComplete TEXT);" &
                "INSERT INTO People (Name, AddressComplete) VALUES ('ACME', 'Via Roma 1, Milano'), ('BETA', 'Via Po 2, Torino');")
        ' With Answer set, every message box returns Yes at once without showing, so confirmations
        ' go ahead; LastText is cleared so a test can assert that no box was asked for.
        Dialog.Answer = DialogResult.Yes
        Dialog.LastText = Nothing
    End Sub

    ''' <summary>
    ''' Opening the connection creates the file when it is absent; the whole SQL text,
    ''' semicolon-separated statements included, goes in one command.
    ''' </summary>
    Protected Sub Execute(ByVal FileName As String, ByVal SQL As String)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "Current", FileName))
            connection.Open()
            Using cmd As New SqliteCommand(SQL, connection)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied into a list first, because disposing a form takes it out of
        ' Application.OpenForms, and changing a collection while enumerating it throws.
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            f.Dispose()
        Next
    End Sub

    ''' <summary>Stores the entity's default features (name, value).</summary>
    Protected Sub SetDefaults(ByVal ParamArray Features() As String)
        ' Features alternate name and value, so an odd count throws on Features(i + 1); with no
        ' arguments an empty table is stored, which takes every default away.
        Dim table As New DataPLAN_SDK.Data.Common.Feature_Entity_DefaultDataTable
        For i As Integer = 0 To Features.Length - 1 Step 2
            table.Rows.Add(Features(i), Features(i + 1))
        Next
        DataPLAN_SDK.Rules.Common.Feature_Entity_Default.AddNew(Setting.Common.EntityName, table, Nothing)
    End Sub

    ''' <summary>The features a document is saved with: the defaults, Name set to Value.</summary>
    Protected Function Features(Optional ByVal Name As String = "", Optional ByVal Value As String = "") As DataPLAN_SDK.Data.Common.Feature_Entity_DefaultDataTable
        ' Takes the current defaults from the rules and sets the one whose IdFeature equals Name
        ' exactly; with the empty default Name no feature normally matches and all values stay as
        ' stored. Example: with defaults Colore and Taglia, Features("Colore", "Rosso") gives
        ' Colore=Rosso and Taglia unchanged.
        Dim table As DataPLAN_SDK.Data.Common.Feature_Entity_DefaultDataTable = DataPLAN_SDK.Rules.Common.Feature_Entity_Default.GetList(Setting.Common.EntityName, Nothing)
        For Each r As DataPLAN_SDK.Data.Common.Feature_Entity_DefaultRow In table.Rows
            If r.IdFeature = Name Then r.FeatureValue = Value
        Next
        Return table
    End Function

    ''' <summary>Fills a header row and its lines (product id, price, quantity, IVA each).</summary>
    Protected Sub Fill(ByVal Header As DataTable, ByVal Details As DataTable, ByVal Id As Long, ByVal Number As String, ByVal DocumentDate As Date, ByVal IdPeople As Long, ByVal Lines()() As Double)
        Dim row As DataRow = Header.NewRow()
        ' Id 0 is used when adding a document; an existing id makes the same tables serve Modify.
        row("Id") = Id
        row("DocumentNumber") = Number
        row("DocumentDate") = DocumentDate
        row("IdPeople") = IdPeople
        ' The name is fixed by id alone: 1 gives the first supplier's name and any other id the
        ' second's.
        row("PeopleName") = If(IdPeople = 1, "ACME", "BETA")
        row("Reference") = "REF " & Number
        Header.Rows.Add(row)
        ' Rows.Add fills the details by column position, so these values must follow the table's
        ' column order. Example: {10, 10.0, 2, 22} gives product 10, code P10, IVA 22, price 10,
        ' quantity 2 and line total 20.
        For Each l As Double() In Lines
            Details.Rows.Add(Nothing, 0, CLng(l(0)), "P" & l(0), "Prodotto " & l(0), CShort(l(3)), l(1), CSng(l(2)), l(1) * l(2))
        Next
    End Sub

    Protected Function AddDDT(ByVal Number As String, ByVal DocumentDate As Date, ByVal IdPeople As Long, ByVal ParamArray Lines()() As Double) As Long
        Dim h As New DocumentSupplierLibrary.Data._DDT.DDTDataTable, d As New DocumentSupplierLibrary.Data._DDT.DDT_DetailsDataTable
        Fill(h, d, 0, Number, DocumentDate, IdPeople, Lines)
        ' Returns the new document's id; the features are the current defaults with nothing
        ' changed.
        Return Rules.DDT.AddNew(h, d, Features(), 0)
    End Function

    Protected Function AddNC(ByVal Number As String, ByVal DocumentDate As Date, ByVal IdPeople As Long, ByVal IdInvoice As Long, ByVal ParamArray Lines()() As Double) As Long
        Dim h As New DocumentSupplierLibrary.Data.NC.NCDataTable, d As New DocumentSupplierLibrary.Data.NC.NC_DetailsDataTable
        Fill(h, d, 0, Number, DocumentDate, IdPeople, Lines)
        ' Unlike the other two helpers, the last argument here is the invoice the document belongs
        ' to, not 0.
        Return Rules.NC.AddNew(h, d, Features(), IdInvoice)
    End Function

    Protected Function AddInvoice(ByVal Number As String, ByVal DocumentDate As Date, ByVal IdPeople As Long, ByVal ParamArray Lines()() As Double) As Long
        Dim h As New DocumentSupplierLibrary.Data.Invoice.InvoiceDataTable, d As New DocumentSupplierLibrary.Data.Invoice.Invoice_DetailsDataTable
        Fill(h, d, 0, Number, DocumentDate, IdPeople, Lines)
        Return Rules.Invoice.AddNew(h, d, Features(), 0)
    End Function

    ''' <summary>
    ''' Runs Answer on the next modal window of type T that opens while Open runs, and returns
    ''' what that window was; Answer closes it (by a button or DialogResult).
    ''' </summary>
    Protected Function OnDialog(Of T As Form)(ByVal Open As Action, ByVal Answer As Action(Of T)) As T
        ' The modal window blocks Open inside ShowDialog, but its message loop still runs this
        ' Forms timer's Tick, so Answer executes inside that loop. The seen check and timer.Stop
        ' make sure only the first matching window is answered.
        Dim seen As T = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Modal AndAlso f.Visible AndAlso seen Is Nothing Then
                                           seen = CType(f, T)
                                           timer.Stop()
                                           Try
                                               Answer(seen)
                                           Finally
                                               ' If Answer leaves the window open, for example
                                               ' after a failed assertion, Cancel closes it, so
                                               ' ShowDialog returns and the test does not hang.
                                               If f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                                           End Try
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Open()
        ' When Open shows no modal window, no tick ever runs before it returns, so seen stays
        ' Nothing; tests use that to assert that nothing opened.
        timer.Stop()
        Return seen
    End Function

    ''' <summary>A window as it is shown, loaded.</summary>
    Protected Function Shown(Of T As Form)(ByVal f As T) As T
        ' Show raises Load synchronously; DoEvents then runs the messages that showing queued, so
        ' the controls are filled before the test reads them.
        f.Show()
        Application.DoEvents()
        Return f
    End Function
End Class
