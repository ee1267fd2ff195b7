Namespace Forms.NC
Public Class frmNC_SearchFilter

    Private m_Filter As Rules.NC.SearchFilter

    ''' <summary>
    ''' The filter this dialog edits: the supplier,, the feature values. An
    ''' empty field means any.
    ''' </summary>
    Public ReadOnly Property Filter() As Rules.NC.SearchFilter
        Get
            Return m_Filter
        End Get
    End Property

    Public Sub New(ByVal Filter As Rules.NC.SearchFilter)
        InitializeComponent()

        Me.Text = Rules.Setting.Common.EntityDescription & "-" & Rules.Document.GetSubEntityTypeString(Rules.Document.SubEntityType.NC) & ": ricerca"
        m_Filter = Filter
        ' The feature values are edited in place in the filter's own table.
        Me.GV_Feature.Features = m_Filter.Feature
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If IsNothing(cmbPeople.SelectedValue) Then
            m_Filter.IdPeople = String.Empty
        Else
            m_Filter.IdPeople = CStr(cmbPeople.SelectedValue)
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        cmbPeople.SelectedValue = Nothing
        m_Filter.Feature_Clear()
    End Sub

End Class
End Namespace
