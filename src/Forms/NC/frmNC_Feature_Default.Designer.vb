Namespace Forms.NC
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNC_Feature_Default
    Inherits DataPLAN_SDK.Forms.frmBase

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNC_Feature_Default))
        Me.pnlFeature = New DataPLAN_SDK.Controls.FeatureEntityDefaultPanel
        Me.GV_Feature = New DataPLAN_SDK.Controls.FeatureEntityDefaultGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnOK = New DataPLAN_SDK.Controls.Button
        Me.btnCancel = New DataPLAN_SDK.Controls.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlFeature
        '
        Me.pnlFeature.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFeature.Location = New System.Drawing.Point(0, 266)
        Me.pnlFeature.Name = "pnlFeature"
        Me.pnlFeature.Size = New System.Drawing.Size(510, 60)
        Me.pnlFeature.Status = DataPLAN_SDK.Controls.FeatureEntityDefaultPanel.StatusType.Visible
        Me.pnlFeature.TabIndex = 6
        '
        'GV_Feature
        '
        Me.GV_Feature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GV_Feature.EntityName = Nothing
        Me.GV_Feature.Location = New System.Drawing.Point(0, 0)
        Me.GV_Feature.Name = "GV_Feature"
        Me.GV_Feature.Size = New System.Drawing.Size(510, 266)
        Me.GV_Feature.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 326)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(510, 30)
        Me.Panel1.TabIndex = 8
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Image = Global.DocumentSupplierLibrary.My.Resources.Resources.OK
        Me.btnOK.Location = New System.Drawing.Point(351, 4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "&OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = Global.DocumentSupplierLibrary.My.Resources.Resources.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(432, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Annulla"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmNC_Feature_Default
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(510, 356)
        Me.Controls.Add(Me.GV_Feature)
        Me.Controls.Add(Me.pnlFeature)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmNC_Feature_Default"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caratteristiche di default"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlFeature As DataPLAN_SDK.Controls.FeatureEntityDefaultPanel
    Friend WithEvents GV_Feature As DataPLAN_SDK.Controls.FeatureEntityDefaultGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnOK As DataPLAN_SDK.Controls.Button
    Friend WithEvents btnCancel As DataPLAN_SDK.Controls.Button
End Class
End Namespace
