' Imports products from the Products sheet of a spreadsheet into the store database, on a worker
' thread started by the Import button. The Import button's handler caches the category and
' manufacturer tables. DoAddUpdate then reads each row with a non-empty Name through the Jet OLE
' DB provider and loads it into the shared tmp fields, checking Price, SKU and Name. It hands
' valid rows to InsertProduct or UpdateProduct, chosen by whether the SKU already exists, and then
' to whichever category, image and manufacturer steps the row asks for. Messages go to the list
' view, marshalled onto the UI thread, and to a results text file. With Run Test checked, rows are
' checked and counted but nothing is written to the database.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms.Application
Imports System.Text
Imports System.Threading
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.IO
Public Class noP_frmImportXLS
    Inherits frmCommon
    ''' <summary>
    ''' Snapshot of every category row, reloaded on each Import click; ProcessCategoryMap checks
    ''' category IDs against it with a DataView filter, so categories added during a run are not
    ''' seen until the next run.
    ''' </summary>
    Private gbltblCategory As New DataTable
    ''' <summary>
    ''' Snapshot of every manufacturer row, reloaded on each Import click and used by
    ''' ProcessManufacturerMap in the same way as the category snapshot.
    ''' </summary>
    Private gbltblManufacturers As New DataTable
    ''' <summary>
    ''' True means picture bytes go into the picture table; False, also used when the setting can't
    ''' be read, means an empty picture row is inserted and the bytes are written as a file under
    ''' myImageDir.
    ''' </summary>
    Private gblMediaStoreInDb As Boolean
    Dim objCommon As New clsCommon
    ''' <summary>
    ''' Ends in a backslash, so ProcessImages appends the generated file name directly when it
    ''' writes the file.
    ''' </summary>
    Const myImageDir As String = "c:\program files\quaneRex\WebSiteImages\"
    ''' <summary>
    ''' The tmp fields from here on hold the values of the row being processed. DoAddUpdate fills
    ''' them and then calls the insert, update and mapping methods, which read them directly instead
    ''' of taking parameters, so each row overwrites the previous row's values.
    ''' </summary>
    Dim tmpName As String = ""
    Dim tmpShortDescription As String = ""
    Dim tmpFullDescription As String = ""
    Dim tmpTemplateID As Integer
    Dim tmpShowOnHomePage As Boolean
    Dim tmpMetaKeywords As String = ""
    Dim tmpMetaDescription As String = ""
    Dim tmpMetaTitle As String = ""
    Dim tmpAllowCustomerReviews As Boolean
    Dim tmpAllowCustomerRatings As Boolean
    Dim tmpPublished As Boolean
    Dim tmpSKU As String = ""
    Dim tmpManufacturerPartNumber As String = ""
    Dim tmpIsDownload As Boolean
    Dim tmpDownloadID As Integer
    Dim tmpUnlimitedDownloads As Boolean
    Dim tmpMaxNumberOfDownloads As Integer
    Dim tmpHasSampleDownload As Boolean
    Dim tmpSampleDownloadID As Integer
    Dim tmpIsShipEnabled As Boolean
    Dim tmpIsFreeShipping As Boolean
    Dim tmpAdditionalShippingCharge As Double
    Dim tmpIsTaxExempt As Boolean
    Dim tmpTaxCategoryID As Integer
    Dim tmpManageInventory As Integer
    Dim tmpStockQuantity As Integer
    Dim tmpMinStockQuantity As Integer
    Dim tmpLowStockActivityID As Integer
    Dim tmpNotifyAdminForQuantityBelow As Integer
    Dim tmpOrderMinimumQuantity As Integer
    Dim tmpOrderMaximumQuantity As Integer
    Dim tmpDisableBuyButton As Boolean
    Dim tmpPrice As Double
    Dim tmpOldPrice As Double
    Dim tmpWeight As Double
    Dim tmpLength As Double
    Dim tmpWidth As Double
    Dim tmpHeight As Double

    ''' <summary>
    ''' Set once when the form instance is created, so every row of every run from this form gets
    ''' the same created and updated time.
    ''' </summary>
    Dim tmpCreatedOn As DateTime = Now
    Dim tmpUpdatedOn As DateTime = Now

    Dim tmpIsGiftcard As Boolean
    Dim tmpDownloadActivationType As Integer
    Dim tmpHasUserAgreement As Boolean
    Dim tmpUserAgreementText As String
    Dim tmpIsRecurriung As Boolean
    Dim tmpCycleLength As Integer
    Dim tmpCyclePeriod As Integer
    Dim tmpTotalCycles As Integer
    Dim tmpDisplayStockAvailability As Boolean
    Dim tmpProductCost As Double
    Dim tmpCustomerEntersPrice As Boolean
    Dim tmpMinimumCustomerEnteredPrice As Double
    Dim tmpMaximumCustomerEnteredPrice As Double
    ''' <summary>
    ''' Set by InsertProduct from the product insert. Inside DoAddUpdate a local of the same name
    ''' hides this field, and the ID reaches the loop only through the ByRef argument.
    ''' </summary>
    Dim tmpProductID As Integer
    Dim tmpProductVariantID As Integer
    Dim strBld As New StringBuilder
    Dim tmpGiftCardType As Integer
    Dim tmpDisplayStockQuantity As Boolean
    Dim tmpBackorders As Integer
    Dim tmpCallForPrice As Boolean
    ''' <summary>
    ''' Arrays from splitting the Categories, ImageName and Manufacturers cells on semicolons; an
    ''' empty cell gives a one-element array holding an empty string, which every loop over them
    ''' skips.
    ''' </summary>
    Dim tmpCategoryArray As Array
    ''' <summary>
    ''' Kept as text and compared case-insensitively with "true" after the row is saved, so any
    ''' value that reads as True turns the category step on.
    ''' </summary>
    Dim tmpCategoryProcessInd As String
    Dim tmpImageProcessInd As String
    Dim tmpImagePath As String
    Dim tmpImageNameArray As Array
    Dim tmpManufacturerArray As Array
    Dim tmpManufacturerProcessInd As String
    ''' <summary>
    ''' The running import thread, kept so that a later Import click can abort it and wait for it
    ''' before starting a new one.
    ''' </summary>
    Dim demoThread As System.Threading.Thread = Nothing

    ''' <summary>
    ''' Run totals, reset at the start of each DoAddUpdate and written to the list view and the
    ''' results file at the end.
    ''' </summary>
    Dim intTotInserts As Integer = 0
    Dim intTotUpdates As Integer = 0
    Dim intTotExcept As Integer = 0
    Dim intTotTotals As Integer = 0
    Dim intPartNotFound As Integer = 0
    ''' <summary>
    ''' Once intTotExcept reaches this many, the next row that fails its checks stops the loop;
    ''' exceptions raised by the mapping steps add to the same count.
    ''' </summary>
    Dim intMaxErrors As Integer = 50
    Dim clsConn As New clsConnStrings
    ''' <summary>
    ''' Deleted and recreated by each run that gets past opening the sheet; the View Results button
    ''' opens it.
    ''' </summary>
    Dim tmpResultsFile As String = Application.StartupPath & "\MassUpdate.txt"
    Dim tmpSampleSpreadsheet As String = Application.StartupPath & "\productsNoPCommerce180.xls"
    ''' <summary>
    ''' Copied from frmCommon at the start of each run; when False, the row loop stops at
    ''' objProduct.ImportNoLic rows.
    ''' </summary>
    Dim isLicensed As Boolean = False
    Dim objProduct As New clsProduct
    ''' <summary>
    ''' The results log shared by DoAddUpdate and every method it calls; it must be open before the
    ''' row loop and is closed after the totals are written.
    ''' </summary>
    Dim objStreamWriter As System.IO.StreamWriter
    ''' <summary>
    ''' A field rather than a local so that the Import click handler can close the connection of an
    ''' aborted run.
    ''' </summary>
    Dim objConn As OleDbConnection
    Private WithEvents backgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' The Import button stays disabled until a file is chosen, and Run Test starts checked, so the
    ''' first run writes nothing unless the user unchecks it.
    ''' </summary>
    Private Sub noP_frmImportXLS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Label1.Text = ""
        Label2.Text = ""
        SmoothProgressBar1.Minimum = 0
        btnImport.Enabled = False
        btnViewResults.Enabled = False
        chkRunTest.Checked = True
        ' Registers the form in the shared collection; FormClosed removes it again.
        FormsCollection.Forms.Add(Me)
        Try
            gblMediaStoreInDb = objCommon.GetSettings("Media.Images.StoreInDB")
        Catch ex As Exception
            gblMediaStoreInDb = False
        End Try
        UtilitiesToolStripMenuItem.Enabled = True
        setuplistview()
    End Sub
    ''' <summary>
    ''' Adds the single wide column that every result message is shown in as one item.
    ''' </summary>
    Public Sub setuplistview()
        ListView1.View = View.Details
        ListView1.VirtualMode = False
        Dim col As New ColumnHeader
        col.Text = "Import Results"
        col.Width = "600"
        ListView1.Columns.Add(col)
    End Sub
    ''' <summary>
    ''' Matches SetText, ClearListView and AddToListview, so each of them can be marshalled from the
    ''' worker thread with one string argument.
    ''' </summary>
    Delegate Sub SetTextCallback(ByVal [text] As String)

    Private Sub SetText(ByVal [text] As String)
        Me.Label1.Text = [text]
    End Sub


    ''' <summary>
    ''' Limits the choice to existing .xls files; choosing one fills the path that DoAddUpdate
    ''' builds its connection string from and enables Import.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MyOpenFileDialog As New OpenFileDialog
        With MyOpenFileDialog
            .Title = "Import XLS File"
            .Filter = "XLS Files | *.xls"
            .InitialDirectory = "C:\"
            .AddExtension = True
            .CheckFileExists = True
            .CheckPathExists = True
        End With
        If MyOpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtImport.Text = MyOpenFileDialog.FileName.ToString
            btnImport.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Loads both lookup tables on the UI thread before the worker starts, because the worker reads
    ''' those tables while it runs. It then stops any earlier run and starts DoAddUpdate on a new
    ''' thread.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        btnViewResults.Enabled = True

        Dim tbl As New dsProductTableAdapters.Nop_ManufacturerTableAdapter

        Dim MyRow As dsProduct.Nop_ManufacturerDataTable

        MyRow = tbl.GetData
        ' Copy gives the form its own table, separate from the one the adapter returned.
        gbltblManufacturers = MyRow.Copy

        Dim catTbl As New dsCatTableAdapters.Nop_CategoryTableAdapter
        Dim catRow As dsCat.Nop_CategoryDataTable

        catRow = catTbl.GetData
        gbltblCategory = catRow.Copy

        Try
            If (Not demoThread Is Nothing) Then
                demoThread.Abort()
                ' Once the aborted run has stopped, its sheet connection and log are closed, so
                ' the new run can replace the log.
                demoThread.Join()
                objConn.Close()
                objStreamWriter.Close()
                demoThread = Nothing
            End If
        Catch ex As Exception
        End Try
        SmoothProgressBar1.Value = 0
        Try
            ' Runs the import off the UI thread so the form keeps repainting while rows are
            ' processed; all UI changes from the thread go through Invoke.
            demoThread = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf Me.DoAddUpdate))
            demoThread.Start()
        Catch ex As Exception

        End Try
        Label1.Text = "Preparing to begin...."
    End Sub
    Delegate Sub SetUpdateProduct()
    Delegate Sub Setinsertproduct()

    ''' <summary>
    ''' The argument is ignored; it exists only so the method fits SetTextCallback and can re-invoke
    ''' itself on the UI thread.
    ''' </summary>
    Sub ClearListView(ByVal t As String)

        If Me.ListView1.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf ClearListView)
            Me.Invoke(d, New Object() {[t]})
        Else

            Me.ListView1.Items.Clear()
        End If

    End Sub


    ''' <summary>
    ''' On the worker thread the item built here is discarded and the call repeats on the UI thread,
    ''' which builds its own. Invoke waits for the UI thread, so messages appear in the order they
    ''' were sent.
    ''' </summary>
    Sub AddToListview(ByVal t As String)
        Dim lv As New ListViewItem
        lv.Text = t

        If Me.ListView1.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf AddToListview)
            Me.Invoke(d, New Object() {[t]})
        Else
            Me.ListView1.Items.Add(lv)
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It opens the sheet, fills one DataTable, recreates the results
    ''' file, loops over the rows, and writes the totals. For each row it loads the fields, checks
    ''' them, then inserts or updates by SKU and runs the optional mapping steps. The loop can end
    ''' early on the error limit or on the evaluation row limit.
    ''' </summary>
    Sub DoAddUpdate()
        ' Read from the default frmCommon instance, not from this form's inherited members.
        isLicensed = My.Forms.frmCommon.isLicensed
        intTotExcept = 0 'total exceptions
        intTotInserts = 0  'total inserts
        intTotTotals = 0 'total records
        intTotUpdates = 0 'total updates
        Dim blnInsert As Boolean
        Dim blnProceed As Boolean
        ' HDR=YES takes column names from the sheet's first line, and IMEX=1 with
        ' ImportMixedTypes=Text reads columns of mixed types as text, so cells reach the helper
        ' functions as strings or DBNull.
        Dim ConnStr As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                                 & (txtImport.Text & ";Extended Properties=""Excel 8.0;HDR=YES;IMEX=1;ImportMixedTypes=Text"""))

        ' Each column named here must exist on the Products sheet, or Fill fails and the catch
        ' below reports the sheet problem. The Len(name)>0 filter drops rows with a blank Name
        ' before the loop, so they are not counted in the totals.
        Dim Query As String = " Select   Name,	ShortDescription, 	" & _
            "FullDescription,		TemplateID,	ShowOnHomePage,	" & _
            " MetaKeywords, 	MetaDescription,	MetaTitle,	AllowCustomerReviews,	AllowCustomerRatings, 	" & _
            "Published, SKU, ProcessCategories, Categories, ProcessImages, ImagePath, ImageName, ProcessManufacturers, Manufacturers, ManufacturerPartNumber, " & _
             " IsGiftCard, GiftCardType, IsDownload, DownloadID, UnlimitedDownloads, " & _
             "MaxNumberOfDownloads, DownloadActivationType ,   " & _
              "HasSampleDownload,	SampleDownloadID,	" & _
              "HasUserAgreement, UserAgreementText, IsRecurring, CycleLength, CyclePeriod, TotalCycles, " & _
             " IsShipEnabled, 	IsFreeShipping,	AdditionalShippingCharge,	IsTaxExempt,	TaxCategoryID,	ManageInventory, StockQuantity,	DisplayStockAvailability, DisplayStockQuantity, MinStockQuantity	, " & _
             " LowStockActivityID,	NotifyAdminForQuantityBelow, BackOrders, 	OrderMinimumQuantity,	OrderMaximumQuantity,	DisableBuyButton,	CallForPrice, Price,	OldPrice,	 ProductCost, CustomerEntersPrice, MinimumCustomerEnteredPrice, MaximumCustomerEnteredPrice, Weight,	Length,	Width,	Height	, CreatedOn   " & _
              "   from [Products$] where Len(name)>0"
        'Create connection object by using the preceding connection string.
        objConn = New OleDbConnection(ConnStr)

        ' Clears the previous run's messages before any new ones are added.
        ClearListView("")

        'Start retrieving excel data fields and validate.
        blnProceed = True
        ' Reused as the text of each exception message before it is logged.
        Dim tmpSQL As String = ""
        ' Emptied before each row's Insert or Update, so a failed insert leaves no ID, not the
        ' previous row's.
        Dim tmpProductID As String = ""
        Dim Row As DataRow
        Dim tbl As DataTable
        Dim strpnf As String = ""
        Dim clscom As New clsCommon
        Dim blnfirst As Boolean = True


        ' Holds the one filled table; the outer loop below runs over it once.
        Dim objDs As New DataSet
        Dim objDatatable As New DataTable
        ' Populate the datatable with excel data to check for additional validation 
        Dim objAdapter1 As OleDbDataAdapter

        ' An open or fill failure exits before the results file is touched, so the previous run's
        ' log stays in place.
        Try
            'Open connection with the database.
            objConn.Open()
            objAdapter1 = New OleDbDataAdapter(Query, objConn)
            objAdapter1.Fill(objDatatable)
        Catch ex As Exception
            Me.Invoke(New SetTextCallback(AddressOf SetText), New Object() {"Problem with the file!  Please open the excel file and make sure the sheet has headers and is named 'Products'.  Note this is case sensitive.   Error is " & ex.Message})
            objConn.Close()
            Exit Sub
        end try
        objDs.Tables.Add(objDatatable)
        Dim sPath As String
        sPath = tmpResultsFile
        ' Deleting first and then appending gives each run a fresh log rather than one added to
        ' the last run's.
        If (System.IO.File.Exists(sPath)) Then
            System.IO.File.Delete(sPath)
        End If
        objStreamWriter = File.AppendText(sPath)

        ' Marks both outputs so a test run's log can't be mistaken for a real import.
        If chkRunTest.Checked Then
            AddToListView("******** TESTING - NO UPDATES PERFORMED ********  ")
            objStreamWriter.WriteLine("******** TESTING - NO UPDATES PERFORMED ********  ")
        End If
        AddToListView("Started processing at " & Now())
        objStreamWriter.WriteLine("Started processing at " & Now())
        ' Unlicensed runs size the bar to 50 rows; the final step below resets it to the real
        ' count.
        if islicensed then
        Me.Invoke(New MethodInvoker(Sub() SmoothProgressBar1.Maximum = objDs.Tables(0).Rows.Count))
        Else
            Me.Invoke(New MethodInvoker(Sub() SmoothProgressBar1.Maximum = 50))
            End If
        For Each tbl In objDs.Tables
            For Each Row In tbl.Rows
                    ' Counts every row reached, including rows that fail their checks; this is the
                    ' number the evaluation limit and the progress label use.
                    intTotTotals = intTotTotals + 1
                    ' Reset for each row, so a failure on one row doesn't skip the next.
                    blnProceed = True
                    strpnf = ""
                    ' Each column goes through a clsCommon helper chosen per field, so a blank
                    ' cell takes that helper's value instead of failing the row. Only Price, SKU
                    ' and Name can stop a row, or a cell that its helper can't convert, such as
                    ' "yes" in a True/False column.
                    Try
                    tmpName = clscom.replNulls(Row("Name"))
                    tmpShortDescription = clscom.replNulls(Row("ShortDescription"))
                    tmpFullDescription = clscom.replNulls(Row("FullDescription"))
                    tmpTemplateID = clscom.replZero(Row("TemplateID"))
                    tmpShowOnHomePage = clscom.DefaultToFalse(Row("ShowOnHomePage"))
                    tmpMetaKeywords = clscom.replNulls(Row("MetaKeywords"))
                    tmpMetaDescription = clscom.replNulls(Row("MetaDescription"))
                    tmpMetaTitle = clscom.replNulls(Row("MetaTitle"))
                    tmpAllowCustomerReviews = clscom.DefaultToTrue(Row("AllowCustomerReviews"))
                    tmpAllowCustomerRatings = clscom.DefaultToTrue(Row("AllowCustomerRatings"))
                    tmpPublished = clscom.DefaultToTrue(Row("Published"))
                    tmpSKU = clscom.replNulls(Row("SKU"))
                    ' For example a Categories cell of "3; 7" gives "3" and " 7";
                    ' ProcessCategoryMap trims each entry before using it.
                    tmpCategoryArray = Split(clscom.replNulls(Row("Categories")), ";")
                    tmpCategoryProcessInd = clscom.DefaultToFalse(Row("ProcessCategories"))
                    tmpImageProcessInd = clscom.DefaultToFalse(Row("ProcessImages"))


                    ' Trimmed so that the path joined with each image name has no stray spaces.
                    tmpImagePath = clscom.replNulls(Row("ImagePath")).trim
                    If tmpImagePath.Trim <> "" Then
                        If Mid(tmpImagePath, Len(tmpImagePath) - 1, 1) = "\" Or Mid(tmpImagePath, Len(tmpImagePath) - 1, 1) = "/" Then
                            tmpImagePath = Mid(tmpImagePath, 1, Len(tmpImagePath) - 1)
                        End If
                    End If
                    tmpImageNameArray = Split(clscom.replNulls(Row("ImageName")), ";")
                    tmpManufacturerArray = Split(clscom.replNulls(Row("Manufacturers")), ";")
                    tmpManufacturerProcessInd = clscom.DefaultToFalse(Row("ProcessManufacturers"))
                    tmpManufacturerPartNumber = clscom.replNulls(Row("ManufacturerPartNumber"))

                    tmpIsDownload = clscom.DefaultToFalse(Row("IsDownload"))
                    tmpDownloadID = clscom.replZero(Row("DownloadID"))
                    tmpUnlimitedDownloads = clscom.DefaultToTrue(Row("UnlimitedDownloads"))
                    tmpMaxNumberOfDownloads = clscom.DefaultTo0(Row("MaxNumberOfDownloads"))
                    tmpHasSampleDownload = clscom.DefaultToFalse(Row("HasSampleDownload"))
                    tmpSampleDownloadID = clscom.replZero(Row("SampleDownloadID"))
                    tmpIsShipEnabled = clscom.DefaultToTrue(Row("IsShipEnabled"))
                    tmpIsFreeShipping = clscom.DefaultToFalse(Row("IsFreeShipping"))
                    tmpAdditionalShippingCharge = clscom.replZero(Row("AdditionalShippingCharge"))
                    tmpIsTaxExempt = clscom.DefaultToFalse(Row("IsTaxExempt"))
                    tmpTaxCategoryID = clscom.replZero(Row("TaxCategoryID"))
                    tmpManageInventory = clscom.DefaultToFalse(Row("ManageInventory"))
                    tmpStockQuantity = clscom.DefaultTo10000(Row("StockQuantity"))
                    tmpMinStockQuantity = clscom.DefaultTo0(Row("MinStockQuantity"))
                    tmpLowStockActivityID = clscom.DefaultTo1(Row("LowStockActivityID"))
                    tmpNotifyAdminForQuantityBelow = clscom.DefaultTo1(Row("NotifyAdminForQuantityBelow"))
                    tmpOrderMinimumQuantity = clscom.DefaultTo1(Row("OrderMinimumQuantity"))
                    tmpOrderMaximumQuantity = clscom.DefaultTo10000(Row("OrderMaximumQuantity"))
                    tmpDisableBuyButton = clscom.DefaultToFalse(Row("DisableBuyButton"))
                    tmpIsGiftcard = clscom.DefaultToFalse(Row("IsGiftCard"))
                    tmpDownloadActivationType = clscom.DefaultTo0(Row("DownloadActivationType"))
                    tmpHasUserAgreement = clscom.DefaultToFalse(Row("HasUserAgreement"))
                    tmpUserAgreementText = clscom.replNulls(Row("UserAgreementText"))

                    tmpIsRecurriung = clscom.DefaultToFalse(Row("IsRecurring"))
                    tmpCycleLength = clscom.DefaultTo1(Row("CycleLength"))
                    tmpCyclePeriod = clscom.DefaultTo0(Row("CyclePeriod"))
                    tmpTotalCycles = clscom.DefaultTo1(Row("TotalCycles"))
                    tmpDisplayStockAvailability = clscom.DefaultToFalse(Row("DisplayStockAvailability"))

                    tmpProductCost = clscom.DefaultTo0(Row("ProductCost"))
                    tmpCustomerEntersPrice = clscom.DefaultToFalse(Row("CustomerEntersPrice"))
                    tmpMinimumCustomerEnteredPrice = clscom.DefaultTo0(Row("MinimumCustomerEnteredPrice"))
                    tmpMaximumCustomerEnteredPrice = clscom.DefaultTo0(Row("MaximumCustomerEnteredPrice"))
                    tmpGiftCardType = clscom.DefaultTo0(Row("GiftCardType"))
                    tmpDisplayStockQuantity = clscom.DefaultToFalse(Row("DisplayStockQuantity"))
                    tmpCallForPrice = clscom.DefaultToFalse(Row("CallForPrice"))
                    tmpBackorders = clscom.DefaultTo0(Row("Backorders"))
                    ' A Price the conversion rejects is checked with IsNumeric; a value such as
                    ' "abc" is logged as an exception and stops the row.
                    Try
                        tmpPrice = clscom.replNulls(Row("Price"))
                    Catch ex As Exception
                        if not isnumeric(clscom.replNulls(Row("Price"))) then
                            tmpSQL = "Exception: Price not numeric, Name =" & tmpName & " Price = " & Row("Price")
                            intTotExcept = intTotExcept + 1
                            objStreamWriter.WriteLine(tmpSQL)
                            AddToListview(tmpSQL)
                            blnProceed = False
                        End If
                    End Try

                    tmpOldPrice = clscom.DefaultTo0(Row("OldPrice"))
                    tmpWeight = clscom.DefaultTo0(Row("Weight"))
                    tmpLength = clscom.DefaultTo0(Row("Length"))
                    tmpWidth = clscom.DefaultTo0(Row("Width"))
                    tmpHeight = clscom.DefaultTo0(Row("Height"))
                    ' Only a value that is still empty after replNulls stops the row; SKU is the
                    ' key used to decide between insert and update.
                    Dim tmpSKURet As Object = clscom.replNulls(tmpSKU)
                    If Len(tmpSKURet) = 0 Then
                        tmpSQL = "Exception:SKU is empty, Name =" & tmpName
                        intTotExcept = intTotExcept + 1
                        objStreamWriter.WriteLine(tmpSQL)
                        AddToListview(tmpSQL)
                        blnProceed = False
                    End If
                    Dim tmpnameRet As Object = clscom.replNulls(tmpName)
                    If Len(tmpnameRet) = 0 Then
                        tmpSQL = "Exception:Name is empty, SKU =" & tmpSKU
                        intTotExcept = intTotExcept + 1
                        objStreamWriter.WriteLine(tmpSQL)
                        AddToListview(tmpSQL)
                        blnProceed = False
                    End If
                    Catch ex As Exception
                        tmpSQL = "Exception: " & ex.Message & " Name =" & tmpName
                        intTotExcept = intTotExcept + 1
                        objStreamWriter.WriteLine(tmpSQL)
                        AddToListview(tmpSQL)
                        blnProceed = False
                    End Try

                    ' Skip the database work for the current record if an exception happened for any validation listed above.
                    If Not blnProceed Then
                    If intTotExcept >= intMaxErrors Then

                            AddToListview(">>> Total Exceptions found is at least " & intMaxErrors & ".  Aborting further error checking.  Please correct the above errors and rerun.")
                        objStreamWriter.WriteLine(">>> Total Exceptions found is at least " & intMaxErrors & ".  Aborting further error checking.  Please correct the above errors and rerun.")
                        ' Leaves the row loop; the summary and totals below are still written and
                        ' the file is still closed.
                        Exit For
                    End If
                    Else

                    ' A new adapter per row looks up variants by the trimmed, lower-cased SKU:
                    ' none found means insert, one or more means update.
                    Dim tblVariant As quaneRex.dsProductTableAdapters.Nop_ProductVariantTableAdapter = New quaneRex.dsProductTableAdapters.Nop_ProductVariantTableAdapter
                Dim MyVarRow As dsProduct.Nop_ProductVariantDataTable
                      MyVarRow = tblVariant.GetDataBySKU(LCase(tmpSKU.Trim))
                If MyVarRow.Rows.Count = 0 Then
                    blnInsert = True
                Else
                    blnInsert = False
                End If
                ' Emptied before each row's Insert or Update, as the declaration notes.
                tmpProductID = ""
                If blnInsert Then
                    InsertProduct(tmpProductID)
                Else
                    UpdateProduct(tmpProductID)
                End If

                    ' A failed product insert, or any insert in test mode, leaves the ID empty, so
                    ' it becomes 0. The test branches of the three mapping methods don't use the
                    ' ID.
                    If Not IsNumeric(tmpProductID) Then
                        tmpProductID = 0
                    End If

                    ' This performs the second phase of the insert or update process to handle categories, images and manufacturers.
                    If LCase(tmpCategoryProcessInd.Trim) = "true" Then
                        ProcessCategoryMap(tmpCategoryArray, tmpProductID)
                    End If
                    If LCase(tmpImageProcessInd.Trim) = "true" Then
                        ProcessImages(tmpProductID)
                    End If
                    If LCase(tmpManufacturerProcessInd.Trim) = "true" Then
                        ProcessManufacturerMap(tmpManufacturerArray, tmpProductID)
                    End If
                    End If

                ' Checked after the row is processed, so the row that reaches the limit is still
                ' imported.
                If Not isLicensed Then
                    If intTotTotals >= objProduct.ImportNoLic Then
                        Exit For
                    End If
                    End If
                    ' One step per row reached; a row that ends the loop through the error limit
                    ' doesn't advance the bar.
                    Me.Invoke(New MethodInvoker(Sub() SmoothProgressBar1.Value = SmoothProgressBar1.Value + 1))
                    Dim t As String = "Processing Line " & (intTotTotals + 1)
                    If Me.Label1.InvokeRequired Then
                        Dim d As New SetTextCallback(AddressOf SetText)
                        Me.Invoke(d, New Object() {[t]})
                    Else

                        Me.Label1.Text = [t]
                    End If
                Next
        Next
        ' Sets the maximum and value to the rows actually reached, so the bar ends full whether
        ' the loop ran to the end or stopped early.
        Me.Invoke(New MethodInvoker(Sub() SmoothProgressBar1.Maximum = intTotTotals))
        Me.Invoke(New MethodInvoker(Sub() SmoothProgressBar1.Value = intTotTotals))
        AddToListview("---------------------------------------")

            AddToListView("Total Inserts =" & intTotInserts)
            AddToListView("Total Updates =" & intTotUpdates)
            AddToListView("Total Exceptions =" & intTotExcept)
            AddToListView("Total Parts Not Found =" & intPartNotFound)
            AddToListView("Total Records =" & intTotTotals)
            objStreamWriter.WriteLine("---------------------------------------")
            objStreamWriter.WriteLine("Total Inserts =" & intTotInserts)
            objStreamWriter.WriteLine("Total Updates =" & intTotUpdates)
            objStreamWriter.WriteLine("Total Exceptions =" & intTotExcept)
            objStreamWriter.WriteLine("Total Parts Not Found =" & intPartNotFound)
            objStreamWriter.WriteLine("Total Records =" & intTotTotals)
            AddToListView("Ended processing at " & Now())
            objStreamWriter.WriteLine("Ended processing at " & Now())


        ' Uses the same count-plus-one numbering as the progress label.
        Dim t1 As String = "Finished Processing at Line " & (intTotTotals + 1)
        If Me.Label1.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetText)
            Me.Invoke(d, New Object() {[t1]})
        Else

            Me.Label1.Text = [t1]
        End If
        ' The notice is written before the file is closed, so it lands at the end of the log.
        If Not isLicensed Then
            objStreamWriter.WriteLine("EVALUATION LICENSE - IMPORT RESTRICTED TO 50 Records.  Order at www.vendor.example ")
            AddToListview("EVALUATION LICENSE - IMPORT RESTRICTED TO 50 Records.  Order at www.vendor.example ")
        End If
        objStreamWriter.close()

        Try
            ' Closing the sheet connection releases the spreadsheet file once the run is over.
            objConn.Close()
        Catch ex As Exception
            ListView1.Items.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' With Run Test checked it only validates each listed ID: it must be numeric and present in
    ''' the cached category table, and every failure counts as an exception. Otherwise it deletes
    ''' all of the product's category mappings and inserts one for each valid ID, so the cell's list
    ''' replaces the old set. An empty cell with ProcessCategories true leaves the product with
    ''' none.
    ''' </summary>
    Sub ProcessCategoryMap(ByVal tmpCategoryArray As Array, ByVal ProductID As Integer)
        Dim tmpsql As String = ""
        Dim strpnf As String = ""
        Dim i As Integer = 0
        Dim tmpCategory As String = ""
        If chkRunTest.Checked Then
            Dim mydv2 As DataView
            While i <= tmpCategoryArray.Length - 1
                tmpCategory = tmpCategoryArray(i).trim
                If tmpCategory <> "" Then
                    If Not IsNumeric(tmpCategory) Then
                        tmpSQL = "Exception:Category " & tmpCategory & " is not numeric, SKU =" & tmpSKU
                        intTotExcept = intTotExcept + 1
                        objStreamWriter.WriteLine(tmpSQL)
                        AddToListview(tmpSQL)
                    Else
                        mydv2 = New DataView(gbltblCategory)
                        ' IsNumeric has already passed, so the filter is a plain comparison, for
                        ' example "categoryID=12".
                        mydv2.RowFilter = "categoryID=" & tmpCategory
                        If mydv2.Count <= 0 Then
                            tmpSQL = "Exception:CategoryID " & tmpCategory & " is not a valid categoryID in this store.  Check to see if you can find it in Categories in the menu bar or find it in nop_category.  SKU =" & tmpSKU
                            intTotExcept = intTotExcept + 1
                            objStreamWriter.WriteLine(tmpSQL)
                            AddToListview(tmpSQL)
                        End If
                    End If

                End If
                i = i + 1
            End While
        Else
            Dim tblCatMap As quaneRex.dsCatTableAdapters.Nop_Product_Category_MappingTableAdapter = New quaneRex.dsCatTableAdapters.Nop_Product_Category_MappingTableAdapter

            Try
                ' A failed delete is logged but the inserts still run.
                tblCatMap.DeleteByProductID(ProductID) ' clean out existing category map then add them back
            Catch ex As Exception
                tmpSQL = "Exception on Category Map Delete: SKU =" & tmpSKU & ex.Message
                intTotExcept = intTotExcept + 1
                objStreamWriter.WriteLine(tmpSQL)
                AddToListview(tmpSQL)

            End Try
            While i <= tmpCategoryArray.Length - 1
                tmpCategory = tmpCategoryArray(i).trim
                If tmpCategory <> "" Then
                    If IsNumeric(tmpCategory) Then
                        Dim mydv2 As New DataView(gbltblCategory)
                        mydv2.RowFilter = "categoryID=" & tmpCategory
                        If mydv2.Count > 0 Then
                            Try
                                ' One mapping row per listed ID; an ID listed twice is inserted
                                ' twice.
                                tblCatMap.InsertQuery(ProductID, tmpCategory, False, 0)
                                Dim mymsg As String
                                mymsg = tmpSKU & " Category Map was Created for Category " & tmpCategory
                                If Not chkOnlyShowErrors.Checked Then
                                    objStreamWriter.WriteLine(mymsg)
                                    AddToListview(mymsg)
                                End If
                            Catch ex As Exception
                                tmpSQL = "Exception on  Category Map Insert: SKU =" & tmpSKU & ".   The most likely cause for this error is that the CategoryID you provided is not valid.  Please check your spreadsheet and verify your CategoryID's for this sku"
                                intTotExcept = intTotExcept + 1
                                objStreamWriter.WriteLine(tmpSQL)
                                AddToListview(tmpSQL)

                            End Try
                        Else
                            tmpSQL = "Exception:CategoryID " & tmpCategory & " is not a valid categoryID in this store.  Check to see if you can find it in Categories in the menu bar or find it in nop_category.  SKU =" & tmpSKU
                            intTotExcept = intTotExcept + 1
                            objStreamWriter.WriteLine(tmpSQL)
                            AddToListview(tmpSQL)
                        End If
                    Else
                        tmpSQL = "Exception:Category is not numeric, SKU =" & tmpSKU
                        intTotExcept = intTotExcept + 1
                        objStreamWriter.WriteLine(tmpSQL)
                        AddToListview(tmpSQL)

                    End If

                End If
                i = i + 1
            End While
        End If
    End Sub

    ''' <summary>
    ''' Reads each listed image file from tmpImagePath. With Run Test checked it only confirms each
    ''' file can be opened and read. Otherwise it creates a picture row for each image, storing the
    ''' bytes in the row or in a file named from the new row's ID as the media setting decides, and
    ''' links that picture to the product. Existing picture links are not removed here.
    ''' </summary>
    Sub ProcessImages(ByVal ProductID As Integer)
        Dim tmpsql As String = ""
        Dim strpnf As String = ""
        Dim objFS As FileStream = Nothing
        Dim imgBuf() As Byte = Nothing
        Dim intcounter As Integer = 0
        Dim tmpImageNameWithPath As String = ""
        If chkRunTest.Checked Then

            While intcounter <= tmpImageNameArray.Length - 1
                ' Skips empty names, including the single empty entry an empty ImageName cell
                ' produces.
                If tmpImageNameArray(intcounter).ToString <> "" Then
                    tmpImageNameWithPath = tmpImagePath & "\" & tmpImageNameArray(intcounter).trim
                    ' The name is trimmed before the existence check; a missing file is logged but
                    ' not counted as an exception.
                    If Len(tmpImageNameWithPath.Trim) > 0 And File.Exists(tmpImageNameWithPath.Trim) Then

                        Try

                            ' The buffer is sized to the file's length and filled with a single
                            ' Read call.
                            objFS = New FileStream(tmpImageNameWithPath, FileMode.Open)
                            ReDim imgBuf(objFS.Length - 1)
                            objFS.Read(imgBuf, 0, objFS.Length)
                            objFS.Close()
                        Catch ex As Exception

                            objStreamWriter.WriteLine("Could not open image for SKU " & tmpSKU & " Name = " & tmpImageNameWithPath & " error is " & ex.Message)
                            AddToListview("Could not open image for SKU " & tmpSKU & " Name = " & tmpImageNameWithPath & " error is " & ex.Message)


                        End Try
                    Else
                        objStreamWriter.WriteLine("Could not find image for SKU " & tmpSKU & " Name = " & tmpImageNameWithPath & ".  Please check the image path and image name to make sure the image exists.")
                        AddToListview("Could not find image for SKU " & tmpSKU & " Name = " & tmpImageNameWithPath & ".  Please check the image path and image name to make sure the image exists.")
                    End If
                End If
                intcounter = intcounter + 1
            End While
        Else
            While intcounter <= tmpImageNameArray.Length - 1
                If tmpImageNameArray(intcounter).ToString <> "" Then
                    tmpImageNameWithPath = tmpImagePath.trim & "\" & tmpImageNameArray(intcounter).trim
                    If Len(tmpImageNameWithPath.Trim) > 0 And File.Exists(tmpImageNameWithPath.Trim) Then

                        Try

                            objFS = New FileStream(tmpImageNameWithPath, FileMode.Open)
                            ReDim imgBuf(objFS.Length - 1)
                            objFS.Read(imgBuf, 0, objFS.Length)
                            objFS.Close()
                        Catch ex As Exception

                            objStreamWriter.WriteLine("Could not open image for SKU " & tmpSKU & " Name = " & tmpImageNameWithPath & " error is " & ex.Message)
                            AddToListview("Could not open image for SKU " & tmpSKU & " Name = " & tmpImageNameWithPath & " error is " & ex.Message)
                        End Try


                        Dim currentProductPictureId As Integer = 0
                        Dim tblpict As quaneRex.dsProductTableAdapters.Nop_PictureTableAdapter = New quaneRex.dsProductTableAdapters.Nop_PictureTableAdapter

                        Try
                            ' For file storage, an empty picture row is inserted first to obtain
                            ' the ID that the file name is built from.
                            If Not gblMediaStoreInDb Then
                                Dim bits() As Byte = New Byte() {}
                                Try
                                    currentProductPictureId = tblpict.InsertQuery(bits, "image/pjpeg", False)
                                    Dim st1 As String = "Creating Image at" & myImageDir & "\" & SetImageName(currentProductPictureId) & "for SKU " & tmpSKU
                                    If Me.Label1.InvokeRequired Then
                                        Dim d As New SetTextCallback(AddressOf SetText)
                                        Me.Invoke(d, New Object() {[st1]})
                                    Else

                                        Me.Label1.Text = [st1]
                                    End If
                                    ' For example, ID 42 gives 0000042_0.jpg in myImageDir;
                                    ' FileMode.Create overwrites a file of that name.
                                    Dim fs As New FileStream(myImageDir & SetImageName(currentProductPictureId), FileMode.Create, FileAccess.Write)
                                    fs.Write(imgBuf, 0, imgBuf.Length)
                                    fs.Flush()
                                    fs.Close()
                                    st1 = "Created Image at" & myImageDir & "\" & SetImageName(currentProductPictureId) & "for SKU " & tmpSKU
                                    objStreamWriter.WriteLine(st1)
                                    AddToListview(st1)
                                Catch ex As Exception
                                    ' Reported below, where the picture is then not linked.
                                    Throw
                                End Try
                            Else
                                Dim st1 As String = "Storing Image in database for SKU " & tmpSKU
                                If Me.Label1.InvokeRequired Then
                                    Dim d As New SetTextCallback(AddressOf SetText)
                                    Me.Invoke(d, New Object() {[st1]})
                                Else

                                    Me.Label1.Text = [st1]
                                End If
                                ' For database storage, the bytes go into the picture row itself
                                ' and no file is written.
                                currentProductPictureId = tblpict.InsertQuery(imgBuf, "image/pjpeg", False)
                                st1 = "Stored Image " & tmpImageNameWithPath & " in database for SKU " & tmpSKU
                                objStreamWriter.WriteLine(st1)
                                AddToListview(st1)
                            End If

                            Dim tblprodpict As quaneRex.dsProductTableAdapters.Nop_ProductPictureTableAdapter = New quaneRex.dsProductTableAdapters.Nop_ProductPictureTableAdapter
                            Dim retID As Integer = 0
                            ' Runs for either storage mode once a picture ID exists; if anything
                            ' above threw, control goes to the catch and no link is made.
                            tblprodpict.InsertQuery(ProductID, currentProductPictureId, 1)
                        Catch ex As Exception
                            objStreamWriter.WriteLine("Could not create image for SKU " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)
                            AddToListview("Could not create image for SKU " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)
                        End Try
                    Else
                        objStreamWriter.WriteLine("Could not find image " & tmpImageNameWithPath.Trim & " for SKU " & tmpSKU & ".  Please check the image path and image name to make sure the image exists.")
                        AddToListview("Could not find image " & tmpImageNameWithPath.Trim & " for SKU " & tmpSKU & ".  Please check the image path and image name to make sure the image exists.")
                    End If


                End If

                intcounter = intcounter + 1
            End While
        End If
    End Sub
    ''' <summary>
    ''' Works like ProcessCategoryMap, against the manufacturer snapshot and mapping table. Test
    ''' mode validates each listed ID. A live run deletes the product's manufacturer mappings and
    ''' inserts one for each valid numeric ID, so an empty list with ProcessManufacturers true
    ''' removes them all.
    ''' </summary>
    Sub ProcessManufacturerMap(ByVal tmpmanufacturerArray As Array, ByVal ProductID As Integer)
        Dim tmpsql As String = ""
        Dim strpnf As String = ""
        Dim i As Integer = 0
        Dim tmpManufacturer As String = ""
        If chkRunTest.Checked Then
            Dim mydv2 As DataView
            While i <= tmpManufacturerArray.Length - 1
                tmpManufacturer = tmpManufacturerArray(i).trim
                If tmpManufacturer <> "" Then
                    If Not IsNumeric(tmpManufacturer) Then
                        tmpSQL = "Exception:Manufacturer " & tmpManufacturer & " is not numeric, SKU =" & tmpSKU
                        intTotExcept = intTotExcept + 1
                        objStreamWriter.WriteLine(tmpSQL)
                        AddToListview(tmpSQL)
                    Else
                        mydv2 = New DataView(gbltblManufacturers)
                        ' IsNumeric has already passed, so the filter is a plain comparison, for
                        ' example "ManufacturerID=5".
                        mydv2.RowFilter = "ManufacturerID=" & tmpManufacturer
                        If mydv2.Count <= 0 Then
                            tmpSQL = "Exception:ManufacturerID " & tmpManufacturer & " is not a valid ManufacturerID in this store.  Check to see if you can find it in Manufacturers in the menu bar or find it in nop_manufacturer.  SKU =" & tmpSKU
                            intTotExcept = intTotExcept + 1
                            objStreamWriter.WriteLine(tmpSQL)
                            AddToListview(tmpSQL)
                        End If
                    End If

                End If
                i = i + 1
            End While
        Else
            Dim tblManufMap As quaneRex.dsProductTableAdapters.Nop_Product_Manufacturer_MappingTableAdapter = New quaneRex.dsProductTableAdapters.Nop_Product_Manufacturer_MappingTableAdapter

            Try
                ' A failed delete is logged but the inserts still run.
                tblManufMap.DeleteByProductID(ProductID)  ' clean out existing Manufacturer map then add them back
            Catch ex As Exception
                tmpSQL = "Exception on Manufacturer Map Delete: SKU =" & tmpSKU & ex.Message
                intTotExcept = intTotExcept + 1
                objStreamWriter.WriteLine(tmpSQL)
                AddToListview(tmpSQL)

            End Try
            While i <= tmpmanufacturerArray.Length - 1
                tmpManufacturer = tmpmanufacturerArray(i).trim
                If tmpManufacturer <> "" Then
                    If IsNumeric(tmpManufacturer) Then
                        Dim mydv2 As New DataView(gbltblManufacturers)
                        mydv2.RowFilter = "ManufacturerID=" & tmpManufacturer
                        If mydv2.Count > 0 Then
                                Try
                                    ' One mapping row per listed ID; an ID listed twice is
                                    ' inserted twice.
                                    tblManufMap.InsertQuery(ProductID, tmpManufacturer, False, 0)
                                    Dim mymsg As String
                                    mymsg = tmpSKU & " Manufacturer Map was Created for Manufacturer " & tmpManufacturer
                                    If Not chkOnlyShowErrors.Checked Then
                                        objStreamWriter.WriteLine(mymsg)
                                        AddToListview(mymsg)

                                    End If
                                Catch ex As Exception
                                    tmpSQL = "Exception on  Manufacturer Map Insert: SKU =" & tmpSKU & ".   The most likely cause for this error is that the ManufacturerID you provided is not valid.  Please check your spreadsheet and verify your ManufacturerID for this sku"
                                    intTotExcept = intTotExcept + 1
                                    objStreamWriter.WriteLine(tmpSQL)
                                    AddToListview(tmpSQL)
                                End Try


                        Else
                            tmpSQL = "Exception:ManufacturerID " & tmpManufacturer & " is not a valid ManufacturerID in this store.  Check to see if you can find it in Manufacturers in the menu bar or find it in nop_manufacturer.  SKU =" & tmpSKU
                            intTotExcept = intTotExcept + 1
                            objStreamWriter.WriteLine(tmpSQL)
                            AddToListview(tmpSQL)
                        End If
                    Else
                        tmpSQL = "Exception:Manufacturer is not numeric, SKU =" & tmpSKU
                        intTotExcept = intTotExcept + 1
                        objStreamWriter.WriteLine(tmpSQL)
                        AddToListview(tmpSQL)
                    End If

                End If
                i = i + 1
            End While

        End If
    End Sub

    ''' <summary>
    ''' Inserts the product row and then its variant from the shared tmp fields. The product
    ''' insert's return value becomes the product ID, which is passed back through retProductID for
    ''' the mapping steps. If the variant insert fails, the product row stays and its ID is still
    ''' returned, so the mapping steps still run for it. Neither failure adds to the exception
    ''' count.
    ''' </summary>
    Sub InsertProduct(ByRef retProductID As Object)
        Dim tblProduct As quaneRex.dsProductTableAdapters.Nop_ProductTableAdapter = New quaneRex.dsProductTableAdapters.Nop_ProductTableAdapter
        Dim tblProductVariant As quaneRex.dsProductTableAdapters.Nop_ProductVariantTableAdapter = New quaneRex.dsProductTableAdapters.Nop_ProductVariantTableAdapter

        ' A test run counts the row as an insert and skips straight to disposing the adapters.
        If chkRunTest.Checked Then
            intTotInserts = intTotInserts + 1
            GoTo done

        End If
        Const strMsg As String = " was Created"
        Dim tmpsql As String
        Try
            tmpProductID = tblProduct.InsertQuery(tmpName, tmpShortDescription, tmpFullDescription, "", tmpTemplateID, tmpShowOnHomePage, tmpMetaKeywords, tmpMetaDescription, tmpMetaTitle, "", tmpAllowCustomerReviews, tmpAllowCustomerRatings, 0, 0, True, False, tmpCreatedOn, tmpUpdatedOn)
            ' Set before the variant insert, so the caller gets the ID even if that insert fails.
            retProductID = tmpProductID
            ' Now do the variant insert
            Try
                tmpProductVariantID = tblProductVariant.Insert(tmpProductID, "", tmpSKU, "", "", tmpManufacturerPartNumber, tmpIsDownload, tmpDownloadID, tmpUnlimitedDownloads, tmpMaxNumberOfDownloads, tmpHasSampleDownload, tmpSampleDownloadID, tmpIsShipEnabled, tmpIsFreeShipping, tmpAdditionalShippingCharge, tmpIsTaxExempt, _
                tmpTaxCategoryID, tmpManageInventory, tmpStockQuantity, tmpMinStockQuantity, tmpLowStockActivityID, tmpNotifyAdminForQuantityBelow, tmpOrderMinimumQuantity, tmpOrderMaximumQuantity, 0, tmpDisableBuyButton, tmpPrice, tmpOldPrice, tmpWeight, tmpLength, tmpWidth, tmpHeight, 0, "1/1/1900", DateAdd(DateInterval.Year, 100, Now), tmpPublished, False, 1, tmpCreatedOn, tmpUpdatedOn, tmpIsGiftcard, 0, tmpDownloadActivationType, tmpHasUserAgreement, tmpUserAgreementText, tmpIsRecurriung, tmpCycleLength, tmpCyclePeriod, tmpTotalCycles, _
                tmpDisplayStockAvailability, tmpProductCost, tmpCustomerEntersPrice, tmpMinimumCustomerEnteredPrice, tmpMaximumCustomerEnteredPrice, _
                 tmpGiftCardType, tmpDisplayStockQuantity, tmpBackorders, tmpCallForPrice)
                ' Counted only after both inserts succeed.
                intTotInserts = intTotInserts + 1
                tmpsql = tmpSKU & strMsg
                If Not chkOnlyShowErrors.Checked Then
                    objStreamWriter.WriteLine(tmpsql)
                    AddToListview(tmpsql)
                End If

            Catch ex As Exception
                objStreamWriter.WriteLine("Could not insert Product Variant for SKU " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)
                AddToListview("Could not insert Product Variant for SKU " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)
            End Try
        Catch ex As Exception
            objStreamWriter.WriteLine("Could not insert Product for SKU " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)
            AddToListview("Could not insert Product for SKU " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)
        End Try


' Reached from both the test path and the normal path, so the adapters are always disposed.
Done:
        tblProduct.Dispose()
        tblProductVariant.Dispose()
        tblProduct = Nothing
        tblProductVariant = Nothing
    End Sub
    ''' <summary>
    ''' Updates every variant whose SKU matches the trimmed SKU, together with that variant's parent
    ''' product, and passes back the ProductID of the last one visited. The variant update runs only
    ''' if the product update succeeded. Failures go to strBld and the results file but not to the
    ''' list view or the exception count.
    ''' </summary>
    Sub UpdateProduct(ByRef retProductID As Object)
        Dim tblProduct As quaneRex.dsProductTableAdapters.Nop_ProductTableAdapter = New quaneRex.dsProductTableAdapters.Nop_ProductTableAdapter
        Dim tblProductVariant As quaneRex.dsProductTableAdapters.Nop_ProductVariantTableAdapter = New quaneRex.dsProductTableAdapters.Nop_ProductVariantTableAdapter
        Dim VariantRow As dsProduct.Nop_ProductVariantDataTable
        VariantRow = tblProductVariant.GetDataBySKU(tmpSKU.Trim)
        Dim rec As dsProduct.Nop_ProductVariantRow
        Dim id As Integer
        Dim productvariantid As Integer
        ' Two variants sharing a SKU are both updated and count as two updates.
        For Each rec In VariantRow
            productvariantid = rec.ProductVariantID
            id = rec.ProductID
            ' The Done label is inside the loop, so in test mode each matching variant is still
            ' visited and counted.
            If chkRunTest.Checked Then
                intTotUpdates = intTotUpdates + 1
                GoTo Done
            End If
            Const strMsg As String = " was Updated"
            Dim tmpsql As String
            Try
                tblProduct.UpdateQuery(tmpName, tmpShortDescription, tmpFullDescription, tmpTemplateID, tmpShowOnHomePage, tmpMetaKeywords, tmpMetaDescription, tmpMetaTitle, tmpAllowCustomerReviews, tmpAllowCustomerRatings, True, False, tmpCreatedOn, tmpUpdatedOn, "", "", id)


                Try
                    tblProductVariant.UpdateQueryForImports(id, tmpSKU, tmpManufacturerPartNumber, tmpIsShipEnabled, tmpIsFreeShipping, tmpAdditionalShippingCharge, tmpIsTaxExempt, _
                    tmpTaxCategoryID, tmpManageInventory, tmpStockQuantity, tmpMinStockQuantity, tmpLowStockActivityID, tmpNotifyAdminForQuantityBelow, tmpOrderMinimumQuantity, tmpOrderMaximumQuantity, tmpDisableBuyButton, tmpPrice, tmpOldPrice, tmpWeight, tmpLength, tmpWidth, tmpHeight, tmpPublished, _
                    tmpUpdatedOn, tmpIsGiftcard, tmpDownloadActivationType, tmpHasUserAgreement, tmpUserAgreementText, tmpIsRecurriung, tmpCycleLength, tmpCyclePeriod, tmpTotalCycles, _
                        tmpDisplayStockAvailability, tmpProductCost, tmpCustomerEntersPrice, tmpMinimumCustomerEnteredPrice, tmpMaximumCustomerEnteredPrice, tmpGiftCardType, tmpDisplayStockQuantity, tmpBackorders, tmpCallForPrice, productvariantid)
                    intTotUpdates = intTotUpdates + 1
                    tmpsql = tmpSKU & strMsg
                    If Not chkOnlyShowErrors.Checked Then
                        objStreamWriter.WriteLine(tmpsql)
                        AddToListview(tmpsql)
                    End If
                    If Me.Label1.InvokeRequired Then
                        Dim d As New SetTextCallback(AddressOf SetText)
                        Me.Invoke(d, New Object() {[tmpsql]})
                    Else

                        Me.Label1.Text = [tmpsql]
                    End If
                Catch ex As Exception

                    strBld.Append("Could not Update Product Variant for ProductVariantID = " & rec.ProductVariantID & " SKU =" & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)

                    objStreamWriter.WriteLine("Could not Update Product Variant for ProductVariantID = " & rec.ProductVariantID & " SKU =" & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)

                End Try
            Catch ex As Exception
                strBld.Append("Could not Update Product  for ProductID = " & rec.ProductID & " SKU = " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)

                objStreamWriter.WriteLine("Could not Update Product  for ProductID = " & rec.ProductID & " SKU = " & tmpSKU & " Name = " & tmpName & " error is " & ex.Message)
            End Try


Done:
            ' Set even when an update failed, so the caller still runs the mapping steps against
            ' that product.
            retProductID = rec.ProductID


        Next
    End Sub
    ''' <summary>
    ''' Builds a picture's file name from its ID padded with zeros: an ID of one to six characters
    ''' becomes seven digits, for example "42" becomes 0000042_0.jpg.
    ''' </summary>
    Function SetImageName(ByVal f As String)
        'This function name the image path correctly to agree with the ProductPicture ID to stick with nopCommerce standard for product images.
        If Len(f) = 1 Then
            SetImageName = "000000" & f & "_0.jpg"
        ElseIf Len(f) = 2 Then
            SetImageName = "00000" & f & "_0.jpg"
        ElseIf Len(f) = 3 Then
            SetImageName = "0000" & f & "_0.jpg"

        ElseIf Len(f) = 4 Then
            SetImageName = "000" & f & "_0.jpg"
        ElseIf Len(f) = 5 Then
            SetImageName = "00" & f & "_0.jpg"

        ElseIf Len(f) = 6 Then
            SetImageName = "0" & f & "_0.jpg"

        Else
            SetImageName = f & f & "_0.jpg"
        End If

    End Function

    Private Sub noP_frmImportXLS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        FormsCollection.Forms.Remove(Me)

    End Sub

    Private Sub btnViewResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewResults.Click
        ' Opens the log with whatever program the system associates with .txt files; the button is
        ' enabled once an import has been started.
        System.Diagnostics.Process.Start(tmpResultsFile)
    End Sub


    ''' <summary>
    ''' Returns the form to its start state, including re-checking Run Test, so the next import is a
    ''' test run unless the user changes it.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Label1.Text = ""
        Label2.Text = ""
        btnImport.Enabled = False
        btnViewResults.Enabled = False
        chkRunTest.Checked = True
        txtImport.Text = ""
        ListView1.Items.Clear()
        SmoothProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Opens the sample spreadsheet with the associated program; if that fails, a message box tells
    ''' the user a spreadsheet viewer is needed.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            System.Diagnostics.Process.Start(tmpSampleSpreadsheet)
        Catch ex As Exception
            MessageBox.Show("You must have a version of Excel installed on this machine to open the file.  Please get the free Excel reader at http://www.microsoft.com/downloads/details.aspx?familyid=1cd6acf9-ce06-4e1c-8dcf-f33f669dbc3a&displaylang=en", "Excel Viewer Not Present", MessageBoxButtons.OK)
        End Try

    End Sub
End Class
