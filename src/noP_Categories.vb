' Loads a category hierarchy from the database into the tvCat tree and lets the user rename, add
' and delete categories and set a display order. On load the form registers itself in
' FormsCollection, builds the shared node context menu, then SetTreeview reads the category rows
' and calls GetTreeChildren recursively to attach each row's children by parent ID. Every node's
' Name holds its category ID as text. A node click copies that ID and its parent's ID into lblNode
' and lblPID, and numDispOrder_Leave and the context menu handler read those labels later, so a
' click must come before either.
Imports System.Runtime.InteropServices
Public Class noP_Categories



    Dim clsconn As New clsConnStrings
    Dim commonFunctions As New clsCommon
    ''' <summary>
    ''' Shared by every category node; it is assigned in ContextMenuSetup, which must run before any
    ''' node is built.
    ''' </summary>
    Private docMenu As ContextMenuStrip

    Private Sub noP_Categories_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Pairs with the Add in the Load handler so the shared collection does not keep a closed
        ' form.
        FormsCollection.Forms.Remove(Me)
    End Sub

    Private Sub frmMaint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The splash form stays up while the tree is built; Refresh forces the status label to
        ' paint because the UI thread stays busy until Close.
        With frmLoading
            .StartPosition = FormStartPosition.CenterScreen
            .FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
            .Show()
            .lblStatus.Text = "Loading Categories"
            .lblStatus.Refresh()
        End With
        FormsCollection.Forms.Add(Me)
        ' Must come before SetTreeview, or nodes would take an unassigned menu.
        ContextMenuSetup()
        SetTreeview()
        frmLoading.Close()

    End Sub
    ''' <summary>
    ''' ContextMenuStrip1_ItemClicked matches items by their Text, so these captions must match the
    ''' strings tested there. Each call appends two more items; only the Load handler calls it.
    ''' </summary>
    Sub ContextMenuSetup()
        docMenu = ContextMenuStrip1

        Dim addChildMenuItem As New ToolStripMenuItem
        addChildMenuItem.Text = "Add Subcategory"

        Dim deleteMenuItem As New ToolStripMenuItem
        deleteMenuItem.Text = "Delete"

        docMenu.Items.AddRange(New ToolStripMenuItem() {addChildMenuItem, deleteMenuItem})


    End Sub



    Sub SetTreeview()
        'clear Treeview
        tvCat.Nodes.Clear()

        'populate data from the database
        Dim da As quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter
        Dim dt As dsCat.Nop_CategoryDataTable

        'first, remove all nodes
        For Each objNode As TreeNode In tvCat.Nodes
            objNode.Remove()
        Next

        da = New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter


        'get the top level records
        dt = da.GetDataByAllOrderByname

        'add the treeview root nodes

        For Each _row As dsCat.Nop_CategoryRow In dt.Rows

            Dim _child As New TreeNode
            _child.NodeFont = New Font("Arial", 8, FontStyle.Regular)
            _child.Text = String.Empty
            ' The "Name (ID=n) " format is what tvCat_AfterLabelEdit strips back off before saving
            ' a rename.
            _child.Text = _row.Name & " (ID=" & _row.CategoryID & ") "
            _child.Name = _row.CategoryID
            _child.ContextMenuStrip = docMenu
            tvCat.Nodes.Add(_child)
            ' This is the node just added, which is the same object as _child.
            Dim _parent As TreeNode = tvCat.Nodes(tvCat.Nodes.Count - 1)
            ' lblNode holds the ID of the last clicked node, so a rebuild reselects it; with
            ' lblNode "12", the node named "12" becomes selected.
            If _child.Name = lblNode.Text Then
                tvCat.SelectedNode = _child

            End If
            'build out remaining nodes
            GetTreeChildren(_parent, _row.CategoryID)

        Next
        tvCat.Refresh()
        ' EndEdit throws when no node is selected; the empty Catch lets the rebuild finish anyway.
        Try
            tvCat.SelectedNode.EndEdit(True)
        Catch ex As Exception

        End Try
        ' Sorts each level alphabetically by Text, so the database ordering only matters before
        ' this call.
        tvCat.Sort()
    End Sub

    ''' <summary>
    ''' Depth-first: each call runs its own query for the rows whose parent is carCatID and recurses
    ''' into each one. Recursion stops at a category with no children, so it relies on the parent
    ''' links forming no cycle.
    ''' </summary>
    Sub GetTreeChildren(ByVal curnode As TreeNode, ByVal carCatID As Integer)
        Dim da As New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter
        Dim dt As dsCat.Nop_CategoryDataTable

        'get the child records
        dt = da.GetDataByParentID(carCatID)

        'add the child nodes

        For Each _row As dsCat.Nop_CategoryRow In dt.Rows

            Dim _child As New TreeNode
            _child.NodeFont = New Font("Arial", 8, FontStyle.Regular)
            _child.Text = String.Empty
            _child.Text = _row.Name & " (ID=" & _row.CategoryID & ") "
            _child.Name = _row.CategoryID
            _child.ContextMenuStrip = docMenu
            curnode.Nodes.Add(_child)
            Dim _parent As TreeNode = curnode.Nodes(curnode.Nodes.Count - 1)
            If _child.Name = lblNode.Text Then
                tvCat.SelectedNode = _child
            End If
            GetTreeChildren(_parent, _row.CategoryID)
        Next


    End Sub

    Private Sub tvCat_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvCat.NodeMouseClick
        Dim ParentID As Integer
        Dim NodeID As Integer

        'the current node's ID is stored in the node's Name property
        NodeID = e.Node.Name

        'the parent's ID if any is stored in the node's Parent's Name Property.  If no parent does not exist
        'the statement will error, be sure to wrap anything relating to retrieving the parentregion in a Try.. Catch block
        '
        Try
            ' A root node has no Parent, so this throws, the Catch swallows it and ParentID stays
            ' 0.
            ParentID = e.Node.Parent.Name
        Catch ex As Exception

        End Try

        'access the name property of the current node


        Dim DisplayOrderID As Integer

        ' Despite its name, this is the clicked node's category ID again.
        DisplayOrderID = e.Node.Name

        lblNode.Text = DisplayOrderID

        ' Holds "0" for a root node; numDispOrder_Leave passes it as the parent ID.
        lblPID.Text = ParentID

        End Sub

    ''' <summary>
    ''' Writes only when both labels hold numbers and the value differs from lblDBDisplayOrder. For
    ''' example, a value of 5 against "3" calls UpdateDisplayOrder(5, parent ID, node ID). Clearing
    ''' the labels afterwards means another change needs a fresh node click.
    ''' </summary>
    Private Sub numDispOrder_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDispOrder.Leave
        Dim da As New quaneRex.dsCatTableAdapters.Nop_Product_Category_MappingTableAdapter
        If IsNumeric(lblNode.Text) And IsNumeric(lblPID.Text) Then

            If Convert.ToDouble(numDispOrder.Value) <> lblDBDisplayOrder.Text _
            Then

                da.UpdateDisplayOrder(Convert.ToInt32(numDispOrder.Value), CInt(lblPID.Text), CInt(lblNode.Text))

                lblNode.Text = ""
                lblPID.Text = ""
            End If
        End If
    End Sub


    Private Sub tvCat_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles tvCat.AfterLabelEdit
        Dim b As String = Nothing
        Try
            ' e.Label is Nothing when the edit ends without a change, so Trim throws and b stays
            ' Nothing, which skips the update.
            b = e.Label.Trim()
        Catch ex As Exception

        End Try


        If b IsNot Nothing Then

            Dim _node As TreeNode
            _node = e.Node
            Dim _categoryid As Integer = e.Node.Name


            Dim instr_pos As Integer = 0
            Dim idstring_startpos As Integer = 0
            Dim idstring_endpos As Integer = 0

            ' Trace: "Shoes (ID=7) " trims to "Shoes (ID=7)", where "ID=" is found at 8 and the
            ' last "(" at 7. Mid(b, 1, 6) then gives "Shoes ", which is trimmed to "Shoes" before
            ' saving.
            instr_pos = InStr(b, "ID=")


            If instr_pos > 0 Then
                'cut off the last ( and the following ID=##)
                idstring_startpos = InStrRev(b, "(")
                'remove everything after "(" position
                If idstring_startpos > 0 Then b = Mid(b, 1, idstring_startpos - 1)
            End If


            'update the database, populate the table adapter
            Dim da As New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter

            'do the update
            Try
                ' Only the database row changes; the node keeps the label as typed until
                ' SetTreeview rebuilds the tree.
                da.UpdateCategoryname(b.Trim, _categoryid)
                tvCat.Refresh()
            Catch ex As Exception

                MessageBox.Show("Could not update the category name.  Error is " & ex.Message)
            End Try
        End If
        Try
            ' The swallowed exception covers the case where no node is selected.
            tvCat.SelectedNode.EndEdit(True)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        SetTreeview()

    End Sub

    Private Sub tvCat_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvCat.MouseDown

        Dim p As New Point(e.X, e.Y)
        ' A right-click therefore selects the node under the pointer before the context menu acts
        ' on tvCat.SelectedNode. Clicking empty space gives Nothing and clears the selection.
        Me.tvCat.SelectedNode = Me.tvCat.GetNodeAt(p)


    End Sub


    Private Sub ContextMenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked

        'which item was clicked?
        Dim ClickedMenuItem As String
        Dim displayorderId As Integer

        ClickedMenuItem = e.ClickedItem.Text

        ' The category ID comes from lblNode, set by the last NodeMouseClick, while the node to
        ' change comes from SelectedNode, set by MouseDown.
        displayorderId = lblNode.Text
        Dim treeNode As TreeNode
        treeNode = tvCat.SelectedNode
        Dim catID As Integer = 0
        If ClickedMenuItem = "Add Subcategory" Then
            'add a new record

            Dim UDC As New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter
            Try
                ' The clicked category's ID goes in the position where the top-level insert passes
                ' "0", so the new row becomes its child. The returned value is used as the new ID.
                catID = UDC.InsertQuery("New Category", "", "3", "", "", "", "", displayorderId, "0", "10", "", True, False, 0, Now(), Now())
            Catch ex As Exception

                MessageBox.Show(("Could not create the category.  Error is " & ex.Message))
            End Try


            Try

                ' catID stays 0 when the insert threw, so no node is added.
                If catID = 0 Then Return
                Dim _child As New TreeNode
                _child.NodeFont = New Font("Arial", 8, FontStyle.Regular)
                _child.Text = String.Empty
                _child.Text = "New Category (ID=" & catID & ") "
                _child.Name = catID
                _child.ContextMenuStrip = docMenu
                Try
                    ' The child is appended under the selected node without sorting; it takes its
                    ' place alphabetically only after the next SetTreeview.
                    treeNode.Nodes.Add(_child)
                    Return

                Catch ex As Exception

                    MessageBox.Show("Could not show the new category.  Error is " & ex.Message)
                    Return

                End Try

            Catch ex As Exception
                Return
            End Try

        End If

        If ClickedMenuItem = "Delete" Then
            Dim ret As DialogResult
            ret = MessageBox.Show("Deleting a category will also remove all product mappings that are assigned to it.  Use this feature very wisely as it is not reversible.  Do you want to continue?", "WARNING", MessageBoxButtons.YesNoCancel)
            ' Only Yes proceeds; No and Cancel leave everything as it is.
            If ret = Windows.Forms.DialogResult.Yes Then
                Dim da As New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter
                Dim da2 As New quaneRex.dsCatTableAdapters.Nop_Product_Category_MappingTableAdapter

                'first delete the product maps for this displayorderid
                Try
                    ' Order: product mappings first, then the rows found by parent ID, then the
                    ' category itself. Each step is nested in the previous Try, so a failure stops
                    ' every later step.
                    da2.DeletebyCategoryID(displayorderId)
                    'try to delete the subcategories related to product mappings
                    Try
                        da.DeletebyParentCategoryID(displayorderId)
                        'now delete the category
                        Try
                            da.DeleteBycategoryID(displayorderId)


                            ' The node, together with its child nodes, leaves the tree only after
                            ' all three deletes succeed.
                            treeNode.Remove()
                        Catch ex As Exception
                            MessageBox.Show("Could not delete the  category.  Error is " & ex.Message)
                        End Try
                    Catch ex As Exception
                        MessageBox.Show("Could not delete the subcategories for this category.  Error is " & ex.Message)

                    End Try
                Catch ex As Exception
                    MessageBox.Show("Could not delete the product maps for this category.  Error is " & ex.Message)
                End Try

            ElseIf ClickedMenuItem = "Rename" Then
                tvCat.SelectedNode.BeginEdit()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Handles the tree-wide menu, which adds categories at the root level.
    ''' </summary>
    Private Sub ConTreeViewGlobal_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ConTreeViewGlobal.ItemClicked

        'which item was clicked?
        Dim ClickedMenuItem As String

        ClickedMenuItem = e.ClickedItem.Text
        Dim catID As Integer = 0
        If ClickedMenuItem = "Add Top Level Category" Then
            'add a new record

            Dim UDC As New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter

            '
            'The default behavior moving forward is to create TOP LEVEL directories  (previously parentID is 0).  
            'Only subcategories will have the parentcategoryID as the 'parent' category.
            'the new default option is 0.

            Try
                ' Passing "0" where the subcategory insert passes the clicked ID makes the new
                ' category top level.
                catID = UDC.InsertQuery("New Category", "", "3", "", "", "", "", "0", "0", "10", "", True, False, 0, Now(), Now())
            Catch ex As Exception
                MessageBox.Show(("Could not create the category.  Error is " & ex.Message))
            End Try

            ' A node is shown only when the insert returned a positive ID.
            If catID > 0 Then

                Try

                    Dim _child As New TreeNode
                    _child.NodeFont = New Font("Arial", 8, FontStyle.Regular)
                    _child.Text = String.Empty
                    _child.Text = "New Category (ID=" & catID & ") "
                    _child.Name = catID
                    _child.ContextMenuStrip = docMenu
                    Try
                        ' The node is added at the end of the roots; it is sorted into place at
                        ' the next SetTreeview.
                        tvCat.Nodes.Add(_child)


                    Catch ex As Exception
                        MessageBox.Show("Could not show the new category.  Error is " & ex.Message)

                    End Try

                Catch ex As Exception
                End Try
                tvCat.Refresh()
            End If

        End If
        Try
            ' As elsewhere, the empty Catch covers the case where no node is selected.
            tvCat.SelectedNode.EndEdit(True)
        Catch ex As Exception

        End Try

    End Sub


   
End Class
