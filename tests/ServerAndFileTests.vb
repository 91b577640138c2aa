Imports System.IO
Imports FetchXMLBuilder

''' <summary>
''' Running, saving, importing, About and Exit, through the main window's buttons and menus.
''' </summary>
<TestFixture>
Public Class ServerAndFileTests
    Inherits FormTests

    ''' <summary>
    ''' Every part the model reads and writes: attributes with alias, a nested filter with a
    ''' several-value condition, an order and a link-entity with its own attribute, order and filter.
    ''' </summary>
    Private Const Query As String = "<fetch mapping='logical'><entity name='account'><attribute name='name' alias='n'/><attribute name='accountnumber'/>" & _
        "<order attribute='numberofemployees' descending='true'/><filter type='and'><condition attribute='createdon' operator='on-or-before' value='2024-12-31'/>" & _
        "<filter type='or'><condition attribute='name' operator='in'><value>Contoso Ltd</value><value>Northwind Traders</value></condition></filter></filter>" & _
        "<link-entity name='contact' from='parentcustomerid' to='accountid' alias='c' link-type='outer'><attribute name='firstname'/>" & _
        "<order attribute='firstname' descending='false'/><filter type='and'><condition attribute='emailaddress1' operator='not-null'/></filter></link-entity></entity></fetch>"

    ''' <summary>
    ''' Builds the expected text the way the main window shows it. The XML is parsed and passed
    ''' through frmMain.FormatXML, and carriage returns are dropped so it compares with Text, which
    ''' strips them too. LoadXml throws on malformed input, so only well-formed expectations can go
    ''' through here.
    ''' </summary>
    Private Shared Function Formatted(ByVal Main As frmMain, ByVal Xml As String) As String
        Dim Doc As New Xml.XmlDocument
        Doc.LoadXml(Xml)
        Return Main.FormatXML(Doc).Replace(vbCr, "")
    End Function

    <Test>
    Public Sub RunQueryShowsTheFilteredOrderedRecordsWithTheLinkedAttributes()
        Dim Main As frmMain = Start()
        ' Paste reads the clipboard, so the query is placed there first. The assembly runs tests
        ' in an STA apartment, which Clipboard requires.
        Clipboard.SetText(Query)
        Main.PasteToolStripMenuItem.PerformClick()
        Main.btnResults.PerformClick()
        Assert.That(Main.tabsMain.SelectedTab, [Is].SameAs(Main.tabResults))
        ' The expected set has one row per account and linked contact. Contoso Ltd appears twice
        ' (Jon, Maria), and Northwind Traders appears once with no c.firstname element, as the
        ' outer link permits. The 'n' alias becomes the element name.
        Assert.That(Text(Main.txtResult), [Is].EqualTo(Formatted(Main, "<resultset morerecords='0'>" & _
            "<result><n>Contoso Ltd</n><accountnumber>AC-100</accountnumber><c.firstname>Jon</c.firstname></result>" & _
            "<result><n>Contoso Ltd</n><accountnumber>AC-100</accountnumber><c.firstname>Maria</c.firstname></result>" & _
            "<result><n>Northwind Traders</n><accountnumber>AC-300</accountnumber></result></resultset>")))
    End Sub

    <Test>
    Public Sub RunQueryShowsTheServersFaultDetail()
        Dim Main As frmMain = Start()
        Pick(Main, "account")
        ' The text is set directly, bypassing the lists, so the unknown attribute reaches the
        ' server. Its fault description is expected inside the Results text.
        Main.txtQuery.Text = "<fetch mapping='logical'><entity name='account'><attribute name='nosuch'/></entity></fetch>"
        Main.btnResults.PerformClick()
        Assert.That(Text(Main.txtResult), Does.Contain("<description>The entity 'account' has no attribute 'nosuch'.</description>"))
    End Sub

    <Test>
    Public Sub SaveFetchXmlAndSaveResultsWriteTheTabsText()
        Dim Main As frmMain = Start()
        Pick(Main, "systemuser")
        Main.chkAllAttributes.Checked = True
        ' GetTempFileName creates an empty file, and appending ".xml" yields a different path that
        ' does not exist yet, so each save writes a new file.
        Dim QueryFile As String = Path.GetTempFileName & ".xml", ResultFile As String = Path.GetTempFileName & ".xml"
        ' ChooseFile only queues an answer, so it must come before the click that opens the
        ' dialog. The two answers are used in the order queued, one per save dialog.
        ChooseFile(QueryFile)
        Main.SaveFetchXMLToolStripMenuItem.PerformClick()
        ChooseFile(ResultFile)
        Main.SaveResultsToolStripMenuItem.PerformClick()
        ' Fails if either file dialog never showed or its answer threw.
        Verify()
        ' Carriage returns are removed from both sides, so the file must match the tab's text plus
        ' exactly one trailing line feed.
        Assert.That(File.ReadAllText(QueryFile).Replace(vbCr, ""), [Is].EqualTo(Text(Main.txtQuery) & vbLf))
        Assert.That(File.ReadAllText(ResultFile).Replace(vbCr, ""), [Is].EqualTo(Text(Main.txtResult) & vbLf))
        Assert.That(Text(Main.txtResult), Does.Contain("<fullname>Ann Admin</fullname>"))
    End Sub

    ''' <summary>
    ''' Runs once for user queries and once for saved queries. Name must be an exact entry in the
    ''' server's list, and Entity is the entity that query selects.
    ''' </summary>
    <TestCase("User", "Contacts with their account", "contact")>
    <TestCase("Saved", "Active Accounts", "account")>
    Public Sub ImportListsTheServersQueriesAndLoadsTheChosenOne(ByVal Kind As String, ByVal Name As String, ByVal Entity As String)
        Dim Main As frmMain = Start()
        Dim Listed As String() = Nothing
        Expect(Of frmQuery)(Sub(Q)
                                Listed = Items(Q.lstQueries)
                                ' FindStringExact returns -1 when the name is absent, which leaves
                                ' nothing selected before OK.
                                Q.lstQueries.SelectedIndex = Q.lstQueries.FindStringExact(Name)
                                Q.btnOK.PerformClick()
                            End Sub)
        If Kind = "User" Then Main.UserQueryToolStripMenuItem.PerformClick() Else Main.SavedQueryToolStripMenuItem.PerformClick()
        Verify()
        Assert.That(Listed.Length, [Is].EqualTo(2))
        Assert.That(Main.lstEntity.SelectedItem, [Is].EqualTo(Entity))
        ' Checks that the import filled at least one attribute or link, not only the entity.
        Assert.That(Main.lstAttributes.Items.Count + Main.lstLinks.Items.Count, [Is].GreaterThan(0))
        Dim Loaded As String = Text(Main.txtQuery)
        Main.btnCreateXML.PerformClick()
        ' Rebuilding from the filled lists must reproduce the loaded text exactly, so anything the
        ' import dropped shows up as a difference.
        Assert.That(Text(Main.txtQuery), [Is].EqualTo(Loaded))
    End Sub

    <Test>
    Public Sub ImportFileFillsTheListsAndBuildsTheSameQuery()
        Dim Main As frmMain = Start()
        Dim QueryFile As String = Path.GetTempFileName & ".xml"
        File.WriteAllText(QueryFile, Query)
        ChooseFile(QueryFile)
        Main.FileToolStripMenuItem1.PerformClick()
        Verify()
        Assert.That(Main.lstEntity.SelectedItem, [Is].EqualTo("account"))
        ' Worked example: alias='n' lists as "name as n", and descending='true' as
        ' "numberofemployees descending". The nested or-filter appears in parentheses after "and",
        ' with its in-values joined by ", ". The link's own attribute, order and filter are absent
        ' from these lists.
        Assert.That(Items(Main.lstAttributes), [Is].EqualTo({"name as n", "accountnumber"}))
        Assert.That(Items(Main.lstOrder), [Is].EqualTo({"numberofemployees descending"}))
        Assert.That(Items(Main.lstFilters), [Is].EqualTo({"createdon on-or-before 2024-12-31 and (name in Contoso Ltd, Northwind Traders)"}))
        Assert.That(Items(Main.lstLinks), [Is].EqualTo({"contact (parentcustomerid = accountid) as c"}))
        Main.btnCreateXML.PerformClick()
        ' The rebuilt query must equal Query after FormatXML, so every part, including the link's
        ' inner attribute, order and filter, must round-trip in its original order.
        Assert.That(Text(Main.txtQuery), [Is].EqualTo(Formatted(Main, Query)))
    End Sub

    ''' <summary>
    ''' The first case is unterminated XML; the second is well-formed but has no fetch root. Both
    ''' must fail the same way through import and paste.
    ''' </summary>
    <TestCase("<fetch mapping='logical'><entity name='account'>")>
    <TestCase("<entity name='account'/>")>
    Public Sub ImportOfBadTextShowsAMessage(ByVal Bad As String)
        Dim Main As frmMain = Start()
        Dim BadFile As String = Path.GetTempFileName & ".xml"
        File.WriteAllText(BadFile, Bad)
        ChooseFile(BadFile)
        ' Each Answer is queued just before the click that shows its message box, and its check
        ' runs on that box's text. Verify then fails on a box that never showed or a message that
        ' did not match.
        Answer(DialogResult.OK, Sub(Message) Assert.That(Message, Does.StartWith("Error importing file.")))
        Main.FileToolStripMenuItem1.PerformClick()
        Clipboard.SetText(Bad)
        Answer(DialogResult.OK, Sub(Message) Assert.That(Message, Does.StartWith("Error pasting.")))
        Main.PasteToolStripMenuItem.PerformClick()
        Verify()
    End Sub

    <Test>
    Public Sub PasteFillsTheListsAndBuildsTheSameQuery()
        Dim Main As frmMain = Start()
        Clipboard.SetText(Query)
        Main.PasteToolStripMenuItem.PerformClick()
        ' Only the links are checked before rebuilding; the rebuilt text below covers the other
        ' lists.
        Assert.That(Items(Main.lstLinks), [Is].EqualTo({"contact (parentcustomerid = accountid) as c"}))
        Main.btnCreateXML.PerformClick()
        Assert.That(Text(Main.txtQuery), [Is].EqualTo(Formatted(Main, Query)))
    End Sub

    <Test>
    Public Sub AboutShowsTheProgramAndClosesOnOK()
        Dim Main As frmMain = Start()
        Dim Product As String = Nothing
        Expect(Of frmAbout)(Sub(A)
                                ' The labels are read while the dialog is open, because it is
                                ' closed by the OK press that follows.
                                Product = A.lblProduct.Text & " " & A.lblVersion.Text
                                A.btnOK.PerformClick()
                            End Sub)
        Main.AboutToolStripMenuItem.PerformClick()
        Verify()
        Assert.That(Product, [Is].EqualTo("FetchXMLBuilder Version 1.0.0.0"))
    End Sub

    <Test>
    Public Sub ExitClosesTheMainWindow()
        Dim Main As frmMain = Start()
        Main.btnExit.PerformClick()
        ' A form shown with Show is disposed when it closes, so Exit is expected to leave it
        ' disposed.
        Assert.That(Main.IsDisposed, [Is].True)
    End Sub
End Class
