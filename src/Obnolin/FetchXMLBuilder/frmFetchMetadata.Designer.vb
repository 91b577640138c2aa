Namespace Obnolin.FetchXMLBuilder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFetchMetadata
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFetchMetadata))
        Me.btnFetch = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblUrl = New System.Windows.Forms.Label()
        Me.txtCRMServer = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnFetch
        '
        Me.btnFetch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFetch.Location = New System.Drawing.Point(107, 75)
        Me.btnFetch.Name = "btnFetch"
        Me.btnFetch.Size = New System.Drawing.Size(99, 23)
        Me.btnFetch.TabIndex = 0
        Me.btnFetch.Text = "Fetch Metadata"
        Me.btnFetch.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(226, 75)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblUrl
        '
        Me.lblUrl.AutoSize = True
        Me.lblUrl.Location = New System.Drawing.Point(12, 30)
        Me.lblUrl.Name = "lblUrl"
        Me.lblUrl.Size = New System.Drawing.Size(65, 13)
        Me.lblUrl.TabIndex = 2
        Me.lblUrl.Text = "CRM Server"
        '
        'txtCRMServer
        '
        Me.txtCRMServer.Location = New System.Drawing.Point(92, 27)
        Me.txtCRMServer.Name = "txtCRMServer"
        Me.txtCRMServer.Size = New System.Drawing.Size(233, 20)
        Me.txtCRMServer.TabIndex = 3
        '
        'frmFetchMetadata
        '
        Me.AcceptButton = Me.btnFetch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(367, 125)
        Me.Controls.Add(Me.txtCRMServer)
        Me.Controls.Add(Me.lblUrl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnFetch)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(375, 152)
        Me.MinimumSize = New System.Drawing.Size(375, 152)
        Me.Name = "frmFetchMetadata"
        Me.Text = "Fetch Metadata"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFetch As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblUrl As System.Windows.Forms.Label
    Friend WithEvents txtCRMServer As System.Windows.Forms.TextBox
End Class
End Namespace
