' Views and edits the default feature set of the entity named by Rules.Setting.Common.EntityName.
' On Load the grid receives the stored defaults; without Modify permission OK is hidden and the
' panel is disabled, so the user can only read. OK saves the set, calls NC_Feature.UpDateFeature
' and disposes the form, while Escape disposes it without saving.
Imports DataPLAN_SDK

Namespace Forms.NC
Public Class frmNC_Feature_Default


#Region "Constructor"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = Rules.Setting.Common.EntityDescription & ": caratteristiche di default"

        ' Passo le varibaili necessarie
        Me.GV_Feature.FeaturePanel = Me.pnlFeature
        ' Panel and entity name are given to the grid before Load assigns its Features.
        Me.GV_Feature.EntityName = Rules.Setting.Common.EntityName


    End Sub

#End Region

#Region "Key Event"

    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Windows.Forms.Keys.Escape Then

            Me.Dispose()

        End If

    End Sub

#End Region

#Region "Form Event"

    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim isAllowedModify As Boolean

        GV_Feature.Features = DataPLAN_SDK.Rules.Common.Feature_Entity_Default.GetList(Rules.Setting.Common.EntityName, Nothing)
        isAllowedModify = DataPLAN_SDK.Rules.Security.Common.CheckPermission(Rules.Setting.Common.EntityName, DataPLAN_SDK.Rules.Security.Common.PermitionType.Modify)
        btnOK.Visible = isAllowedModify
        Me.pnlFeature.Enabled = isAllowedModify

    End Sub

#End Region

#Region "Toolbar Event"


#End Region

#Region "Control Event"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' If AddNew throws, UpDateFeature is never reached and the form stays open.
        DataPLAN_SDK.Rules.Common.Feature_Entity_Default.AddNew(Rules.Setting.Common.EntityName, Me.GV_Feature.Features, Nothing)

        'Aggiorno Documenti
        Rules.NC_Feature.UpDateFeature(Nothing)

        Me.Dispose()

    End Sub

#End Region

End Class
End Namespace
