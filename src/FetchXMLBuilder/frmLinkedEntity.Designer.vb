Namespace FetchXMLBuilder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLinkedEntity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLinkedEntity))
        Me.lstAttributes = New System.Windows.Forms.CheckedListBox
        Me.lstEntity = New System.Windows.Forms.ComboBox
        Me.lblEntity = New System.Windows.Forms.Label
        Me.lstFilters = New System.Windows.Forms.ListBox
        Me.lblFilters = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnAddFilter = New System.Windows.Forms.Button
        Me.btnEditFilter = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnDeleteFilter = New System.Windows.Forms.Button
        Me.lstOrder = New System.Windows.Forms.ListBox
        Me.btnEditOrder = New System.Windows.Forms.Button
        Me.chkAllAttributes = New System.Windows.Forms.CheckBox
        Me.lstType = New System.Windows.Forms.ComboBox
        Me.lblAlias = New System.Windows.Forms.Label
        Me.txtAlias = New System.Windows.Forms.TextBox
        Me.lblTo = New System.Windows.Forms.Label
        Me.lblType = New System.Windows.Forms.Label
        Me.lstTo = New System.Windows.Forms.ComboBox
        Me.lstFrom = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblFromTarget = New System.Windows.Forms.Label
        Me.lblToSource = New System.Windows.Forms.Label
        Me.btnRelationship = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstAttributes
        '
        Me.lstAttributes.CheckOnClick = True
        Me.lstAttributes.FormattingEnabled = True
        Me.lstAttributes.Location = New System.Drawing.Point(17, 181)
        Me.lstAttributes.Name = "lstAttributes"
        Me.lstAttributes.Size = New System.Drawing.Size(169, 169)
        Me.lstAttributes.Sorted = True
        Me.lstAttributes.TabIndex = 1
        '
        'lstEntity
        '
        Me.lstEntity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstEntity.FormattingEnabled = True
        Me.lstEntity.Location = New System.Drawing.Point(52, 11)
        Me.lstEntity.Name = "lstEntity"
        Me.lstEntity.Size = New System.Drawing.Size(186, 21)
        Me.lstEntity.Sorted = True
        Me.lstEntity.TabIndex = 2
        '
        'lblEntity
        '
        Me.lblEntity.AutoSize = True
        Me.lblEntity.Location = New System.Drawing.Point(14, 14)
        Me.lblEntity.Name = "lblEntity"
        Me.lblEntity.Size = New System.Drawing.Size(33, 13)
        Me.lblEntity.TabIndex = 4
        Me.lblEntity.Text = "Entity"
        '
        'lstFilters
        '
        Me.lstFilters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFilters.FormattingEnabled = True
        Me.lstFilters.Location = New System.Drawing.Point(207, 181)
        Me.lstFilters.MinimumSize = New System.Drawing.Size(168, 173)
        Me.lstFilters.Name = "lstFilters"
        Me.lstFilters.Size = New System.Drawing.Size(193, 173)
        Me.lstFilters.Sorted = True
        Me.lstFilters.TabIndex = 6
        '
        'lblFilters
        '
        Me.lblFilters.AutoSize = True
        Me.lblFilters.Location = New System.Drawing.Point(204, 165)
        Me.lblFilters.Name = "lblFilters"
        Me.lblFilters.Size = New System.Drawing.Size(34, 13)
        Me.lblFilters.TabIndex = 7
        Me.lblFilters.Text = "Filters"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Attributes"
        '
        'btnAddFilter
        '
        Me.btnAddFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddFilter.Location = New System.Drawing.Point(410, 181)
        Me.btnAddFilter.Name = "btnAddFilter"
        Me.btnAddFilter.Size = New System.Drawing.Size(113, 23)
        Me.btnAddFilter.TabIndex = 12
        Me.btnAddFilter.Text = "Add Filter"
        Me.btnAddFilter.UseVisualStyleBackColor = True
        '
        'btnEditFilter
        '
        Me.btnEditFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditFilter.Location = New System.Drawing.Point(410, 210)
        Me.btnEditFilter.Name = "btnEditFilter"
        Me.btnEditFilter.Size = New System.Drawing.Size(113, 23)
        Me.btnEditFilter.TabIndex = 13
        Me.btnEditFilter.Text = "Edit Filter"
        Me.btnEditFilter.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(287, 378)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(113, 23)
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(410, 378)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(113, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnDeleteFilter
        '
        Me.btnDeleteFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteFilter.Location = New System.Drawing.Point(410, 239)
        Me.btnDeleteFilter.Name = "btnDeleteFilter"
        Me.btnDeleteFilter.Size = New System.Drawing.Size(113, 23)
        Me.btnDeleteFilter.TabIndex = 20
        Me.btnDeleteFilter.Text = "Delete Filter"
        Me.btnDeleteFilter.UseVisualStyleBackColor = True
        '
        'lstOrder
        '
        Me.lstOrder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstOrder.FormattingEnabled = True
        Me.lstOrder.Location = New System.Drawing.Point(368, 11)
        Me.lstOrder.Name = "lstOrder"
        Me.lstOrder.Size = New System.Drawing.Size(155, 95)
        Me.lstOrder.TabIndex = 23
        '
        'btnEditOrder
        '
        Me.btnEditOrder.Location = New System.Drawing.Point(368, 117)
        Me.btnEditOrder.Name = "btnEditOrder"
        Me.btnEditOrder.Size = New System.Drawing.Size(113, 23)
        Me.btnEditOrder.TabIndex = 24
        Me.btnEditOrder.Text = "Edit Order"
        Me.btnEditOrder.UseVisualStyleBackColor = True
        '
        'chkAllAttributes
        '
        Me.chkAllAttributes.AutoSize = True
        Me.chkAllAttributes.Location = New System.Drawing.Point(90, 165)
        Me.chkAllAttributes.Name = "chkAllAttributes"
        Me.chkAllAttributes.Size = New System.Drawing.Size(84, 17)
        Me.chkAllAttributes.TabIndex = 25
        Me.chkAllAttributes.Text = "All Attributes"
        Me.chkAllAttributes.UseVisualStyleBackColor = True
        '
        'lstType
        '
        Me.lstType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstType.FormattingEnabled = True
        Me.lstType.Items.AddRange(New Object() {"natural", "inner", "outer"})
        Me.lstType.Location = New System.Drawing.Point(52, 92)
        Me.lstType.Name = "lstType"
        Me.lstType.Size = New System.Drawing.Size(186, 21)
        Me.lstType.TabIndex = 26
        '
        'lblAlias
        '
        Me.lblAlias.AutoSize = True
        Me.lblAlias.Location = New System.Drawing.Point(14, 122)
        Me.lblAlias.Name = "lblAlias"
        Me.lblAlias.Size = New System.Drawing.Size(29, 13)
        Me.lblAlias.TabIndex = 27
        Me.lblAlias.Text = "Alias"
        '
        'txtAlias
        '
        Me.txtAlias.Location = New System.Drawing.Point(53, 119)
        Me.txtAlias.Name = "txtAlias"
        Me.txtAlias.Size = New System.Drawing.Size(185, 20)
        Me.txtAlias.TabIndex = 28
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(14, 41)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(20, 13)
        Me.lblTo.TabIndex = 29
        Me.lblTo.Text = "To"
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(14, 95)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(31, 13)
        Me.lblType.TabIndex = 30
        Me.lblType.Text = "Type"
        '
        'lstTo
        '
        Me.lstTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstTo.FormattingEnabled = True
        Me.lstTo.Location = New System.Drawing.Point(52, 38)
        Me.lstTo.Name = "lstTo"
        Me.lstTo.Size = New System.Drawing.Size(186, 21)
        Me.lstTo.Sorted = True
        Me.lstTo.TabIndex = 31
        '
        'lstFrom
        '
        Me.lstFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstFrom.FormattingEnabled = True
        Me.lstFrom.Location = New System.Drawing.Point(52, 65)
        Me.lstFrom.Name = "lstFrom"
        Me.lstFrom.Size = New System.Drawing.Size(186, 21)
        Me.lstFrom.Sorted = True
        Me.lstFrom.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "From"
        '
        'lblFromTarget
        '
        Me.lblFromTarget.AutoSize = True
        Me.lblFromTarget.Location = New System.Drawing.Point(242, 68)
        Me.lblFromTarget.Name = "lblFromTarget"
        Me.lblFromTarget.Size = New System.Drawing.Size(44, 13)
        Me.lblFromTarget.TabIndex = 34
        Me.lblFromTarget.Text = "(Target)"
        '
        'lblToSource
        '
        Me.lblToSource.AutoSize = True
        Me.lblToSource.Location = New System.Drawing.Point(242, 41)
        Me.lblToSource.Name = "lblToSource"
        Me.lblToSource.Size = New System.Drawing.Size(47, 13)
        Me.lblToSource.TabIndex = 35
        Me.lblToSource.Text = "(Source)"
        '
        'btnRelationship
        '
        Me.btnRelationship.Location = New System.Drawing.Point(245, 8)
        Me.btnRelationship.Name = "btnRelationship"
        Me.btnRelationship.Size = New System.Drawing.Size(106, 24)
        Me.btnRelationship.TabIndex = 36
        Me.btnRelationship.Text = "Select Relationship"
        Me.btnRelationship.UseVisualStyleBackColor = True
        '
        'frmLinkedEntity
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(535, 420)
        Me.Controls.Add(Me.btnRelationship)
        Me.Controls.Add(Me.lblToSource)
        Me.Controls.Add(Me.lblFromTarget)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstFrom)
        Me.Controls.Add(Me.lstTo)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.txtAlias)
        Me.Controls.Add(Me.lblAlias)
        Me.Controls.Add(Me.lstType)
        Me.Controls.Add(Me.chkAllAttributes)
        Me.Controls.Add(Me.btnEditOrder)
        Me.Controls.Add(Me.lstOrder)
        Me.Controls.Add(Me.btnDeleteFilter)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnEditFilter)
        Me.Controls.Add(Me.btnAddFilter)
        Me.Controls.Add(Me.lblFilters)
        Me.Controls.Add(Me.lstFilters)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEntity)
        Me.Controls.Add(Me.lstEntity)
        Me.Controls.Add(Me.lstAttributes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(543, 447)
        Me.Name = "frmLinkedEntity"
        Me.Text = "Linked Entity"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstAttributes As System.Windows.Forms.CheckedListBox
    Friend WithEvents lstEntity As System.Windows.Forms.ComboBox
    Friend WithEvents lblEntity As System.Windows.Forms.Label
    Friend WithEvents lstFilters As System.Windows.Forms.ListBox
    Friend WithEvents lblFilters As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAddFilter As System.Windows.Forms.Button
    Friend WithEvents btnEditFilter As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnDeleteFilter As System.Windows.Forms.Button
    Friend WithEvents lstOrder As System.Windows.Forms.ListBox
    Friend WithEvents btnEditOrder As System.Windows.Forms.Button
    Friend WithEvents chkAllAttributes As System.Windows.Forms.CheckBox
    Friend WithEvents lstType As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlias As System.Windows.Forms.Label
    Friend WithEvents txtAlias As System.Windows.Forms.TextBox
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lstTo As System.Windows.Forms.ComboBox
    Friend WithEvents lstFrom As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFromTarget As System.Windows.Forms.Label
    Friend WithEvents lblToSource As System.Windows.Forms.Label
    Friend WithEvents btnRelationship As System.Windows.Forms.Button
End Class
End Namespace
