' Lists supplier invoices in a grid, filtered by a search filter shared with a search dialog, and
' opens invoices for creation or editing. Grid_Fill reloads the grid from Rules.Invoice.GetList
' using the current filter. It is called on load, on F5, after a search is confirmed, and after
' any add, edit or delete that succeeds. Write permission, checked once on load, decides which
' buttons work, and the keyboard shortcuts go through those same buttons. DoubleClickModify lets
' the form act as a picker, closing with OK instead of opening the editor.
Namespace Forms.Invoice
Public Class frmInvoice
    Inherits DataPLAN_SDK.Forms.frmBase

#Region " Declarations "

    ''' <summary>
    ''' One filter object is shared with m_frmSearch, which edits its feature table in place, so the
    ''' values the user chose are kept between searches.
    ''' </summary>
    Private m_Filter As New Rules.Invoice.SearchFilter
    Private m_ToFilter As Boolean = False
    Private m_frmSearch As Forms.Invoice.frmInvoice_SearchFilter
    ''' <summary>
    ''' When false, a double-click closes the form with OK instead of opening the editor. This is
    ''' for callers that show the form to pick an invoice through Id and Code.
    ''' </summary>
    Public DoubleClickModify As Boolean = True

#End Region

#Region " Properties "

    ''' <summary>
    ''' Reads cell 0 of the first selected row; -1 means no row is selected.
    ''' </summary>
    Public ReadOnly Property Id() As Long
        Get
            If Me.DGW.SelectedRows.Count > 0 Then
                Return Me.DGW.SelectedRows(0).Cells(0).Value
            End If
            Return -1
        End Get
    End Property

    ''' <summary>
    ''' Reads cell 3 of the first selected row; it returns an empty string when no row is selected.
    ''' </summary>
    Public ReadOnly Property Code() As String
        Get
            If Me.DGW.SelectedRows.Count > 0 Then
                Return Me.DGW.SelectedRows(0).Cells(3).Value
            End If
            Return String.Empty
        End Get
    End Property

#End Region

#Region " Costructor "

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        ' Imposta il titolo del form
        MyBase.Text = Rules.Setting.Common.EntityDescription & "-" & Rules.Document.GetSubEntityTypeString(Rules.Document.SubEntityType.Invoice) & ": riepilogo"
        ' The search dialog is created once and kept, so it holds the filter's state for the life
        ' of this form.
        m_frmSearch = New Forms.Invoice.frmInvoice_SearchFilter(m_Filter)
        ' Blanks every feature value before the first search, because an empty value in the filter
        ' means any value.
        For Each r As DataPLAN_SDK.Data.Common.Feature_Entity_DefaultRow In m_Filter.Feature.Rows
            r.FeatureValue = String.Empty
        Next
    End Sub

#End Region

#Region " Form "

    ''' <summary>
    ''' The context menu items copy the state of their toolbar buttons, so both routes obey the same
    ''' Write permission.
    ''' </summary>
    Private Sub frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'carica i dati
        Grid_Fill()
        'permessi
        Dim isAllowedWrite As Boolean = DataPLAN_SDK.Rules.Security.Common.CheckPermission(Rules.Setting.Common.EntityName, DataPLAN_SDK.Rules.Security.Common.PermitionType.Write)
        Me.btnNew.Enabled = isAllowedWrite
        Me.btnModify.Enabled = isAllowedWrite
        Me.btnDelete.Enabled = isAllowedWrite
        Me.btnNewContext.Enabled = isAllowedWrite
        Me.btnModifyContext.Enabled = Me.btnModify.Enabled
        Me.btnDeleteContext.Enabled = Me.btnDelete.Enabled
    End Sub

    ''' <summary>
    ''' The F2, F3 and Delete shortcuts run their handlers only when the matching button is enabled.
    ''' F9 is not checked, because the defaults form checks Modify itself.
    ''' </summary>
    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Dispose()
            Case Keys.F5
                Grid_Fill()
            Case Keys.F2
                If Me.btnModify.Enabled Then btnModify_Click(Me.btnModify, System.EventArgs.Empty)
            Case Keys.F3
                If Me.btnNew.Enabled Then btnNew_Click(Me.btnNew, System.EventArgs.Empty)
            Case Keys.Delete
                If Me.btnDelete.Enabled Then btnDelete_Click(Me.btnDelete, System.EventArgs.Empty)
            Case Keys.F9
                btnFeatureDefault_Click(Me.btnFeatureDefault, System.EventArgs.Empty)
        End Select
    End Sub

#End Region

#Region " Functions "
    ''' <summary>
    ''' A cancelled dialog returns before Grid_Fill, so the grid keeps its old rows. OK reloads the
    ''' grid with the filter the dialog edited.
    ''' </summary>
    Public Sub Requery()
        With Me.m_frmSearch
            If .ShowDialog = DialogResult.OK Then
                Me.m_Filter = .Filter
            Else
                Exit Sub
            End If
        End With
        'carica la griglia
        Grid_Fill()
    End Sub

    ''' <summary>
    ''' RowIndex is clamped to the last row. For example, a RowIndex of 7 with 5 rows left selects
    ''' row 4. Errors are shown, and Finally always re-enables the grid and toolbar.
    ''' </summary>
    Private Sub Grid_Fill(Optional ByVal RowIndex As Integer = 0)
        Try
            Me.DGW.Enabled = False
            Me.tsMain.Enabled = False
            Me.Cursor = Cursors.WaitCursor
            'aggiorna il dataset
            Dim dt As Data.Invoice.InvoiceDataTable = Rules.Invoice.GetList(Me.m_Filter, Nothing)
            'imposta la griglia
            Me.DGW.DataSource = dt
            'visualizza le righe caricate
            If Me.DGW.RowCount > 0 Then Me.DGW.Rows(Math.Min(RowIndex, Me.DGW.RowCount - 1)).Selected = True
            Me.lblRowCount.Text = "Trovati: " & Me.DGW.RowCount
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            Me.DGW.Enabled = True
            Me.tsMain.Enabled = True
        End Try
    End Sub

#End Region

#Region " Events Handlers "

    ''' <summary>
    ''' New invoice: passing id 0 to frmInvoice_Single means create, and the grid reloads only when
    ''' that form ends with OK.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click, btnNewContext.Click
        Try
            With New Forms.Invoice.frmInvoice_Single(0, 0)
                If .ShowDialog = DialogResult.OK Then
                    Grid_Fill()
                End If
            End With
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every selected row opens its own modal editor in turn.
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click, btnModifyContext.Click
        Try
            Me.DGW.Enabled = False
            Me.tsMain.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            ' The Exit Sub still passes through Finally, which restores the cursor and controls.
            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
                Exit Sub
            End If

            ' rowIndex ends up as the index of the last row whose editor returned OK. result
            ' becomes OK if any editor did, and then the grid reloads with that row selected.
            Dim rowIndex As Integer = 0
            Dim result As Windows.Forms.DialogResult = Windows.Forms.DialogResult.None
            For Each r As DataGridViewRow In DGW.SelectedRows
                With New Forms.Invoice.frmInvoice_Single(CLng(r.Cells(0).Value), 0)
                    If .ShowDialog = DialogResult.OK Then
                        rowIndex = r.Index
                        result = .DialogResult
                    End If
                    .Dispose()
                End With
            Next
            If result = System.Windows.Forms.DialogResult.OK Then
                Grid_Fill(rowIndex)
            End If
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            Me.DGW.Enabled = True
            Me.tsMain.Enabled = True
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click, btnDeleteContext.Click
        Try
            Me.DGW.Enabled = False
            Me.tsMain.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Stop)
                Exit Sub
            End If

            ' Only a Yes answer trashes the rows. Each selected id goes to Rules.Invoice.Trash,
            ' and the grid reloads once after the loop.
            If xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Sei sicuro?", "Spostamento nel cestino...", MessageBoxButtons.YesNo, xPlanToolkit.Windows.Form.MessageBox.Dialog.Icon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                For Each r As DataGridViewRow In DGW.SelectedRows
                    Rules.Invoice.Trash(CType(r.Cells(0).Value, Integer), Nothing, Nothing)
                    'elimina il file se quello corretto è aperto
                    If Not IsNothing(Me.Tag) Then Me.Tag.Trash()
                Next
                'aggiorna l'elenco
                Grid_Fill()
            End If
        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Cursors.Default
            Me.DGW.Enabled = True
            Me.tsMain.Enabled = True
        End Try
    End Sub

    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        Me.Requery()
    End Sub

    ''' <summary>
    ''' The defaults form is modal and is disposed as soon as it closes.
    ''' </summary>
    Private Sub btnFeatureDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeatureDefault.Click
        With New Forms.Invoice.frmInvoice_Feature_Default
            .ShowDialog()
            .Dispose()
        End With
    End Sub

#End Region

#Region " Griglia "

    ''' <summary>
    ''' Space sets DialogResult to OK, which closes the form only when it was shown as a dialog.
    ''' </summary>
    Private Sub DGW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGW.KeyDown
        Select Case e.KeyCode
            Case Keys.Space
                Me.DialogResult = Windows.Forms.DialogResult.OK
        End Select
    End Sub

    ''' <summary>
    ''' Double-click editing still requires the Modify button to be enabled.
    ''' </summary>
    Private Sub DGW_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGW.MouseDoubleClick
        If DoubleClickModify Then
            If Me.btnModify.Enabled Then btnModify_Click(Me.btnModify, System.EventArgs.Empty)
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

#End Region

End Class
End Namespace
