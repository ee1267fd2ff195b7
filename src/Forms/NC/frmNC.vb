' Lists NC documents in a grid and lets the user search, edit, trash and set default features for
' them. Grid_Fill loads the grid from DocumentSupplierLibrary.Rules.NC.GetList using the shared
' m_Filter, which Requery replaces with the search dialog's filter after OK. The toolbar, context
' menu, keyboard shortcuts and double-click all go through the same button handlers. Once
' Grid_Fill has run, Load sets the Modify and Delete buttons from a write-permission check, and
' the shortcut and double-click paths honour those buttons' Enabled state. The selected row is
' read back through Id and Code after Space or double-click sets DialogResult to OK.
Imports xPlanToolkit.Windows
Imports DataPLAN_SDK.Rules

Namespace Forms.NC
Public Class frmNC
    Inherits DataPLAN_SDK.Forms.frmBase

    Public ReadOnly Property Id() As Long
        Get
            If DGW.SelectedRows.Count > 0 Then
                ' Cell 0 holds the document Id, and only the first selected row is read; -1 means
                ' no row is selected.
                Id = DGW.SelectedRows(0).Cells(0).Value
            Else
                Id = -1
            End If
        End Get
    End Property

    Public ReadOnly Property Code() As String
        Get
            If DGW.SelectedRows.Count > 0 Then
                ' Cell 4 is the document number column, after the hidden Id and IdInvoice, the
                ' image and the date. It returns an empty string when no row is selected.
                Code = DGW.SelectedRows(0).Cells(4).Value
            Else
                Code = String.Empty
            End If
        End Get
    End Property

#Region " Init "

    ''' <summary>
    ''' This filter is handed to the search form at construction, and Requery replaces it with that
    ''' form's Filter after OK.
    ''' </summary>
    Private m_Filter As New DocumentSupplierLibrary.Rules.NC.SearchFilter
    Private m_ToFilter As Boolean = False
    Private m_frmSearch As frmNC_SearchFilter

    ''' <summary>
    ''' When False, double-clicking a row sets DialogResult to OK instead of opening the edit
    ''' dialog.
    ''' </summary>
    Public DoubleClickModify As Boolean = True

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere codice di inizializzazione dopo la chiamata a InitializeComponent().

        Me.Text = DocumentSupplierLibrary.Rules.Setting.Common.EntityDescription & "-" & DocumentSupplierLibrary.Rules.Document.GetSubEntityTypeString(DocumentSupplierLibrary.Rules.Document.SubEntityType.NC) & ": " & "riepilogo"
        '
        m_frmSearch = New frmNC_SearchFilter(m_Filter)

        'svuoto il valore delle caratteristiche
        For Each Row As DataPLAN_SDK.Data.Common.Feature_Entity_DefaultRow In m_Filter.Feature.Rows
            ' Each default feature row in the filter starts with an empty value.
            Row.FeatureValue = String.Empty
        Next
    End Sub

#End Region

    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Grid_Fill()

        ' Permessi
        Dim result As Boolean = DataPLAN_SDK.Rules.Security.Common.CheckPermission(DocumentSupplierLibrary.Rules.Setting.Common.EntityName, DataPLAN_SDK.Rules.Security.Common.PermitionType.Write)
        ' The keyboard shortcuts and double-click check these Enabled flags, so this check also
        ' blocks those paths.
        btnModify.Enabled = result
        btnDelete.Enabled = result
        btnModifyContext.Enabled = btnModify.Enabled
        btnDeleteContext.Enabled = btnDelete.Enabled

    End Sub

#Region " Shortcut "

    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Escape
                ' Disposing closes the form without setting a DialogResult.
                Me.Dispose()
            Case Windows.Forms.Keys.F5
                Grid_Fill()

            Case Windows.Forms.Keys.F2
                ' F2 and Delete are gated by the buttons' Enabled state, while F9 is not gated.
                If btnModify.Enabled Then btnModify_Click(btnModify, System.EventArgs.Empty)
            Case Windows.Forms.Keys.Delete
                If btnDelete.Enabled Then btnDelete_Click(btnDelete, System.EventArgs.Empty)
            Case Windows.Forms.Keys.F9
                btnFeatureDefault_Click(btnFeatureDefault, System.EventArgs.Empty)

            Case Else

        End Select
    End Sub

#End Region

    Public Sub Requery()

        With m_frmSearch
            ' On Cancel, both the current filter and the grid are left untouched.
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                m_Filter = .Filter
            Else
                Exit Sub
            End If
        End With

        Grid_Fill(0)
    End Sub

    Private Sub Grid_Fill(Optional ByVal RowIndex As Integer = 0)
        Try
            ' The grid and toolbar stay disabled during the load, and the Finally block restores
            ' them even when GetList throws.
            DGW.Enabled = False
            tsMain.Enabled = False
            Me.Cursor = Windows.Forms.Cursors.WaitCursor

            DGW.DataSource = DocumentSupplierLibrary.Rules.NC.GetList(m_Filter, Nothing)

            If DGW.RowCount > 0 Then
                ' RowIndex must be within the reloaded row count. After editing row 3,
                ' Grid_Fill(3) reselects row 3 of the new list.
                DGW.Rows(RowIndex).Selected = True
            End If
            lblRowCount.Text = "Trovati: " & DGW.RowCount

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
            DGW.Enabled = True
            tsMain.Enabled = True
        End Try
    End Sub

#Region " ToolStrip "

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click, btnModifyContext.Click
        Try
            DGW.Enabled = False
            tsMain.Enabled = False
            Me.Cursor = Windows.Forms.Cursors.WaitCursor

            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, DataPLAN_SDK.Rules.DataPLAN_Dal.SmartException.ExceptionTypeEnum.Business)
                ' Exit Sub inside the Try still runs the Finally block, so the controls are
                ' re-enabled.
                Exit Sub
            End If

            Dim RowIndex As Integer = 0
            Dim Result As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.None
            For Each Row As DataGridViewRow In DGW.SelectedRows
                ' Cells 0 and 1 pass the Id and IdInvoice of each selected row to the edit dialog,
                ' one dialog per row in turn.
                With New frmNC_Single(Row.Cells(0).Value, Row.Cells(1).Value)
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' RowIndex keeps the last confirmed row. Result becomes OK as soon as any
                        ' dialog returns OK and never resets, so the grid reloads if at least one
                        ' edit was confirmed.
                        RowIndex = Row.Index
                        Result = .DialogResult
                    End If
                    .Dispose()

                End With
            Next
            If Result = System.Windows.Forms.DialogResult.OK Then
                Grid_Fill(RowIndex)
            End If

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
            DGW.Enabled = True
            tsMain.Enabled = True
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click, btnDeleteContext.Click
        Try
            DGW.Enabled = False
            tsMain.Enabled = False
            Me.Cursor = Windows.Forms.Cursors.WaitCursor

            If DGW.SelectedRows.Count = 0 Then
                xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Nessuna riga selezionata", "Si sono verificati i seguenti errori:", MessageBoxButtons.OK, DataPLAN_SDK.Rules.DataPLAN_Dal.SmartException.ExceptionTypeEnum.Business)
                Exit Sub
            End If

            If xPlanToolkit.Windows.Form.MessageBox.Dialog.Show("Sei sicuro?", "Spostamento nel cestino...", System.Windows.Forms.MessageBoxButtons.YesNo, DataPLAN_SDK.Rules.DataPLAN_Dal.SmartException.ExceptionTypeEnum.Warning) <> System.Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            For Each Row As System.Windows.Forms.DataGridViewRow In DGW.SelectedRows
                ' Each selected Id is converted with CInt before it is trashed. If the form's Tag
                ' is set, its Trash method is called late-bound once per trashed row.
                DocumentSupplierLibrary.Rules.NC.Trash(CInt(Row.Cells(0).Value), Nothing)
                If Not IsNothing(Me.Tag) Then Me.Tag.Trash()
            Next

            ' After trashing, the grid reloads with the first row selected.
            Grid_Fill()

        Catch ex As Exception
            xPlanToolkit.Windows.Form.MessageBox.Dialog.Show(ex)
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
            DGW.Enabled = True
            tsMain.Enabled = True
        End Try
    End Sub

    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        Requery()
    End Sub

    Private Sub btnFeatureDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeatureDefault.Click
        ' Shows the default-features dialog modally and disposes it, without reloading the grid.
        With New frmNC_Feature_Default
            .ShowDialog()
            .Dispose()
        End With
    End Sub

#End Region

#Region " DataGrid "

    Private Sub DGW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGW.KeyDown

        Select Case e.KeyCode
            Case Windows.Forms.Keys.Space
                ' Setting DialogResult closes the form when it is shown modally, so the caller can
                ' read Id and Code for the selected row.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Select

    End Sub

    Private Sub DGW_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGW.MouseDoubleClick
        If DoubleClickModify Then
            If btnModify.Enabled Then btnModify_Click(btnModify, System.EventArgs.Empty)
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

#End Region

End Class
End Namespace
