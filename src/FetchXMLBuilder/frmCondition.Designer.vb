Namespace FetchXMLBuilder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCondition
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCondition))
        Me.lstAttributes = New System.Windows.Forms.ComboBox
        Me.lblAttribute = New System.Windows.Forms.Label
        Me.lstOperator = New System.Windows.Forms.ComboBox
        Me.lblOperator = New System.Windows.Forms.Label
        Me.lblAlias = New System.Windows.Forms.Label
        Me.txtAlias = New System.Windows.Forms.TextBox
        Me.lblOptional = New System.Windows.Forms.Label
        Me.lblValues = New System.Windows.Forms.Label
        Me.txtValues = New System.Windows.Forms.TextBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstAttributes
        '
        Me.lstAttributes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstAttributes.FormattingEnabled = True
        Me.lstAttributes.Location = New System.Drawing.Point(70, 11)
        Me.lstAttributes.Name = "lstAttributes"
        Me.lstAttributes.Size = New System.Drawing.Size(217, 21)
        Me.lstAttributes.Sorted = True
        Me.lstAttributes.TabIndex = 0
        '
        'lblAttribute
        '
        Me.lblAttribute.AutoSize = True
        Me.lblAttribute.Location = New System.Drawing.Point(12, 14)
        Me.lblAttribute.Name = "lblAttribute"
        Me.lblAttribute.Size = New System.Drawing.Size(46, 13)
        Me.lblAttribute.TabIndex = 1
        Me.lblAttribute.Text = "Attribute"
        '
        'lstOperator
        '
        Me.lstOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstOperator.FormattingEnabled = True
        Me.lstOperator.Items.AddRange(New Object() {"lt", "gt", "le", "ge", "eq", "ne", "null", "not-null", "in", "not-in", "between", "not-between", "like", "not-like", "yesterday", "today", "tomorrow", "next-seven-days", "last-seven-days", "next-week", "last-week", "this-month", "last-month", "next-month", "on", "on-or-before", "on-or-after", "this-year", "last-year", "next-year", "eq-userid", "ne-userid", "eq-businessid", "ne-businessid", "last-x-hours", "next-x-hours", "last-x-days", "next-x-days", "last-x-weeks", "next-x-weeks", "last-x-months", "next-x-months", "last-x-years", "next-x-years"})
        Me.lstOperator.Location = New System.Drawing.Point(70, 39)
        Me.lstOperator.Name = "lstOperator"
        Me.lstOperator.Size = New System.Drawing.Size(217, 21)
        Me.lstOperator.TabIndex = 2
        '
        'lblOperator
        '
        Me.lblOperator.AutoSize = True
        Me.lblOperator.Location = New System.Drawing.Point(12, 42)
        Me.lblOperator.Name = "lblOperator"
        Me.lblOperator.Size = New System.Drawing.Size(48, 13)
        Me.lblOperator.TabIndex = 3
        Me.lblOperator.Text = "Operator"
        '
        'lblAlias
        '
        Me.lblAlias.AutoSize = True
        Me.lblAlias.Location = New System.Drawing.Point(12, 70)
        Me.lblAlias.Name = "lblAlias"
        Me.lblAlias.Size = New System.Drawing.Size(29, 13)
        Me.lblAlias.TabIndex = 4
        Me.lblAlias.Text = "Alias"
        '
        'txtAlias
        '
        Me.txtAlias.Location = New System.Drawing.Point(70, 67)
        Me.txtAlias.Name = "txtAlias"
        Me.txtAlias.Size = New System.Drawing.Size(217, 20)
        Me.txtAlias.TabIndex = 5
        '
        'lblOptional
        '
        Me.lblOptional.AutoSize = True
        Me.lblOptional.Location = New System.Drawing.Point(302, 70)
        Me.lblOptional.Name = "lblOptional"
        Me.lblOptional.Size = New System.Drawing.Size(52, 13)
        Me.lblOptional.TabIndex = 6
        Me.lblOptional.Text = "(Optional)"
        '
        'lblValues
        '
        Me.lblValues.AutoSize = True
        Me.lblValues.Location = New System.Drawing.Point(12, 98)
        Me.lblValues.Name = "lblValues"
        Me.lblValues.Size = New System.Drawing.Size(45, 13)
        Me.lblValues.TabIndex = 7
        Me.lblValues.Text = "Value(s)"
        '
        'txtValues
        '
        Me.txtValues.AcceptsReturn = True
        Me.txtValues.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValues.Location = New System.Drawing.Point(70, 95)
        Me.txtValues.Multiline = True
        Me.txtValues.Name = "txtValues"
        Me.txtValues.Size = New System.Drawing.Size(311, 87)
        Me.txtValues.TabIndex = 8
        '
        'lblNote
        '
        Me.lblNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNote.AutoSize = True
        Me.lblNote.Location = New System.Drawing.Point(67, 185)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(192, 13)
        Me.lblNote.TabIndex = 9
        Me.lblNote.Text = "*Insert multiple values on separate lines"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(212, 215)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(305, 215)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCondition
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(412, 260)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.txtValues)
        Me.Controls.Add(Me.lblValues)
        Me.Controls.Add(Me.lblOptional)
        Me.Controls.Add(Me.txtAlias)
        Me.Controls.Add(Me.lblAlias)
        Me.Controls.Add(Me.lblOperator)
        Me.Controls.Add(Me.lstOperator)
        Me.Controls.Add(Me.lblAttribute)
        Me.Controls.Add(Me.lstAttributes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(420, 287)
        Me.Name = "frmCondition"
        Me.Text = "Condition"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstAttributes As System.Windows.Forms.ComboBox
    Friend WithEvents lblAttribute As System.Windows.Forms.Label
    Friend WithEvents lstOperator As System.Windows.Forms.ComboBox
    Friend WithEvents lblOperator As System.Windows.Forms.Label
    Friend WithEvents lblAlias As System.Windows.Forms.Label
    Friend WithEvents txtAlias As System.Windows.Forms.TextBox
    Friend WithEvents lblOptional As System.Windows.Forms.Label
    Friend WithEvents lblValues As System.Windows.Forms.Label
    Friend WithEvents txtValues As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
End Namespace
