' Stand-in for the host's sibling library PeopleSupplierLibrary, written for this project: the
' suppliers live in its own archive file PeopleSupplierLibrary.mdb beside the library's, in the
' table People (Id, Name, AddressComplete).
Imports DataPLAN_SDK.Rules

Namespace PeopleSupplierLibrary.Rules.Setting
    Public Module Common
        Public EntityName As String = "PeopleSupplierLibrary"
    End Module
End Namespace

Namespace PeopleSupplierLibrary.Data
    Public Class People
        Public Class EntityDataTable
            Inherits DataTable
            Public ReadOnly Property IdColumn As DataColumn = Columns.Add("Id", GetType(Long))
            Public ReadOnly Property NameColumn As DataColumn = Columns.Add("Name", GetType(String))
            Public ReadOnly Property AddressCompleteColumn As DataColumn = Columns.Add("AddressComplete", GetType(String))
        End Class
    End Class
End Namespace

Namespace PeopleSupplierLibrary.Rules
    Public Module Entity
        Private Const Table As String = "CREATE TABLE IF NOT EXISTS People (Id INTEGER PRIMARY KEY AUTOINCREMENT, Name TEXT, AddressComplete TEXT)"

        Friend Function GetList(ByVal SQL As String, ByVal ParamArray Values() As Object) As Data.People.EntityDataTable
            Dim own As DataAccess.CommandConnection = OwnArchive("PeopleSupplierLibrary.mdb", Table)
            Try
                Return cmdSelect(New Data.People.EntityDataTable, SQL, own, Values)
            Finally
                own.Connection.Close()
            End Try
        End Function

        Public Function GetSingle(ByVal Id As Long, ByVal CommandConnection As DataAccess.CommandConnection) As Data.People.EntityDataTable
            Return GetList("SELECT * FROM People WHERE Id=?", Id)
        End Function
    End Module
End Namespace

Namespace PeopleSupplierLibrary.Controls
    ''' <summary>A button-like label and a list of the suppliers; SelectedValue is the Id.</summary>
    Public Class ComboPeople
        Inherits UserControl

        Private ReadOnly lblName As New Label With {.Dock = DockStyle.Left}
        Private WithEvents cmb As New ComboBox With {.Dock = DockStyle.Fill, .DropDownStyle = ComboBoxStyle.DropDownList}
        Private ReadOnly m_People As Data.People.EntityDataTable
        Public Event SelectedIndexChanged(ByVal e As EventArgs)

        Public Sub New()
            Controls.Add(cmb)
            Controls.Add(lblName)
            m_People = Rules.Entity.GetList("SELECT * FROM People ORDER BY Name")
            For Each r As DataRow In m_People.Rows
                cmb.Items.Add(r("Name"))
            Next
        End Sub

        Public Property BtnText As String
            Get
                Return lblName.Text
            End Get
            Set(ByVal value As String)
                lblName.Text = value
            End Set
        End Property

        Public Property BtnWidth As Integer
            Get
                Return lblName.Width
            End Get
            Set(ByVal value As Integer)
                lblName.Width = value
            End Set
        End Property

        Public Property BtnPadding As Padding
            Get
                Return lblName.Padding
            End Get
            Set(ByVal value As Padding)
                lblName.Padding = value
            End Set
        End Property

        Public Property BtnTextAlign As ContentAlignment
            Get
                Return lblName.TextAlign
            End Get
            Set(ByVal value As ContentAlignment)
                lblName.TextAlign = value
            End Set
        End Property

        Public Property SelectedValue As Object
            Get
                If cmb.SelectedIndex < 0 Then Return Nothing
                Return m_People.Rows(cmb.SelectedIndex)("Id")
            End Get
            Set(ByVal value As Object)
                Dim index As Integer = -1
                For i As Integer = 0 To m_People.Rows.Count - 1
                    If value IsNot Nothing AndAlso CLng(m_People.Rows(i)("Id")) = CLng(value) Then index = i
                Next
                cmb.SelectedIndex = index
            End Set
        End Property

        Public Property SelectedName As String
            Get
                Return cmb.Text
            End Get
            Set(ByVal value As String)
                cmb.SelectedIndex = cmb.Items.IndexOf(value)
            End Set
        End Property

        Private Sub cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmb.SelectedIndexChanged
            RaiseEvent SelectedIndexChanged(e)
        End Sub
    End Class
End Namespace
