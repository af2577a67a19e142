''' <summary>
''' Drives the categories screen through its tree and context menus and checks each change both in
''' the tree and in the Nop_Category rows read through store.Scalar. Open shows a fresh form, and
''' Node finds a tree node by category ID. Choose selects a node, right-clicks it, then clicks a
''' menu item, and AddTopLevel uses the empty-space menu. Each test opens its own form and closes it
''' at the end. The database is shared through the StoreTests base, so later assertions look up IDs
''' rather than assuming fixed ones.
''' </summary>
Public Class CategoryTests
    Inherits StoreTests

    Public Sub New(ByVal store As TestStore)
        MyBase.New(store)
    End Sub

    Private Shared Function Open() As quaneRex.noP_Categories
        ' Show is called here so that the form's load-time code has run before any test reads
        ' tvCat or the menus.
        Open = New quaneRex.noP_Categories
        Open.Show()
    End Function

    Private Shared Function Node(ByVal form As quaneRex.noP_Categories, ByVal id As Integer) As TreeNode
        ' Nodes.Find with searchAllChildren True matches the node Name key at any depth, so nodes
        ' are keyed by their category ID as text. Single fails the test if the node is missing or
        ' appears twice.
        Return form.tvCat.Nodes.Find(CStr(id), True).Single()
    End Function

    Private Shared Sub Click(ByVal menu As ContextMenuStrip, ByVal item As String)
        ' Single picks the one item whose caption equals the text. A missing or duplicated caption
        ' fails here, before any handler runs.
        Raise(menu, "OnItemClicked", New ToolStripItemClickedEventArgs(menu.Items.Cast(Of ToolStripItem).Single(Function(i) i.Text = item)))
    End Sub

    ''' <summary>Right-clicks a node and chooses an item of its menu.</summary>
    Private Shared Sub Choose(ByVal form As quaneRex.noP_Categories, ByVal node As TreeNode, ByVal item As String)
        form.tvCat.SelectedNode = node
        ' SelectedNode is set before the right-click (button Right, one click, at 0,0). Both then
        ' point at the same node, whichever one the menu handler reads.
        Raise(form.tvCat, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(node, MouseButtons.Right, 1, 0, 0))
        Click(form.ContextMenuStrip1, item)
    End Sub

    ''' <summary>Right-click on empty space, Add Top Level Category; returns the new category's ID.</summary>
    Private Function AddTopLevel(ByVal form As quaneRex.noP_Categories) As Integer
        Click(form.ConTreeViewGlobal, "Add Top Level Category")
        ' The new category is taken to be the highest CategoryID. This holds only while nothing
        ' else inserts between the click and this query.
        Return CInt(store.Scalar("SELECT MAX(CategoryID) FROM Nop_Category"))
    End Function

    <Fact>
    Public Sub TreeShowsCategoriesUnderParentsSorted()
        Dim form = Open()
        Dim top = form.tvCat.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToList
        ' Node text has the form "Name (ID=n) " with a trailing space, so the expected strings
        ' keep that space.
        Assert.Contains("Books (ID=1) ", top)
        ' Top-level nodes must already be in current-culture order: the list must equal its own
        ' sorted copy.
        Assert.Equal(top.OrderBy(Function(t) t, StringComparer.CurrentCulture), top)
        ' Category 2 has exactly one child node, category 3.
        Assert.Equal("Notebooks (ID=3) ", Node(form, 2).Nodes.Cast(Of TreeNode).Single().Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AddTopLevelCategoryAndSubcategory()
        Dim form = Open()
        Dim id As Integer = AddTopLevel(form)
        ' A new top-level category gets the default name and ParentCategoryID 0.
        Assert.Equal("New Category", store.Scalar("SELECT Name FROM Nop_Category WHERE ParentCategoryID = 0 AND CategoryID = " & id))
        Assert.Equal("New Category (ID=" & id & ") ", Node(form, id).Text)
        Assert.Null(Node(form, id).Parent)

        Choose(form, Node(form, id), "Add Subcategory")
        ' The new category had no children before this, so the only row with it as parent is the
        ' new subcategory.
        Dim child As Integer = CInt(store.Scalar("SELECT CategoryID FROM Nop_Category WHERE ParentCategoryID = " & id))
        ' Assert.Same requires the child to sit under the very TreeNode object already shown, not
        ' under a rebuilt copy.
        Assert.Same(Node(form, id), Node(form, child).Parent)
        form.Close()
    End Sub

    <Fact>
    Public Sub RenameCutsTheIdSuffix()
        Dim form = Open()
        Dim id As Integer = AddTopLevel(form)
        ' For example, with id 7 the edited label " Kids (Boys) (ID=7) " is saved as "Kids
        ' (Boys)": the outer spaces and the trailing ID part are cut, while the earlier bracket is
        ' kept.
        Raise(form.tvCat, "OnAfterLabelEdit", New NodeLabelEditEventArgs(Node(form, id), " Kids (Boys) (ID=" & id & ") "))
        Assert.Equal("Kids (Boys)", store.Scalar("SELECT Name FROM Nop_Category WHERE CategoryID = " & id))
        ' Refresh rebuilds the tree from the store, so the node is looked up again and shows the
        ' saved name plus the ID suffix.
        form.btnRefresh.PerformClick()
        Assert.Equal("Kids (Boys) (ID=" & id & ") ", Node(form, id).Text)
        ' "ID=" without a bracket is kept as typed.
        Raise(form.tvCat, "OnAfterLabelEdit", New NodeLabelEditEventArgs(Node(form, id), "Valve ID=2"))
        Assert.Equal("Valve ID=2", store.Scalar("SELECT Name FROM Nop_Category WHERE CategoryID = " & id))
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteRemovesMapsSubcategoriesAndCategoryAfterYes()
        Dim form = Open()
        Dim id As Integer = AddTopLevel(form)
        Choose(form, Node(form, id), "Add Subcategory")
        ' The product mapping is written straight to the store, so the test can check that Delete
        ' also removes mappings.
        store.Scalar("INSERT INTO Nop_Product_Category_Mapping (ProductID, CategoryID, IsFeaturedProduct, DisplayOrder) VALUES (1, " & id & ", 0, 1)")

        Using answers As New DialogAnswers(DialogResult.No)
            Choose(form, Node(form, id), "Delete")
            ' Answering No shows exactly one dialog, captioned WARNING, and leaves the rows in
            ' place.
            Assert.Equal({"WARNING"}, answers.Captions)
        End Using
        ' The count of 2 is the category itself plus its one subcategory.
        Assert.Equal(2, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Category WHERE " & id & " IN (CategoryID, ParentCategoryID)")))

        Using New DialogAnswers(DialogResult.Yes)
            Choose(form, Node(form, id), "Delete")
        End Using
        Assert.Equal(0, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Category WHERE " & id & " IN (CategoryID, ParentCategoryID)")))
        Assert.Equal(0, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Product_Category_Mapping WHERE CategoryID = " & id)))
        ' After Yes, the category, its subcategory, its mapping and its tree node are all gone.
        Assert.Empty(form.tvCat.Nodes.Find(CStr(id), True))
        form.Close()
    End Sub
End Class
