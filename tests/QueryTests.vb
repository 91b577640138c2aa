Imports FetchXMLBuilder

''' <summary>
''' Building a query in the main window and its dialogs, as a user does.
''' </summary>
<TestFixture>
Public Class QueryTests
    Inherits FormTests

    ''' <summary>
    ''' In a ListBox that allows several selections, SetSelected adds to the selection, so two calls
    ''' pick two attributes, as the frmOrder and frmAttribute handlers need. A ComboBox takes the
    ''' index directly. If the item is not found, FindStringExact gives -1, which SetSelected
    ''' rejects with an exception and a ComboBox takes as no selection.
    ''' </summary>
    Private Shared Sub Choose(ByVal List As ListControl, ByVal Item As String)
        If TypeOf List Is ListBox Then
            DirectCast(List, ListBox).SetSelected(DirectCast(List, ListBox).FindStringExact(Item), True)
        Else
            DirectCast(List, ComboBox).SelectedIndex = DirectCast(List, ComboBox).FindStringExact(Item)
        End If
    End Sub

    ''' <summary>
    ''' Registers the handling of a frmCondition after any expectations already registered. The
    ''' attribute and operator are chosen by exact text, and several values go in as separate lines
    ''' of txtValues, as the in conditions below show.
    ''' </summary>
    Private Shared Sub AddCondition(ByVal Attribute As String, ByVal Op As String, ByVal Values As String)
        Expect(Of frmCondition)(Sub(C)
                                    Choose(C.lstAttributes, Attribute)
                                    Choose(C.lstOperator, Op)
                                    C.txtValues.Text = Values
                                    C.btnOK.PerformClick()
                                End Sub)
    End Sub

    ''' <summary>
    ''' Regenerates the query text from what the window holds at that moment, so each check compares
    ''' the XML for the current state.
    ''' </summary>
    Private Shared Function CreateXml(ByVal Main As frmMain) As String
        Main.btnCreateXML.PerformClick()
        Return Text(Main.txtQuery)
    End Function

    <Test>
    Public Sub FileFetchMetadataAsksFetchesAgainAndClearsTheQuery()
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        Main.chkAllAttributes.Checked = True
        CreateXml(Main)
        ' The question raised before the query is discarded is answered Cancel, so nothing is
        ' fetched and the query stays as it was.
        Answer(DialogResult.Cancel)
        Main.FetchMetadataToolStripMenuItem.PerformClick()
        Verify()
        Assert.That(Text(Main.txtQuery), Does.Contain("<all-attributes/>"))
        ' Answering OK this time lets frmFetchMetadata fetch from Server again. That resets the
        ' query text and the all-attributes box, and the entity list is refilled with five
        ' entries.
        Answer(DialogResult.OK)
        Expect(Of frmFetchMetadata)(Sub(F)
                                        F.txtCRMServer.Text = Server
                                        F.btnFetch.PerformClick()
                                    End Sub)
        Main.FetchMetadataToolStripMenuItem.PerformClick()
        Verify()
        Assert.That(Text(Main.txtQuery), [Is].Empty)
        Assert.That(Main.chkAllAttributes.Checked, [Is].False)
        Assert.That(Main.lstEntity.Items.Count, [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub PickingAnotherEntityAsksBeforeDiscardingTheQuery()
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        Expect(Of frmOrder)(Sub(F)
                                Choose(F.lstAttributes, "name")
                                F.btnAdd.PerformClick()
                                F.btnOK.PerformClick()
                            End Sub)
        Main.btnEditOrder.PerformClick()
        ' Cancel on the question raised by picking contact must keep account selected and leave
        ' its order untouched.
        Answer(DialogResult.Cancel)
        Pick(Main, "contact")
        Verify()
        Assert.That(Main.lstEntity.SelectedItem, [Is].EqualTo("account"))
        Assert.That(Items(Main.lstOrder), [Is].EqualTo({"name ascending"}))
        ' After OK the new entity starts with no order. With no attributes or order it is written
        ' as a self-closed entity element, each line ending in a line feed and each nested level
        ' indented by one tab.
        Answer(DialogResult.OK)
        Pick(Main, "contact")
        Verify()
        Assert.That(Items(Main.lstOrder), [Is].Empty)
        Assert.That(CreateXml(Main), [Is].EqualTo("<fetch mapping='logical'>" & vbLf & vbTab & "<entity name='contact'/>" & vbLf & "</fetch>" & vbLf))
    End Sub

    <Test>
    Public Sub EditAttributesSetsTheAttributesWithAliasAggregateAndTheCheckBoxes()
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        ' Although name is picked first, index 0 of the chosen list holds accountid after Add, so
        ' the alias and aggregate set next apply to accountid.
        Expect(Of frmAttribute)(Sub(F)
                                    Choose(F.lstMetaAttrib, "name")
                                    Choose(F.lstMetaAttrib, "accountid")
                                    F.btnAdd.PerformClick()
                                    F.lstAttrib.SelectedIndex = 0
                                    F.btnProperties.PerformClick()
                                    F.btnOK.PerformClick()
                                End Sub)
        Expect(Of frmAttributeProperty)(Sub(P)
                                            P.txtAlias.Text = "total"
                                            Choose(P.lstAggregate, "count")
                                            P.btnOK.PerformClick()
                                        End Sub)
        Main.btnAttributes.PerformClick()
        Verify()
        ' An attribute with properties is listed as aggregate(attribute) as alias, ahead of name.
        Assert.That(Items(Main.lstAttributes), [Is].EqualTo({"count(accountid) as total", "name"}))
        ' aggregate='true' appears on the fetch element only once chkAggregate is checked.
        Main.chkAggregate.Checked = True
        Assert.That(CreateXml(Main), Does.StartWith("<fetch mapping='logical' aggregate='true'>" & vbLf & vbTab & "<entity name='account'>" & vbLf & _
            vbTab & vbTab & "<attribute name='accountid' alias='total' aggregate='count'/>" & vbLf & vbTab & vbTab & "<attribute name='name'/>" & vbLf))
        ' All-attributes replaces every attribute element. Checking chkNoAttrib clears
        ' chkAllAttributes, and with neither the entity element is written empty.
        Main.chkAllAttributes.Checked = True
        Assert.That(CreateXml(Main), Does.Contain("<all-attributes/>").And.Not.Contain("<attribute"))
        Main.chkNoAttrib.Checked = True
        Assert.That(Main.chkAllAttributes.Checked, [Is].False)
        Assert.That(CreateXml(Main), Does.Contain("<entity name='account'/>"))
    End Sub

    <Test>
    Public Sub AddFilterBuildsConditionsAndANestedOrFilter()
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        ' The handlers are registered in the order the dialogs open: the outer filter, the
        ' condition its Add opens, the nested filter its AddFilter opens (set to or), and that
        ' filter's condition.
        Expect(Of frmFilter)(Sub(F)
                                 F.btnAdd.PerformClick()
                                 F.btnAddFilter.PerformClick()
                                 F.btnOK.PerformClick()
                             End Sub)
        AddCondition("numberofemployees", "ge", "100")
        Expect(Of frmFilter)(Sub(F)
                                 F.radOr.Checked = True
                                 F.btnAdd.PerformClick()
                                 F.btnOK.PerformClick()
                             End Sub)
        AddCondition("name", "in", "Contoso Ltd" & vbCrLf & "Northwind Traders")
        Main.btnAddFilter.PerformClick()
        Verify()
        ' The summary joins conditions with the filter's type and puts the nested filter in
        ' parentheses, listing in-values with commas. The XML gives each of those values its own
        ' value element.
        Assert.That(Items(Main.lstFilters), [Is].EqualTo({"numberofemployees ge 100 and (name in Contoso Ltd, Northwind Traders)"}))
        Assert.That(CreateXml(Main), Does.Contain(String.Join(vbLf, {
            vbTab & vbTab & "<filter type='and'>",
            vbTab & vbTab & vbTab & "<condition attribute='numberofemployees' operator='ge' value='100'/>",
            vbTab & vbTab & vbTab & "<filter type='or'>",
            vbTab & vbTab & vbTab & vbTab & "<condition attribute='name' operator='in'>",
            vbTab & vbTab & vbTab & vbTab & vbTab & "<value>Contoso Ltd</value>",
            vbTab & vbTab & vbTab & vbTab & vbTab & "<value>Northwind Traders</value>",
            vbTab & vbTab & vbTab & vbTab & "</condition>",
            vbTab & vbTab & vbTab & "</filter>",
            vbTab & vbTab & "</filter>"})))
    End Sub

    <Test>
    Public Sub ValuesWithQuotesAmpersandsAndLessThanSignsStayWellFormed()
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        ' Two conditions go into one and filter: an eq whose value attribute holds an apostrophe
        ' and an ampersand, and an in whose values hold < and &.
        Expect(Of frmFilter)(Sub(F)
                                 F.btnAdd.PerformClick()
                                 F.btnAdd.PerformClick()
                                 F.btnOK.PerformClick()
                             End Sub)
        AddCondition("name", "eq", "O'Neil & Sons")
        AddCondition("name", "in", "A < B" & vbCrLf & "C & D")
        Main.btnAddFilter.PerformClick()
        Verify()
        ' LoadXml succeeds only on well-formed XML. Reading the values back shows the characters
        ' were escaped, and neither lost nor altered.
        Dim Query As New Xml.XmlDocument
        Query.LoadXml(CreateXml(Main))
        Assert.That(Query.SelectSingleNode("//condition[@operator='eq']/@value").Value, [Is].EqualTo("O'Neil & Sons"))
        Assert.That(Query.SelectNodes("//value").Cast(Of Xml.XmlNode).Select(Function(N) N.InnerText), [Is].EqualTo({"A < B", "C & D"}))
    End Sub

    <Test>
    Public Sub ConditionAndLinkDialogsOpenOnAttributesMissingFromTheMetadata()
        Dim Main As frmMain = Start()
        ' The pasted query uses attributes named gone, gonefrom and goneto, which the test expects
        ' the account and contact metadata not to hold.
        Clipboard.SetText("<fetch mapping='logical'><entity name='account'><filter type='and'><condition attribute='gone' operator='eq' value='1'/></filter>" & _
            "<link-entity name='contact' from='gonefrom' to='goneto' alias='c'><attribute name='gone'/></link-entity></entity></fetch>")
        Main.PasteToolStripMenuItem.PerformClick()
        Main.lstFilters.SelectedIndex = 0
        ' The condition opened through the filter must show no attribute selected rather than
        ' fail. Cancelling it and then the filter leaves the pasted filter as it was.
        Expect(Of frmFilter)(Sub(F)
                                 F.lstConditions.SelectedIndex = 0
                                 F.btnEdit.PerformClick()
                                 F.btnCancel.PerformClick()
                             End Sub)
        Expect(Of frmCondition)(Sub(C)
                                    Assert.That(C.lstAttributes.SelectedIndex, [Is].EqualTo(-1))
                                    C.btnCancel.PerformClick()
                                End Sub)
        Main.btnEditFilter.PerformClick()
        Main.lstLinks.SelectedIndex = 0
        ' The link dialog likewise opens with no From attribute selected. OK without a choice must
        ' keep from and to as pasted, as the final check requires.
        Expect(Of frmLinkedEntity)(Sub(F)
                                       Assert.That(F.lstFrom.SelectedIndex, [Is].EqualTo(-1))
                                       F.btnOK.PerformClick()
                                   End Sub)
        Main.btnEditLinkElement.PerformClick()
        Verify()
        Assert.That(CreateXml(Main), Does.Contain("<link-entity name='contact' from='gonefrom' to='goneto' alias='c'"))
    End Sub

    <Test>
    Public Sub EditOrderAddsMovesAndSortsAndCancelKeepsTheOldOrder()
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        ' A query is created first so the check after the edit can show that changing the order
        ' clears the query text.
        CreateXml(Main)
        ' The result below fits only this sequence: Add lists createdon before name, Up moves name
        ' to the top with the selection following it, and Descending applies to that selected row.
        Expect(Of frmOrder)(Sub(F)
                                Choose(F.lstAttributes, "name")
                                Choose(F.lstAttributes, "createdon")
                                F.btnAdd.PerformClick()
                                F.lstOrder.SelectedIndex = 1
                                F.btnUp.PerformClick()
                                F.btnDescending.PerformClick()
                                F.btnOK.PerformClick()
                            End Sub)
        Main.btnEditOrder.PerformClick()
        Verify()
        Assert.That(Items(Main.lstOrder), [Is].EqualTo({"name descending", "createdon ascending"}))
        Assert.That(Text(Main.txtQuery), [Is].Empty)
        ' Remove and Ascending made inside a cancelled dialog must leave the main window's order
        ' as it was.
        Expect(Of frmOrder)(Sub(F)
                                F.lstOrder.SelectedIndex = 0
                                F.btnRemove.PerformClick()
                                F.lstOrder.SelectedIndex = 0
                                F.btnAscending.PerformClick()
                                F.btnCancel.PerformClick()
                            End Sub)
        Main.btnEditOrder.PerformClick()
        Verify()
        Assert.That(Items(Main.lstOrder), [Is].EqualTo({"name descending", "createdon ascending"}))
        ' Each order becomes an order element with descending set to true or false, in list order.
        Assert.That(CreateXml(Main), Does.Contain("<order attribute='name' descending='true'/>" & vbLf & vbTab & vbTab & "<order attribute='createdon' descending='false'/>"))
    End Sub

    ''' <summary>
    ''' account holds primarycontactid (a relationship it references from); contact holds
    ''' parentcustomerid, which references account (a relationship that references to it).
    ''' </summary>
    <TestCase("account_primary_contact", "<link-entity name='contact' from='contactid' to='primarycontactid' alias='pc' link-type='outer'>")>
    <TestCase("contact_customer_accounts", "<link-entity name='contact' from='parentcustomerid' to='accountid' alias='pc' link-type='outer'>")>
    Public Sub AddLinkElementThroughARelationship(ByVal Relationship As String, ByVal Link As String)
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        ' The first OK, with no entity chosen, must be refused. The relationship button opens
        ' frmRelationship, whose choice supplies from and to, and then the alias, the outer type
        ' and the lastname column are set.
        Expect(Of frmLinkedEntity)(Sub(F)
                                       F.btnOK.PerformClick()
                                       Choose(F.lstEntity, "contact")
                                       F.btnRelationship.PerformClick()
                                       F.txtAlias.Text = "pc"
                                       Choose(F.lstType, "outer")
                                       F.lstAttributes.SetItemChecked(F.lstAttributes.FindStringExact("lastname"), True)
                                       F.btnOK.PerformClick()
                                   End Sub)
        ' Two message boxes are answered OK in turn: the refusal checked here, then one more whose
        ' text is not checked.
        Answer(DialogResult.OK, Sub(Text) Assert.That(Text, [Is].EqualTo("Select an entity.")))
        Answer(DialogResult.OK)
        Expect(Of frmRelationship)(Sub(R)
                                       Choose(R.lstRelationship, Relationship)
                                       R.btnOK.PerformClick()
                                   End Sub)
        Main.btnAddLinkElement.PerformClick()
        Verify()
        Assert.That(Main.lstLinks.Items.Count, [Is].EqualTo(1))
        ' For account_primary_contact, from is contact's contactid and to is account's
        ' primarycontactid. For contact_customer_accounts, from is contact's parentcustomerid and
        ' to is accountid. So from names a column of the linked entity and to a column of the
        ' parent, whichever side references the other.
        Assert.That(CreateXml(Main), Does.Contain(vbTab & vbTab & Link & vbLf & vbTab & vbTab & vbTab & "<attribute name='lastname'/>" & vbLf & vbTab & vbTab & "</link-entity>"))
    End Sub

    <Test>
    Public Sub EditLinkElementCancelKeepsTheLinkAndDeleteRemovesIt()
        Dim Main As frmMain = Start()
        Clipboard.SetText("<fetch mapping='logical'><entity name='contact'><link-entity name='account' from='accountid' to='parentcustomerid' alias='a'>" & _
            "<attribute name='name'/><filter type='and'><condition attribute='name' operator='like' value='C%'/></filter></link-entity></entity></fetch>")
        Main.PasteToolStripMenuItem.PerformClick()
        ' The XML of the pasted query is kept to show later that a cancelled edit changes nothing.
        Dim Before As String = CreateXml(Main)
        Main.lstLinks.SelectedIndex = 0
        ' The dialog must show the pasted link, with account chosen and only name checked. The
        ' alias change and the filter deletion made here are then cancelled.
        Expect(Of frmLinkedEntity)(Sub(F)
                                       Assert.That(F.lstEntity.SelectedItem, [Is].EqualTo("account"))
                                       Assert.That(F.lstAttributes.CheckedItems.Cast(Of String), [Is].EqualTo({"name"}))
                                       F.txtAlias.Text = "changed"
                                       F.lstFilters.SelectedIndex = 0
                                       F.btnDeleteFilter.PerformClick()
                                       F.btnCancel.PerformClick()
                                   End Sub)
        ' Cancel on the changed link raises a question, and Yes discards the changes, as the
        ' unchanged XML after it shows.
        Answer(DialogResult.Yes)
        Main.btnEditLinkElement.PerformClick()
        Verify()
        Assert.That(CreateXml(Main), [Is].EqualTo(Before))
        Main.lstLinks.SelectedIndex = 0
        ' Deleting the selected link asks first, and OK removes it from the list and from the XML.
        Answer(DialogResult.OK)
        Main.btnDeleteLink.PerformClick()
        Verify()
        Assert.That(Main.lstLinks.Items, [Is].Empty)
        Assert.That(CreateXml(Main), Does.Not.Contain("link-entity"))
    End Sub
End Class
