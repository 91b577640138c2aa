Namespace FetchXMLBuilder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lstEntity = New System.Windows.Forms.ComboBox()
        Me.lblEntity = New System.Windows.Forms.Label()
        Me.lstFilters = New System.Windows.Forms.ListBox()
        Me.lblFilters = New System.Windows.Forms.Label()
        Me.tabsMain = New System.Windows.Forms.TabControl()
        Me.tabQuery = New System.Windows.Forms.TabPage()
        Me.txtQuery = New System.Windows.Forms.RichTextBox()
        Me.tabResults = New System.Windows.Forms.TabPage()
        Me.txtResult = New System.Windows.Forms.RichTextBox()
        Me.lstLinks = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblLinkElements = New System.Windows.Forms.Label()
        Me.btnAddFilter = New System.Windows.Forms.Button()
        Me.btnEditFilter = New System.Windows.Forms.Button()
        Me.btnEditLinkElement = New System.Windows.Forms.Button()
        Me.btnAddLinkElement = New System.Windows.Forms.Button()
        Me.btnCreateXML = New System.Windows.Forms.Button()
        Me.btnResults = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDeleteFilter = New System.Windows.Forms.Button()
        Me.btnDeleteLink = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FetchMetadataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFetchXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserQueryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavedQueryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lstOrder = New System.Windows.Forms.ListBox()
        Me.btnEditOrder = New System.Windows.Forms.Button()
        Me.chkAllAttributes = New System.Windows.Forms.CheckBox()
        Me.chkAggregate = New System.Windows.Forms.CheckBox()
        Me.chkNoAttrib = New System.Windows.Forms.CheckBox()
        Me.lstAttributes = New System.Windows.Forms.ListBox()
        Me.btnAttributes = New System.Windows.Forms.Button()
        Me.tabsMain.SuspendLayout()
        Me.tabQuery.SuspendLayout()
        Me.tabResults.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstEntity
        '
        Me.lstEntity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstEntity.FormattingEnabled = True
        Me.lstEntity.Location = New System.Drawing.Point(52, 40)
        Me.lstEntity.Name = "lstEntity"
        Me.lstEntity.Size = New System.Drawing.Size(274, 21)
        Me.lstEntity.Sorted = True
        Me.lstEntity.TabIndex = 2
        '
        'lblEntity
        '
        Me.lblEntity.AutoSize = True
        Me.lblEntity.Location = New System.Drawing.Point(13, 43)
        Me.lblEntity.Name = "lblEntity"
        Me.lblEntity.Size = New System.Drawing.Size(33, 13)
        Me.lblEntity.TabIndex = 4
        Me.lblEntity.Text = "Entity"
        '
        'lstFilters
        '
        Me.lstFilters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFilters.FormattingEnabled = True
        Me.lstFilters.Location = New System.Drawing.Point(16, 91)
        Me.lstFilters.Name = "lstFilters"
        Me.lstFilters.Size = New System.Drawing.Size(148, 134)
        Me.lstFilters.Sorted = True
        Me.lstFilters.TabIndex = 6
        '
        'lblFilters
        '
        Me.lblFilters.AutoSize = True
        Me.lblFilters.Location = New System.Drawing.Point(13, 75)
        Me.lblFilters.Name = "lblFilters"
        Me.lblFilters.Size = New System.Drawing.Size(34, 13)
        Me.lblFilters.TabIndex = 7
        Me.lblFilters.Text = "Filters"
        '
        'tabsMain
        '
        Me.tabsMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabsMain.Controls.Add(Me.tabQuery)
        Me.tabsMain.Controls.Add(Me.tabResults)
        Me.tabsMain.Location = New System.Drawing.Point(16, 330)
        Me.tabsMain.Name = "tabsMain"
        Me.tabsMain.SelectedIndex = 0
        Me.tabsMain.Size = New System.Drawing.Size(482, 156)
        Me.tabsMain.TabIndex = 8
        '
        'tabQuery
        '
        Me.tabQuery.Controls.Add(Me.txtQuery)
        Me.tabQuery.Location = New System.Drawing.Point(4, 22)
        Me.tabQuery.Name = "tabQuery"
        Me.tabQuery.Padding = New System.Windows.Forms.Padding(3)
        Me.tabQuery.Size = New System.Drawing.Size(474, 130)
        Me.tabQuery.TabIndex = 0
        Me.tabQuery.Text = "Query"
        Me.tabQuery.UseVisualStyleBackColor = True
        '
        'txtQuery
        '
        Me.txtQuery.AcceptsTab = True
        Me.txtQuery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuery.Location = New System.Drawing.Point(0, 4)
        Me.txtQuery.Name = "txtQuery"
        Me.txtQuery.Size = New System.Drawing.Size(474, 123)
        Me.txtQuery.TabIndex = 0
        Me.txtQuery.Text = ""
        '
        'tabResults
        '
        Me.tabResults.Controls.Add(Me.txtResult)
        Me.tabResults.Location = New System.Drawing.Point(4, 22)
        Me.tabResults.Name = "tabResults"
        Me.tabResults.Padding = New System.Windows.Forms.Padding(3)
        Me.tabResults.Size = New System.Drawing.Size(474, 130)
        Me.tabResults.TabIndex = 1
        Me.tabResults.Text = "Results"
        Me.tabResults.UseVisualStyleBackColor = True
        '
        'txtResult
        '
        Me.txtResult.AcceptsTab = True
        Me.txtResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResult.Location = New System.Drawing.Point(0, 4)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(474, 123)
        Me.txtResult.TabIndex = 1
        Me.txtResult.Text = ""
        '
        'lstLinks
        '
        Me.lstLinks.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLinks.FormattingEnabled = True
        Me.lstLinks.Location = New System.Drawing.Point(178, 91)
        Me.lstLinks.Name = "lstLinks"
        Me.lstLinks.Size = New System.Drawing.Size(148, 134)
        Me.lstLinks.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(340, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Attributes"
        '
        'lblLinkElements
        '
        Me.lblLinkElements.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLinkElements.AutoSize = True
        Me.lblLinkElements.Location = New System.Drawing.Point(177, 74)
        Me.lblLinkElements.Name = "lblLinkElements"
        Me.lblLinkElements.Size = New System.Drawing.Size(73, 13)
        Me.lblLinkElements.TabIndex = 10
        Me.lblLinkElements.Text = "Link Elements"
        '
        'btnAddFilter
        '
        Me.btnAddFilter.Location = New System.Drawing.Point(16, 231)
        Me.btnAddFilter.Name = "btnAddFilter"
        Me.btnAddFilter.Size = New System.Drawing.Size(113, 23)
        Me.btnAddFilter.TabIndex = 12
        Me.btnAddFilter.Text = "Add Filter"
        Me.btnAddFilter.UseVisualStyleBackColor = True
        '
        'btnEditFilter
        '
        Me.btnEditFilter.Location = New System.Drawing.Point(16, 260)
        Me.btnEditFilter.Name = "btnEditFilter"
        Me.btnEditFilter.Size = New System.Drawing.Size(113, 23)
        Me.btnEditFilter.TabIndex = 13
        Me.btnEditFilter.Text = "Edit Filter"
        Me.btnEditFilter.UseVisualStyleBackColor = True
        '
        'btnEditLinkElement
        '
        Me.btnEditLinkElement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditLinkElement.Location = New System.Drawing.Point(178, 260)
        Me.btnEditLinkElement.Name = "btnEditLinkElement"
        Me.btnEditLinkElement.Size = New System.Drawing.Size(113, 23)
        Me.btnEditLinkElement.TabIndex = 15
        Me.btnEditLinkElement.Text = "Edit Link Element"
        Me.btnEditLinkElement.UseVisualStyleBackColor = True
        '
        'btnAddLinkElement
        '
        Me.btnAddLinkElement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddLinkElement.Location = New System.Drawing.Point(178, 231)
        Me.btnAddLinkElement.Name = "btnAddLinkElement"
        Me.btnAddLinkElement.Size = New System.Drawing.Size(113, 23)
        Me.btnAddLinkElement.TabIndex = 14
        Me.btnAddLinkElement.Text = "Add Link Element"
        Me.btnAddLinkElement.UseVisualStyleBackColor = True
        '
        'btnCreateXML
        '
        Me.btnCreateXML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateXML.Location = New System.Drawing.Point(143, 504)
        Me.btnCreateXML.Name = "btnCreateXML"
        Me.btnCreateXML.Size = New System.Drawing.Size(113, 23)
        Me.btnCreateXML.TabIndex = 16
        Me.btnCreateXML.Text = "Create FetchXML"
        Me.btnCreateXML.UseVisualStyleBackColor = True
        '
        'btnResults
        '
        Me.btnResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResults.Location = New System.Drawing.Point(262, 504)
        Me.btnResults.Name = "btnResults"
        Me.btnResults.Size = New System.Drawing.Size(113, 23)
        Me.btnResults.TabIndex = 17
        Me.btnResults.Text = "Run Query"
        Me.btnResults.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(381, 504)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(113, 23)
        Me.btnExit.TabIndex = 18
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDeleteFilter
        '
        Me.btnDeleteFilter.Location = New System.Drawing.Point(16, 289)
        Me.btnDeleteFilter.Name = "btnDeleteFilter"
        Me.btnDeleteFilter.Size = New System.Drawing.Size(113, 23)
        Me.btnDeleteFilter.TabIndex = 20
        Me.btnDeleteFilter.Text = "Delete Filter"
        Me.btnDeleteFilter.UseVisualStyleBackColor = True
        '
        'btnDeleteLink
        '
        Me.btnDeleteLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteLink.Location = New System.Drawing.Point(178, 289)
        Me.btnDeleteLink.Name = "btnDeleteLink"
        Me.btnDeleteLink.Size = New System.Drawing.Size(113, 23)
        Me.btnDeleteLink.TabIndex = 21
        Me.btnDeleteLink.Text = "Delete Link Element"
        Me.btnDeleteLink.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ImportToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(510, 24)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FetchMetadataToolStripMenuItem, Me.SaveFetchXMLToolStripMenuItem, Me.SaveResultsToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'FetchMetadataToolStripMenuItem
        '
        Me.FetchMetadataToolStripMenuItem.Name = "FetchMetadataToolStripMenuItem"
        Me.FetchMetadataToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.FetchMetadataToolStripMenuItem.Text = "&Fetch Metadata"
        '
        'SaveFetchXMLToolStripMenuItem
        '
        Me.SaveFetchXMLToolStripMenuItem.Name = "SaveFetchXMLToolStripMenuItem"
        Me.SaveFetchXMLToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SaveFetchXMLToolStripMenuItem.Text = "&Save FetchXML"
        '
        'SaveResultsToolStripMenuItem
        '
        Me.SaveResultsToolStripMenuItem.Name = "SaveResultsToolStripMenuItem"
        Me.SaveResultsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SaveResultsToolStripMenuItem.Text = "Save &Results"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserQueryToolStripMenuItem, Me.SavedQueryToolStripMenuItem, Me.FileToolStripMenuItem1, Me.PasteToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ImportToolStripMenuItem.Text = "&Import"
        '
        'UserQueryToolStripMenuItem
        '
        Me.UserQueryToolStripMenuItem.Name = "UserQueryToolStripMenuItem"
        Me.UserQueryToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UserQueryToolStripMenuItem.Text = "&User Query"
        '
        'SavedQueryToolStripMenuItem
        '
        Me.SavedQueryToolStripMenuItem.Name = "SavedQueryToolStripMenuItem"
        Me.SavedQueryToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SavedQueryToolStripMenuItem.Text = "&Saved Query"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AboutToolStripMenuItem.Text = "&About FetchXML Builder"
        '
        'lstOrder
        '
        Me.lstOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstOrder.FormattingEnabled = True
        Me.lstOrder.Location = New System.Drawing.Point(343, 221)
        Me.lstOrder.Name = "lstOrder"
        Me.lstOrder.Size = New System.Drawing.Size(158, 56)
        Me.lstOrder.TabIndex = 23
        '
        'btnEditOrder
        '
        Me.btnEditOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditOrder.Location = New System.Drawing.Point(340, 289)
        Me.btnEditOrder.Name = "btnEditOrder"
        Me.btnEditOrder.Size = New System.Drawing.Size(113, 23)
        Me.btnEditOrder.TabIndex = 24
        Me.btnEditOrder.Text = "Edit Order"
        Me.btnEditOrder.UseVisualStyleBackColor = True
        '
        'chkAllAttributes
        '
        Me.chkAllAttributes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAllAttributes.AutoSize = True
        Me.chkAllAttributes.Location = New System.Drawing.Point(412, 57)
        Me.chkAllAttributes.Name = "chkAllAttributes"
        Me.chkAllAttributes.Size = New System.Drawing.Size(84, 17)
        Me.chkAllAttributes.TabIndex = 25
        Me.chkAllAttributes.Text = "All Attributes"
        Me.chkAllAttributes.UseVisualStyleBackColor = True
        '
        'chkAggregate
        '
        Me.chkAggregate.AutoSize = True
        Me.chkAggregate.Location = New System.Drawing.Point(332, 39)
        Me.chkAggregate.Name = "chkAggregate"
        Me.chkAggregate.Size = New System.Drawing.Size(75, 17)
        Me.chkAggregate.TabIndex = 26
        Me.chkAggregate.Text = "Aggregate"
        Me.chkAggregate.UseVisualStyleBackColor = True
        '
        'chkNoAttrib
        '
        Me.chkNoAttrib.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkNoAttrib.AutoSize = True
        Me.chkNoAttrib.Location = New System.Drawing.Point(412, 73)
        Me.chkNoAttrib.Name = "chkNoAttrib"
        Me.chkNoAttrib.Size = New System.Drawing.Size(87, 17)
        Me.chkNoAttrib.TabIndex = 27
        Me.chkNoAttrib.Text = "No Attributes"
        Me.chkNoAttrib.UseVisualStyleBackColor = True
        '
        'lstAttributes
        '
        Me.lstAttributes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAttributes.FormattingEnabled = True
        Me.lstAttributes.Location = New System.Drawing.Point(340, 91)
        Me.lstAttributes.Name = "lstAttributes"
        Me.lstAttributes.Size = New System.Drawing.Size(158, 95)
        Me.lstAttributes.TabIndex = 28
        '
        'btnAttributes
        '
        Me.btnAttributes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttributes.Location = New System.Drawing.Point(340, 192)
        Me.btnAttributes.Name = "btnAttributes"
        Me.btnAttributes.Size = New System.Drawing.Size(113, 23)
        Me.btnAttributes.TabIndex = 29
        Me.btnAttributes.Text = "Edit Attributes"
        Me.btnAttributes.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 539)
        Me.Controls.Add(Me.btnAttributes)
        Me.Controls.Add(Me.lstAttributes)
        Me.Controls.Add(Me.chkNoAttrib)
        Me.Controls.Add(Me.chkAggregate)
        Me.Controls.Add(Me.chkAllAttributes)
        Me.Controls.Add(Me.btnEditOrder)
        Me.Controls.Add(Me.lstOrder)
        Me.Controls.Add(Me.btnDeleteLink)
        Me.Controls.Add(Me.btnDeleteFilter)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnResults)
        Me.Controls.Add(Me.btnCreateXML)
        Me.Controls.Add(Me.btnEditLinkElement)
        Me.Controls.Add(Me.btnAddLinkElement)
        Me.Controls.Add(Me.btnEditFilter)
        Me.Controls.Add(Me.btnAddFilter)
        Me.Controls.Add(Me.lblLinkElements)
        Me.Controls.Add(Me.lstLinks)
        Me.Controls.Add(Me.lblFilters)
        Me.Controls.Add(Me.lstFilters)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEntity)
        Me.Controls.Add(Me.lstEntity)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tabsMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(518, 566)
        Me.Name = "frmMain"
        Me.Text = "FetchXML Builder"
        Me.tabsMain.ResumeLayout(False)
        Me.tabQuery.ResumeLayout(False)
        Me.tabResults.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstEntity As System.Windows.Forms.ComboBox
    Friend WithEvents lblEntity As System.Windows.Forms.Label
    Friend WithEvents lstFilters As System.Windows.Forms.ListBox
    Friend WithEvents lblFilters As System.Windows.Forms.Label
    Friend WithEvents tabsMain As System.Windows.Forms.TabControl
    Friend WithEvents tabResults As System.Windows.Forms.TabPage
    Friend WithEvents lstLinks As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLinkElements As System.Windows.Forms.Label
    Friend WithEvents btnAddFilter As System.Windows.Forms.Button
    Friend WithEvents btnEditFilter As System.Windows.Forms.Button
    Friend WithEvents btnEditLinkElement As System.Windows.Forms.Button
    Friend WithEvents btnAddLinkElement As System.Windows.Forms.Button
    Friend WithEvents btnCreateXML As System.Windows.Forms.Button
    Friend WithEvents btnResults As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDeleteFilter As System.Windows.Forms.Button
    Friend WithEvents btnDeleteLink As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FetchMetadataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstOrder As System.Windows.Forms.ListBox
    Friend WithEvents btnEditOrder As System.Windows.Forms.Button
    Friend WithEvents chkAllAttributes As System.Windows.Forms.CheckBox
    Friend WithEvents txtResult As System.Windows.Forms.RichTextBox
    Friend WithEvents tabQuery As System.Windows.Forms.TabPage
    Friend WithEvents txtQuery As System.Windows.Forms.RichTextBox
    Friend WithEvents SaveFetchXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserQueryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavedQueryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkAggregate As System.Windows.Forms.CheckBox
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkNoAttrib As System.Windows.Forms.CheckBox
    Friend WithEvents lstAttributes As System.Windows.Forms.ListBox
    Friend WithEvents btnAttributes As System.Windows.Forms.Button


End Class
End Namespace
