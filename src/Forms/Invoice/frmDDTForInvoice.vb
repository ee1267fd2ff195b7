' Lists one supplier's DDT records that are not closed and returns the ids of the rows the user
' selects. The constructor stores the supplier id and fills the grid at once. Selection changes
' keep OK enabled only while a row is selected, and Escape disposes the form.
Namespace Forms.Invoice
Public Class frmDDTForInvoice
    Public ReadOnly Property Ids() As List(Of Long)
        Get
            Dim result As New List(Of Long)
            For Each row As DataGridViewRow In DGW.SelectedRows
                ' Column 0 of each selected row is taken as the id, so it must hold a value
                ' convertible to Long.
                result.Add(CLng(row.Cells(0).Value))
            Next
            Return result
        End Get
    End Property
    Private m_IdSupplier As Long

    Public Sub New(ByVal IdSupplier As Long)
        MyBase.New()
        InitializeComponent()
        Me.m_IdSupplier = IdSupplier
        Grid_Fill()
    End Sub

    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub Grid_Fill()
        Try
            DGW.Enabled = False
            Me.Cursor = Cursors.WaitCursor
            Dim list As Data._DDT.DDTDataTable
            Dim filter As New Rules.DDT.SearchFilter
            filter.Feature_Clear()
            filter.IdPeople = CStr(m_IdSupplier)
            ' Limits the list to records that are not closed.
            filter.IsClosed = CStr(False)
            list = Rules.DDT.GetList(filter, Nothing)
            DGW.DataSource = list
            If DGW.RowCount > 0 Then
                DGW.Rows(0).Selected = True
                ' Called directly so OK reflects the preselected first row.
                DGW_SelectionChanged(DGW, EventArgs.Empty)
            End If
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            DGW.Enabled = True
        End Try
    End Sub

    Private Sub DGW_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DGW.SelectionChanged
        btnOK.Enabled = DGW.SelectedRows.Count > 0
    End Sub

End Class
End Namespace
