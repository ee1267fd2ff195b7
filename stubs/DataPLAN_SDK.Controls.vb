' Stand-in for the host's DataPLAN_SDK forms, controls and library interface, written for this
' project: only the members that DocumentSupplierLibrary calls.

Namespace DataPLAN_SDK.Common
    ''' <summary>What the host calls on every library it loads.</summary>
    Public Interface IEntity
        Function MenuItemClick(ByVal value As String) As System.Windows.Forms.Form
        Function LicenseGetNumber() As String
        Function LicenseCheck(ByVal ShowForm As Boolean) As Boolean
        Function LicenseSetValue(ByVal entityName As String, ByVal license As String) As Boolean
        Function LicenseGetCode() As String
    End Interface

    ''' <summary>An item of the host's menu.</summary>
    Public Class ListViewItem
        Public Text As String
        Public Value As String
        Public Image As Image
        Public LibraryMng As IEntity
        Public IsLibrary As Boolean
        Public IsTreeNode As Boolean
        Public IsGroup As Boolean
        Public IsListViewItem As Boolean
        Public Group As ListViewGroup
        Public Version As String
        Public DBVersion As String
    End Class
End Namespace

Namespace DataPLAN_SDK.Forms
    Public Class frmBase
        Inherits System.Windows.Forms.Form
    End Class
End Namespace

Namespace DataPLAN_SDK.Controls
    Public Class Button
        Inherits System.Windows.Forms.Button
    End Class

    Public Class ToolStrip
        Inherits System.Windows.Forms.ToolStrip
        Public Sub New()
            MyBase.New(New ToolStripItem() {})
        End Sub
    End Class

    Public Class StatusStrip
        Inherits System.Windows.Forms.StatusStrip
    End Class

    ''' <summary>A grid of features whose values can be edited.</summary>
    Public Class ControlFeatureGrid
        Inherits UserControl
        Protected ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        Private m_Features As Data.Common.Feature_Entity_DefaultDataTable
        Public ItemChecked As Boolean

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Overridable Property Features As Data.Common.Feature_Entity_DefaultDataTable
            Get
                Return m_Features
            End Get
            Set(ByVal value As Data.Common.Feature_Entity_DefaultDataTable)
                m_Features = value
                Grid.DataSource = value
                If value IsNot Nothing AndAlso Grid.Columns.Contains("IdFeature") Then Grid.Columns("IdFeature").ReadOnly = True
            End Set
        End Property
    End Class

    ''' <summary>The grid of an entity's default features; FeaturePanel adds one to it.</summary>
    Public Class FeatureEntityDefaultGrid
        Inherits ControlFeatureGrid
        Public EntityName As String
        Private WithEvents m_Panel As FeatureEntityDefaultPanel

        Public Property FeaturePanel As FeatureEntityDefaultPanel
            Get
                Return m_Panel
            End Get
            Set(ByVal value As FeatureEntityDefaultPanel)
                m_Panel = value
            End Set
        End Property

        Private Sub m_Panel_FeatureAdd(ByVal Name As String, ByVal Value As String) Handles m_Panel.FeatureAdd
            If Features Is Nothing Then Features = New Data.Common.Feature_Entity_DefaultDataTable
            Dim row As Data.Common.Feature_Entity_DefaultRow = CType(Features.NewRow(), Data.Common.Feature_Entity_DefaultRow)
            row.IdFeature = Name
            row.FeatureValue = Value
            Features.Rows.Add(row)
        End Sub
    End Class

    ''' <summary>Name and value fields that add a default feature.</summary>
    Public Class FeatureEntityDefaultPanel
        Inherits Panel
        Public Enum StatusType
            Visible
        End Enum

        Public Status As StatusType
        Public ReadOnly txtName As New TextBox With {.Location = New Point(60, 6), .Width = 150}
        Public ReadOnly txtValue As New TextBox With {.Location = New Point(280, 6), .Width = 150}
        Public WithEvents btnAdd As New System.Windows.Forms.Button With {.Location = New Point(440, 5), .Text = "Aggiungi", .Width = 65}
        Public Event FeatureAdd(ByVal Name As String, ByVal Value As String)

        Public Sub New()
            Controls.Add(New Label With {.Text = "Nome:", .Location = New Point(6, 9), .Width = 50})
            Controls.Add(txtName)
            Controls.Add(New Label With {.Text = "Valore:", .Location = New Point(220, 9), .Width = 55})
            Controls.AddRange(New Control() {txtValue, btnAdd})
        End Sub

        Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
            If txtName.Text = String.Empty Then Exit Sub
            RaiseEvent FeatureAdd(txtName.Text, txtValue.Text)
            txtName.Clear()
            txtValue.Clear()
        End Sub
    End Class
End Namespace
