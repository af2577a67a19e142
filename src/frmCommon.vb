''' <summary>
''' Menu form that switches between the tool's screens, opens help links, runs bulk delete jobs on
''' the product database, and shows the version and license status. On load it reads the current
''' version setting into a label and then runs LicenseVer. LicenseVer sets the license banner and
''' the shared flag that isLicensed exposes. Each screen-switch handler first calls
''' DetermineOpenFormName to remember the last visible form in gblPrevOpenForm, shows the chosen
''' form, then closes the remembered one unless it is that same form. Every bulk delete asks twice
''' and acts only on Yes both times, with table adapters doing the work inside Try blocks that
''' report errors in a message box.
''' </summary>
Public Class frmCommon

    ''' <summary>
    ''' Holds the last visible form found by DetermineOpenFormName. The screen-switch handlers close
    ''' it after showing the new screen, so each handler has to call DetermineOpenFormName before
    ''' Show.
    ''' </summary>
    Private gblPrevOpenForm As System.Windows.Forms.Form

    ''' <summary>
    ''' Settings helper, used only in frmCommon_Load to read the current version string.
    ''' </summary>
    Dim objCommon As New clsCommon

    ''' <summary>
    ''' Reads and writes the Shared field below, so every instance of this form sees the same value.
    ''' LicenseVer sets it during load.
    ''' </summary>
    Property isLicensed() As Boolean
        Get
            Return blnisLicensed
        End Get
        Set(ByVal value As Boolean)
            blnisLicensed = value
        End Set
    End Property

    ''' <summary>
    ''' Shared across all instances, so the result of a license check made by one instance holds for
    ''' the others until LicenseVer runs again.
    ''' </summary>
    Private Shared blnisLicensed As Boolean
    ''' <summary>
    ''' Window class style flag that, once OR-ed into ClassStyle, disables the close command on the
    ''' window menu and title bar.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starts from the base parameters so the existing styles are kept and only the
            ' no-close bit is added, leaving the Exit menu item as the way out.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON

            Return myCp
        End Get
    End Property

    Private Sub frmCommon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sLicMessage As String

        Dim sCurVersionCommon As String = objCommon.GetSettings("Common.CurrentVersion")

        sLicMessage = ""
        Try
            ' If GetSettings returns Nothing, the Trim call throws and the Catch blanks the label,
            ' so a missing setting and a blank one look the same. Otherwise the version text is
            ' appended after the fixed prefix.
            If sCurVersionCommon.Trim <> "" Then
                Me.lblNoPCommerceVersion.Text = "NoPCommerce Version " & sCurVersionCommon
            Else
                Me.lblNoPCommerceVersion.Text = ""
            End If
        Catch ex As Exception
            lblNoPCommerceVersion.Text = ""
        End Try
        '******* Verify License ****************************

        LicenseVer(sLicMessage)

        '*************************************************

    End Sub

    ''' <summary>
    ''' Calls Close on each form in FormsCollection.Forms. Any exception ends the loop silently, so
    ''' forms after the one that threw stay open. ExitToolStripMenuItem_Click calls this before
    ''' Application.Exit.
    ''' </summary>
    Public Sub closeForms()
        Try

            For Each frm As Form In FormsCollection.Forms
                frm.Close()
            Next

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Walks the open forms and keeps the last visible one, so when several are visible the later
    ''' one in the collection wins. If none is visible, gblPrevOpenForm keeps whatever it held
    ''' before.
    ''' </summary>
    Public Sub DetermineOpenFormName()
        'Get list of open forms
        For Each frm As Form In FormsCollection.Forms
            If frm.Visible Then
                gblPrevOpenForm = frm
            End If
        Next

    End Sub

    Private Sub ConfigToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click

        ' Runs before Show so that the remembered form is the screen being left, not the one being
        ' opened.
        Call DetermineOpenFormName()

        noP_frmConfig.StartPosition = FormStartPosition.CenterScreen

        noP_frmConfig.Show()

        ' Forms are compared by Name, so picking the screen that is already open leaves it open
        ' instead of closing it right after showing it.
        If gblPrevOpenForm.Name <> noP_frmConfig.Name Then
            gblPrevOpenForm.Close()
        End If
    End Sub

    Private Sub ImportXLSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportXLSToolStripMenuItem.Click

        Call DetermineOpenFormName()

        noP_frmImportXLS.StartPosition = FormStartPosition.CenterScreen

        noP_frmImportXLS.Show()

        ' Same switch pattern as the config handler: show the import screen centred, then close
        ' the screen that was visible before unless it is the import screen itself.
        If gblPrevOpenForm.Name <> noP_frmImportXLS.Name Then
            gblPrevOpenForm.Close()
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        ' The About box is shown modally and does not touch gblPrevOpenForm, so the current screen
        ' stays open behind it.
        noP_About.StartPosition = FormStartPosition.CenterScreen
        noP_About.ShowDialog()

    End Sub

    Private Sub CategoriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoriesToolStripMenuItem.Click
        Call DetermineOpenFormName()

        noP_Categories.StartPosition = FormStartPosition.CenterScreen

        noP_Categories.Show()

        ' Closing happens after Show, so the categories screen is already on screen when the
        ' previous one goes away.
        If gblPrevOpenForm.Name <> noP_Categories.Name Then
            gblPrevOpenForm.Close()
        End If

    End Sub

    Private Sub ManufacturersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufacturersToolStripMenuItem.Click
        Call DetermineOpenFormName()

        frmMaintManufacturers.StartPosition = FormStartPosition.CenterScreen

        frmMaintManufacturers.Show()

        ' As with the other screen switches, a second click on Manufacturers finds the
        ' manufacturers form itself as the previous form and keeps it open.
        If gblPrevOpenForm.Name <> frmMaintManufacturers.Name Then
            gblPrevOpenForm.Close()
        End If
    End Sub

    ''' <summary>
    ''' Decides the license status from a license file in the startup folder and sets lblLic and
    ''' isLicensed. It copies the license text into retLicMessage only for evaluation licenses. The
    ''' returned string is always Nothing.
    ''' </summary>
    Function LicenseVer(ByRef retLicMessage As String) As String

        Dim sStatus, sNewLicense As String

        Dim strReturnLic As String
        Dim sPath As String

        sStatus = ""
        strReturnLic = Nothing
        sNewLicense = ""

        sPath = Application.StartupPath & "\" & "QuaneRex.lic"
        ' Without the file, sStatus stays empty and the checks below fall through to the
        ' unlicensed banner.
        If System.IO.File.Exists(sPath) = True Then

            Dim cLicense As New clsLicMgr

            ' The branches below read sStatus and sNewLicense after this call returns.
            cLicense.verifyFile(sPath, sStatus, sNewLicense)
        Else
            sStatus = ""
        End If

        ' Checked first, so an evaluation license wins even when sStatus is non-empty. For
        ' example, sNewLicense "Evaluation copy" lowercases to contain "evaluation" and gets the
        ' evaluation banner.
        If InStr(LCase(sNewLicense), "evaluation", CompareMethod.Text) > 0 Then

            retLicMessage = sNewLicense

            Me.lblLic.Text = "*** EVALUATION  EDITION ***  Restricted to 50 products   Please license at http://www.vendor.example "
            isLicensed = False
        ElseIf sStatus = "" Or InStr(sStatus, "***", CompareMethod.Text) > 0 Then
            Me.lblLic.Text = "*** UNLICENSED  EDITION ***  Restricted to 50 products   Please license at http://www.vendor.example "
            isLicensed = False
        Else

            ' Any other status text is shown as the banner exactly as returned and marks the copy
            ' as licensed.
            Me.lblLic.Text = sStatus
            isLicensed = True

        End If

        Return strReturnLic

    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Each form gets its own Close call before Application.Exit ends the message loop.
        closeForms()
        Application.Exit()

    End Sub

    Private Sub ForumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForumsToolStripMenuItem.Click
        ' Process.Start with a URL opens it in the system's default handler for web links. The
        ' other help items below work the same way.
        System.Diagnostics.Process.Start("http://www.vendor.example/boards/")
    End Sub

    Private Sub SupportOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportOptionsToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/topic/14-support-options.aspx")
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/category/1-licensing.aspx")
    End Sub

    Private Sub QuaneRexcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuaneRexcomToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")

    End Sub

    Private Sub RemoveProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveProductsToolStripMenuItem.Click

        Dim result As Windows.Forms.DialogResult
        Dim result2 As Windows.Forms.DialogResult

        ' Two YesNoCancel prompts guard this delete. Only Yes on both reaches it, and the empty No
        ' and Cancel branches leave everything as it was.
        result = MessageBox.Show("This will remove all products and variants in the database.  Use this feature very wisely as it is not reversible.  Do you want to continue?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
        If result = Windows.Forms.DialogResult.Yes Then
            result2 = MessageBox.Show("Are you sure you want to remove all products?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
            If result2 = Windows.Forms.DialogResult.Yes Then

                ' Variants are deleted before products. If the variant delete throws, the handler
                ' exits and no products are removed.
                Dim clsProduct As New dsProductTableAdapters.Nop_ProductTableAdapter
                Dim clsProdVariant As New dsProductTableAdapters.Nop_ProductVariantTableAdapter

                'Delete all product variants
                Try
                    clsProdVariant.DeleteAll()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Problem deleting product variants", Windows.Forms.MessageBoxButtons.OK)
                    Exit Sub

                End Try

                ' This block runs only if the variant delete succeeded. Its confirmation
                ' message is shown only if the product delete itself did not throw.
                Try

                    'Delete all products
                    clsProduct.DeleteAll()

                    MessageBox.Show("All products and variants were removed sucessfully", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                Catch ex As Exception
                    ' If this delete fails after the variant delete succeeded, the variants stay
                    ' gone while the products remain.
                    MessageBox.Show(ex.Message, "Problem deleting products - you may have images, downloads, orders or other mappings tied to one or more products", Windows.Forms.MessageBoxButtons.OK)

                End Try
            ElseIf result2 = Windows.Forms.DialogResult.No Then
            ElseIf result2 = Windows.Forms.DialogResult.Cancel Then

            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub

    Private Sub RemoveDBImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveDBImagesToolStripMenuItem.Click
        Dim result As Windows.Forms.DialogResult
        Dim result2 As Windows.Forms.DialogResult

        ' Same double confirmation as the product removal. Here a single DeleteAll on the picture
        ' adapter does the work.
        result = MessageBox.Show("This will remove all images in the database.  Use this feature very wisely as it is not reversible.  Do you want to continue?", _
                                  "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
        If result = Windows.Forms.DialogResult.Yes Then
            result2 = MessageBox.Show("Are you sure you want to remove all images?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
            If result2 = Windows.Forms.DialogResult.Yes Then

                Dim clsPics As New dsProductTableAdapters.Nop_PictureTableAdapter

                Try

                    'Delete all Images in the database
                    clsPics.DeleteAll()

                    MessageBox.Show("All images were removed sucessfully", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Problem deleting images", Windows.Forms.MessageBoxButtons.OK)

                End Try
            ElseIf result2 = Windows.Forms.DialogResult.No Then
            ElseIf result2 = Windows.Forms.DialogResult.Cancel Then

            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub

    Private Sub RemoveImageMappingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveImageMappingsToolStripMenuItem.Click
        Dim result As Windows.Forms.DialogResult
        Dim result2 As Windows.Forms.DialogResult

        result = MessageBox.Show("This will remove all image to product and product variant mappings.  Use this feature very wisely as it is not reversible.  Do you want to continue?", _
                                  "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
        If result = Windows.Forms.DialogResult.Yes Then
            result2 = MessageBox.Show("Are you sure you want to remove all image to product and product variant mappings?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
            If result2 = Windows.Forms.DialogResult.Yes Then

                ' Two adapters clear two kinds of mapping: first the product-picture rows through
                ' DeleteALL, then the variant image mappings through DeleteAllImageMaps.
                Dim clsProdPictures As New dsProductTableAdapters.Nop_ProductPictureTableAdapter
                Dim clsVariant As New dsProductTableAdapters.Nop_ProductVariantTableAdapter

                Try

                    'Delete all image mappings in the database
                    clsProdPictures.DeleteALL()

                    ' Runs only if DeleteALL did not throw. If this call throws, the
                    ' product-picture mappings are already removed and only the error message is
                    ' shown.
                    clsVariant.DeleteAllImageMaps()

                    MessageBox.Show("All image to product  and product variant mappings were removed sucessfully", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Problem deleting image to product  and product variant mappings", Windows.Forms.MessageBoxButtons.OK)

                End Try
            ElseIf result2 = Windows.Forms.DialogResult.No Then
            ElseIf result2 = Windows.Forms.DialogResult.Cancel Then

            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub

    Private Sub RemoveManufacturerMappingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveManufacturerMappingsToolStripMenuItem.Click

        Dim result As Windows.Forms.DialogResult
        Dim result2 As Windows.Forms.DialogResult

        result = MessageBox.Show("This will remove all product to manufacturer mappings.  Use this feature very wisely as it is not reversible.  Do you want to continue?", _
                                  "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
        If result = Windows.Forms.DialogResult.Yes Then
            result2 = MessageBox.Show("Are you sure you want to remove product to manufacturer mappings?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
            If result2 = Windows.Forms.DialogResult.Yes Then

                Dim clsProdManMaps As New dsProductTableAdapters.Nop_Product_Manufacturer_MappingTableAdapter


                Try

                    ' The success message appears only when DeleteAll returns without throwing.
                    ' Any exception's text goes to the user instead.
                    clsProdManMaps.DeleteAll()

                    MessageBox.Show("All product to manufacturer mappings were removed sucessfully", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Problem deleting product to manufacturer mappings", Windows.Forms.MessageBoxButtons.OK)

                End Try
            ElseIf result2 = Windows.Forms.DialogResult.No Then
            ElseIf result2 = Windows.Forms.DialogResult.Cancel Then

            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If

    End Sub

    Private Sub RemoveManufacturersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveManufacturersToolStripMenuItem.Click

        Dim result As Windows.Forms.DialogResult
        Dim result2 As Windows.Forms.DialogResult

        result = MessageBox.Show("This will remove all  manufacturers.  Use this feature very wisely as it is not reversible.  Do you want to continue?", _
                                  "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
        If result = Windows.Forms.DialogResult.Yes Then
            result2 = MessageBox.Show("Are you sure you want to remove all manufacturers?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
            If result2 = Windows.Forms.DialogResult.Yes Then

                ' Manufacturers are removed through their own adapter. If the delete is refused,
                ' the exception's message is shown under the error title.
                Dim clsMans As New dsProductTableAdapters.Nop_ManufacturerTableAdapter


                Try

                    'Delete all manufacturers in the database
                    clsMans.DeleteAll()

                    MessageBox.Show("All manufacturers were removed sucessfully", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Problem deleting manufacturers", Windows.Forms.MessageBoxButtons.OK)

                End Try
            ElseIf result2 = Windows.Forms.DialogResult.No Then
            ElseIf result2 = Windows.Forms.DialogResult.Cancel Then

            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub

    Private Sub RemoveOrphanedProductVariantsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveOrphanedProductVariantsToolStripMenuItem.Click
        Dim result As Windows.Forms.DialogResult
        Dim result2 As Windows.Forms.DialogResult

        result = MessageBox.Show("This will remove all  product variants with no matching product records.  Use this feature very wisely as it is not reversible.  Do you want to continue?", _
                                  "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
        If result = Windows.Forms.DialogResult.Yes Then
            result2 = MessageBox.Show("Are you sure you want to remove all product variants with no matching product records?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
            If result2 = Windows.Forms.DialogResult.Yes Then

                ' The orphan cleanup goes through the product adapter's
                ' DeleteVariantsWithNoProducts, not through the variant adapter.
                Dim clsProduct As New dsProductTableAdapters.Nop_ProductTableAdapter

                Try

                    'Delete all product variants in the database not attached to a product
                    clsProduct.DeleteVariantsWithNoProducts()

                    MessageBox.Show("All product variants with no matching product records were removed sucessfully", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Problem deleting product variants with no matching product records", Windows.Forms.MessageBoxButtons.OK)

                End Try
            ElseIf result2 = Windows.Forms.DialogResult.No Then
            ElseIf result2 = Windows.Forms.DialogResult.Cancel Then

            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If

    End Sub

    Private Sub RemoveProductsWithoutVariantsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveProductsWithoutVariantsToolStripMenuItem.Click

        Dim result As Windows.Forms.DialogResult
        Dim result2 As Windows.Forms.DialogResult

        result = MessageBox.Show("This will remove all  products with no matching product variant records.  Use this feature very wisely as it is not reversible.  Do you want to continue?", _
                                  "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
        If result = Windows.Forms.DialogResult.Yes Then
            result2 = MessageBox.Show("Are you sure you want to remove all products with no matching product variant records?", _
                                "WARNING", Windows.Forms.MessageBoxButtons.YesNoCancel)
            If result2 = Windows.Forms.DialogResult.Yes Then

                ' Reverse of the orphaned-variant cleanup. Its error title lists images,
                ' downloads, orders or other mappings as reasons a product may fail to delete.
                Dim clsProduct As New dsProductTableAdapters.Nop_ProductTableAdapter
                Try

                    'Delete all products wiht no variants
                    clsProduct.DeleteProductsWithNoVariants()

                    MessageBox.Show("All products  with no matching product variant records were removed sucessfully", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Problem deleting products - you may have images, downloads, orders or other mappings tied to one or more products", Windows.Forms.MessageBoxButtons.OK)

                End Try
            ElseIf result2 = Windows.Forms.DialogResult.No Then
            ElseIf result2 = Windows.Forms.DialogResult.Cancel Then

            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If

    End Sub
End Class
