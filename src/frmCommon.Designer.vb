<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommon
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommon))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManufacturersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportXLSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveImageMappingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveDBImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveManufacturerMappingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveManufacturersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveOrphanedProductVariantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveProductsWithoutVariantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuaneRexcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblNoPCommerceVersion = New System.Windows.Forms.Label()
        Me.lblLic = New System.Windows.Forms.Label()
        Me.picquaneRexLogo = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picquaneRexLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem1, Me.CategoriesToolStripMenuItem, Me.ManufacturersToolStripMenuItem, Me.ImportXLSToolStripMenuItem, Me.ConfigToolStripMenuItem, Me.UtilitiesToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(904, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileMenuItem1
        '
        Me.FileMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileMenuItem1.Name = "FileMenuItem1"
        Me.FileMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileMenuItem1.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'CategoriesToolStripMenuItem
        '
        Me.CategoriesToolStripMenuItem.Name = "CategoriesToolStripMenuItem"
        Me.CategoriesToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.CategoriesToolStripMenuItem.Text = "Categories"
        '
        'ManufacturersToolStripMenuItem
        '
        Me.ManufacturersToolStripMenuItem.Name = "ManufacturersToolStripMenuItem"
        Me.ManufacturersToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.ManufacturersToolStripMenuItem.Text = "Manufacturers"
        '
        'ImportXLSToolStripMenuItem
        '
        Me.ImportXLSToolStripMenuItem.Name = "ImportXLSToolStripMenuItem"
        Me.ImportXLSToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.ImportXLSToolStripMenuItem.Text = "Import XLS"
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        Me.ConfigToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.ConfigToolStripMenuItem.Text = "Config"
        '
        'UtilitiesToolStripMenuItem
        '
        Me.UtilitiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveImageMappingsToolStripMenuItem, Me.RemoveDBImagesToolStripMenuItem, Me.RemoveManufacturerMappingsToolStripMenuItem, Me.RemoveManufacturersToolStripMenuItem, Me.RemoveOrphanedProductVariantsToolStripMenuItem, Me.RemoveProductsWithoutVariantsToolStripMenuItem, Me.RemoveProductsToolStripMenuItem})
        Me.UtilitiesToolStripMenuItem.Name = "UtilitiesToolStripMenuItem"
        Me.UtilitiesToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.UtilitiesToolStripMenuItem.Text = "Utilities"
        '
        'RemoveImageMappingsToolStripMenuItem
        '
        Me.RemoveImageMappingsToolStripMenuItem.Name = "RemoveImageMappingsToolStripMenuItem"
        Me.RemoveImageMappingsToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RemoveImageMappingsToolStripMenuItem.Text = "Remove Image Mappings"
        '
        'RemoveDBImagesToolStripMenuItem
        '
        Me.RemoveDBImagesToolStripMenuItem.Name = "RemoveDBImagesToolStripMenuItem"
        Me.RemoveDBImagesToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RemoveDBImagesToolStripMenuItem.Text = "Remove DB Images"
        '
        'RemoveManufacturerMappingsToolStripMenuItem
        '
        Me.RemoveManufacturerMappingsToolStripMenuItem.Name = "RemoveManufacturerMappingsToolStripMenuItem"
        Me.RemoveManufacturerMappingsToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RemoveManufacturerMappingsToolStripMenuItem.Text = "Remove Manufacturer Mappings"
        '
        'RemoveManufacturersToolStripMenuItem
        '
        Me.RemoveManufacturersToolStripMenuItem.Name = "RemoveManufacturersToolStripMenuItem"
        Me.RemoveManufacturersToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RemoveManufacturersToolStripMenuItem.Text = "Remove Manufacturers"
        '
        'RemoveOrphanedProductVariantsToolStripMenuItem
        '
        Me.RemoveOrphanedProductVariantsToolStripMenuItem.Name = "RemoveOrphanedProductVariantsToolStripMenuItem"
        Me.RemoveOrphanedProductVariantsToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RemoveOrphanedProductVariantsToolStripMenuItem.Text = "Remove Variants Without Products"
        '
        'RemoveProductsWithoutVariantsToolStripMenuItem
        '
        Me.RemoveProductsWithoutVariantsToolStripMenuItem.Name = "RemoveProductsWithoutVariantsToolStripMenuItem"
        Me.RemoveProductsWithoutVariantsToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RemoveProductsWithoutVariantsToolStripMenuItem.Text = "Remove Products Without Variants"
        '
        'RemoveProductsToolStripMenuItem
        '
        Me.RemoveProductsToolStripMenuItem.Name = "RemoveProductsToolStripMenuItem"
        Me.RemoveProductsToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.RemoveProductsToolStripMenuItem.Text = "Remove All Products"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ForumsToolStripMenuItem, Me.SupportOptionsToolStripMenuItem, Me.LicenseToolStripMenuItem, Me.QuaneRexcomToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ForumsToolStripMenuItem
        '
        Me.ForumsToolStripMenuItem.Name = "ForumsToolStripMenuItem"
        Me.ForumsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ForumsToolStripMenuItem.Text = "Forums"
        '
        'SupportOptionsToolStripMenuItem
        '
        Me.SupportOptionsToolStripMenuItem.Name = "SupportOptionsToolStripMenuItem"
        Me.SupportOptionsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SupportOptionsToolStripMenuItem.Text = "Support Options"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LicenseToolStripMenuItem.Text = "License"
        '
        'QuaneRexcomToolStripMenuItem
        '
        Me.QuaneRexcomToolStripMenuItem.Name = "QuaneRexcomToolStripMenuItem"
        Me.QuaneRexcomToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.QuaneRexcomToolStripMenuItem.Text = "Vendor.example "
        '
        'lblNoPCommerceVersion
        '
        Me.lblNoPCommerceVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNoPCommerceVersion.AutoSize = True
        Me.lblNoPCommerceVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblNoPCommerceVersion.Location = New System.Drawing.Point(1, 558)
        Me.lblNoPCommerceVersion.Name = "lblNoPCommerceVersion"
        Me.lblNoPCommerceVersion.Size = New System.Drawing.Size(123, 13)
        Me.lblNoPCommerceVersion.TabIndex = 3
        Me.lblNoPCommerceVersion.Text = "lblNoPCommerceVersion"
        '
        'lblLic
        '
        Me.lblLic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblLic.AutoSize = True
        Me.lblLic.BackColor = System.Drawing.Color.Transparent
        Me.lblLic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLic.Location = New System.Drawing.Point(-1, 538)
        Me.lblLic.Name = "lblLic"
        Me.lblLic.Size = New System.Drawing.Size(39, 16)
        Me.lblLic.TabIndex = 5
        Me.lblLic.Text = "lblLic"
        '
        'picquaneRexLogo
        '
        Me.picquaneRexLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picquaneRexLogo.BackColor = System.Drawing.Color.Transparent
        Me.picquaneRexLogo.Image = CType(resources.GetObject("picquaneRexLogo.Image"), System.Drawing.Image)
        Me.picquaneRexLogo.Location = New System.Drawing.Point(782, 531)
        Me.picquaneRexLogo.Name = "picquaneRexLogo"
        Me.picquaneRexLogo.Size = New System.Drawing.Size(111, 40)
        Me.picquaneRexLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picquaneRexLogo.TabIndex = 4
        Me.picquaneRexLogo.TabStop = False
        '
        'frmCommon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(904, 573)
        Me.Controls.Add(Me.picquaneRexLogo)
        Me.Controls.Add(Me.lblLic)
        Me.Controls.Add(Me.lblNoPCommerceVersion)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmCommon"
        Me.Text = "QuaneRex Import for NoPCommerce"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picquaneRexLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportXLSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblNoPCommerceVersion As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblLic As System.Windows.Forms.Label
    Friend WithEvents picquaneRexLogo As System.Windows.Forms.PictureBox
    Friend WithEvents FileMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuaneRexcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveDBImagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveImageMappingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveManufacturerMappingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveOrphanedProductVariantsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveManufacturersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveProductsWithoutVariantsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CategoriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManufacturersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
