Namespace Forms.DDT
Public Class frmDDT_SearchFilter

    Private m_Filter As Rules.DDT.SearchFilter

    ''' <summary>
    ''' The filter this dialog edits: the supplier, the closed state and the feature values. An
    ''' empty field means any.
    ''' </summary>
    Public ReadOnly Property Filter() As Rules.DDT.SearchFilter
        Get
            Return m_Filter
        End Get
    End Property

    Public Sub New(ByVal Filter As Rules.DDT.SearchFilter)
        InitializeComponent()

        Me.Text = Rules.Setting.Common.EntityDescription & "-" & Rules.Document.GetSubEntityTypeString(Rules.Document.SubEntityType.DDT) & ": ricerca"
        m_Filter = Filter
        ' The feature values are edited in place in the filter's own table.
        Me.GV_Feature.Features = m_Filter.Feature
        Me.cmbIsClosed.SelectedIndex = 0
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If IsNothing(cmbPeople.SelectedValue) Then
            m_Filter.IdPeople = String.Empty
        Else
            m_Filter.IdPeople = CStr(cmbPeople.SelectedValue)
        End If
        Select Case cmbIsClosed.SelectedIndex
            Case 1
                m_Filter.IsClosed = CStr(True)
            Case 2
                m_Filter.IsClosed = CStr(False)
            Case Else
                m_Filter.IsClosed = String.Empty
        End Select
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        cmbPeople.SelectedValue = Nothing
        cmbIsClosed.SelectedIndex = 0
        m_Filter.Feature_Clear()
    End Sub

End Class
End Namespace
