<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class noP_Categories
    Inherits quaneRex.frmCommon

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
        Me.components = New System.ComponentModel.Container
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.numDispOrder = New System.Windows.Forms.NumericUpDown
        Me.lblPID = New System.Windows.Forms.Label
        Me.lblNode = New System.Windows.Forms.Label
        Me.lblDBDisplayOrder = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tvCat = New System.Windows.Forms.TreeView
        Me.ConTreeViewGlobal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddTopLevel = New System.Windows.Forms.ToolStripMenuItem
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.numDispOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConTreeViewGlobal.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(4, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(687, 13)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Manage your categories and subcategories by selecting a category below, then right" & _
            " click to add a subcategory or delete the selected category. "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 15)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Category Maintenance"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Categories"
        '
        'numDispOrder
        '
        Me.numDispOrder.Location = New System.Drawing.Point(184, 57)
        Me.numDispOrder.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numDispOrder.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDispOrder.Name = "numDispOrder"
        Me.numDispOrder.Size = New System.Drawing.Size(78, 20)
        Me.numDispOrder.TabIndex = 41
        Me.numDispOrder.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDispOrder.Visible = False
        '
        'lblPID
        '
        Me.lblPID.AutoSize = True
        Me.lblPID.Location = New System.Drawing.Point(648, 33)
        Me.lblPID.Name = "lblPID"
        Me.lblPID.Size = New System.Drawing.Size(35, 13)
        Me.lblPID.TabIndex = 42
        Me.lblPID.Text = "lblPID"
        Me.lblPID.Visible = False
        '
        'lblNode
        '
        Me.lblNode.AutoSize = True
        Me.lblNode.Location = New System.Drawing.Point(689, 33)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(43, 13)
        Me.lblNode.TabIndex = 43
        Me.lblNode.Text = "lblNode"
        Me.lblNode.Visible = False
        '
        'lblDBDisplayOrder
        '
        Me.lblDBDisplayOrder.AutoSize = True
        Me.lblDBDisplayOrder.Location = New System.Drawing.Point(738, 33)
        Me.lblDBDisplayOrder.Name = "lblDBDisplayOrder"
        Me.lblDBDisplayOrder.Size = New System.Drawing.Size(90, 13)
        Me.lblDBDisplayOrder.TabIndex = 44
        Me.lblDBDisplayOrder.Text = "lblDBDisplayorder"
        Me.lblDBDisplayOrder.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(103, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Category Order"
        Me.Label3.Visible = False
        '
        'tvCat
        '
        Me.tvCat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvCat.ContextMenuStrip = Me.ConTreeViewGlobal
        Me.tvCat.HideSelection = False
        Me.tvCat.LabelEdit = True
        Me.tvCat.Location = New System.Drawing.Point(6, 83)
        Me.tvCat.Name = "tvCat"
        Me.tvCat.Size = New System.Drawing.Size(892, 442)
        Me.tvCat.TabIndex = 3
        '
        'ConTreeViewGlobal
        '
        Me.ConTreeViewGlobal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTopLevel})
        Me.ConTreeViewGlobal.Name = "ConTreeViewGlobal"
        Me.ConTreeViewGlobal.Size = New System.Drawing.Size(191, 26)
        '
        'AddTopLevel
        '
        Me.AddTopLevel.Name = "AddTopLevel"
        Me.AddTopLevel.Size = New System.Drawing.Size(190, 22)
        Me.AddTopLevel.Text = "Add Top Level Category"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(823, 57)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 46
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(279, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(517, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Add a new top level category by right clicking below the category list and selecti" & _
            "ng 'Add Top Level Category'"
        '
        'noP_Categories
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(910, 586)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblDBDisplayOrder)
        Me.Controls.Add(Me.tvCat)
        Me.Controls.Add(Me.lblNode)
        Me.Controls.Add(Me.lblPID)
        Me.Controls.Add(Me.numDispOrder)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Name = "noP_Categories"
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.numDispOrder, 0)
        Me.Controls.SetChildIndex(Me.lblPID, 0)
        Me.Controls.SetChildIndex(Me.lblNode, 0)
        Me.Controls.SetChildIndex(Me.tvCat, 0)
        Me.Controls.SetChildIndex(Me.lblDBDisplayOrder, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.btnRefresh, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        CType(Me.numDispOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConTreeViewGlobal.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numDispOrder As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPID As System.Windows.Forms.Label
    Friend WithEvents lblNode As System.Windows.Forms.Label
    Friend WithEvents lblDBDisplayOrder As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tvCat As System.Windows.Forms.TreeView
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ConTreeViewGlobal As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddTopLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
