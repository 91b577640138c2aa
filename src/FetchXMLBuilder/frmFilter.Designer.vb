Namespace FetchXMLBuilder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFilter))
        Me.grpType = New System.Windows.Forms.GroupBox
        Me.radOr = New System.Windows.Forms.RadioButton
        Me.radAnd = New System.Windows.Forms.RadioButton
        Me.lstConditions = New System.Windows.Forms.ListBox
        Me.lblConditions = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnDeleteFilter = New System.Windows.Forms.Button
        Me.btnEditFilter = New System.Windows.Forms.Button
        Me.btnAddFilter = New System.Windows.Forms.Button
        Me.lblFilters = New System.Windows.Forms.Label
        Me.lstFilters = New System.Windows.Forms.ListBox
        Me.grpType.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpType
        '
        Me.grpType.Controls.Add(Me.radOr)
        Me.grpType.Controls.Add(Me.radAnd)
        Me.grpType.Location = New System.Drawing.Point(13, 13)
        Me.grpType.Name = "grpType"
        Me.grpType.Size = New System.Drawing.Size(84, 68)
        Me.grpType.TabIndex = 0
        Me.grpType.TabStop = False
        Me.grpType.Text = "Type"
        '
        'radOr
        '
        Me.radOr.AutoSize = True
        Me.radOr.Location = New System.Drawing.Point(6, 42)
        Me.radOr.Name = "radOr"
        Me.radOr.Size = New System.Drawing.Size(36, 17)
        Me.radOr.TabIndex = 1
        Me.radOr.Text = "Or"
        Me.radOr.UseVisualStyleBackColor = True
        '
        'radAnd
        '
        Me.radAnd.AutoSize = True
        Me.radAnd.Checked = True
        Me.radAnd.Location = New System.Drawing.Point(6, 19)
        Me.radAnd.Name = "radAnd"
        Me.radAnd.Size = New System.Drawing.Size(44, 17)
        Me.radAnd.TabIndex = 0
        Me.radAnd.TabStop = True
        Me.radAnd.Text = "And"
        Me.radAnd.UseVisualStyleBackColor = True
        '
        'lstConditions
        '
        Me.lstConditions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstConditions.FormattingEnabled = True
        Me.lstConditions.Location = New System.Drawing.Point(106, 32)
        Me.lstConditions.Name = "lstConditions"
        Me.lstConditions.Size = New System.Drawing.Size(278, 108)
        Me.lstConditions.TabIndex = 1
        '
        'lblConditions
        '
        Me.lblConditions.AutoSize = True
        Me.lblConditions.Location = New System.Drawing.Point(103, 16)
        Me.lblConditions.Name = "lblConditions"
        Me.lblConditions.Size = New System.Drawing.Size(56, 13)
        Me.lblConditions.TabIndex = 2
        Me.lblConditions.Text = "Conditions"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(228, 348)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(309, 348)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(228, 151)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 5
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(147, 151)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Add Condition"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(309, 151)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete Condition"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnDeleteFilter
        '
        Me.btnDeleteFilter.Location = New System.Drawing.Point(309, 286)
        Me.btnDeleteFilter.Name = "btnDeleteFilter"
        Me.btnDeleteFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteFilter.TabIndex = 25
        Me.btnDeleteFilter.Text = "Delete Filter"
        Me.btnDeleteFilter.UseVisualStyleBackColor = True
        '
        'btnEditFilter
        '
        Me.btnEditFilter.Location = New System.Drawing.Point(228, 286)
        Me.btnEditFilter.Name = "btnEditFilter"
        Me.btnEditFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnEditFilter.TabIndex = 24
        Me.btnEditFilter.Text = "Edit Filter"
        Me.btnEditFilter.UseVisualStyleBackColor = True
        '
        'btnAddFilter
        '
        Me.btnAddFilter.Location = New System.Drawing.Point(147, 286)
        Me.btnAddFilter.Name = "btnAddFilter"
        Me.btnAddFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnAddFilter.TabIndex = 23
        Me.btnAddFilter.Text = "Add Filter"
        Me.btnAddFilter.UseVisualStyleBackColor = True
        '
        'lblFilters
        '
        Me.lblFilters.AutoSize = True
        Me.lblFilters.Location = New System.Drawing.Point(103, 182)
        Me.lblFilters.Name = "lblFilters"
        Me.lblFilters.Size = New System.Drawing.Size(34, 13)
        Me.lblFilters.TabIndex = 22
        Me.lblFilters.Text = "Filters"
        '
        'lstFilters
        '
        Me.lstFilters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFilters.FormattingEnabled = True
        Me.lstFilters.Location = New System.Drawing.Point(106, 198)
        Me.lstFilters.Name = "lstFilters"
        Me.lstFilters.Size = New System.Drawing.Size(278, 82)
        Me.lstFilters.Sorted = True
        Me.lstFilters.TabIndex = 21
        '
        'frmFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 390)
        Me.Controls.Add(Me.btnDeleteFilter)
        Me.Controls.Add(Me.btnEditFilter)
        Me.Controls.Add(Me.btnAddFilter)
        Me.Controls.Add(Me.lblFilters)
        Me.Controls.Add(Me.lstFilters)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblConditions)
        Me.Controls.Add(Me.lstConditions)
        Me.Controls.Add(Me.grpType)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(414, 424)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(414, 243)
        Me.Name = "frmFilter"
        Me.Text = "Filter"
        Me.grpType.ResumeLayout(False)
        Me.grpType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpType As System.Windows.Forms.GroupBox
    Friend WithEvents radOr As System.Windows.Forms.RadioButton
    Friend WithEvents radAnd As System.Windows.Forms.RadioButton
    Friend WithEvents lstConditions As System.Windows.Forms.ListBox
    Friend WithEvents lblConditions As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnDeleteFilter As System.Windows.Forms.Button
    Friend WithEvents btnEditFilter As System.Windows.Forms.Button
    Friend WithEvents btnAddFilter As System.Windows.Forms.Button
    Friend WithEvents lblFilters As System.Windows.Forms.Label
    Friend WithEvents lstFilters As System.Windows.Forms.ListBox
End Class
End Namespace
