Partial Public Class Quote_Debug_Dump_Core_Rates
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Fields "

#End Region

#Region " Properties "

    Public Property State() As MoORateEngine.Enums.State
        Get
            Return mState
        End Get
        Set(ByVal value As MoORateEngine.Enums.State)
            mState = value
        End Set
    End Property

    Public Property Product() As MoORateEngine.Enums.Product
        Get
            Return mProduct
        End Get
        Set(ByVal value As MoORateEngine.Enums.Product)
            mProduct = value
        End Set
    End Property

#End Region

#Region " Form Methods "

    ''' <summary>
    ''' Runs the whole load on the UI thread, so the explicit Refresh calls are what repaint the
    ''' progress panel and bar between steps. There are 13 StepProgress calls before the bar is
    ''' reset at the end.
    ''' </summary>
    Private Sub Quote_Debug_Dump_Core_Rates_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "Debug Dump Core Rates")

        ' The tabs and the export button stay hidden until every grid is bound and sized, so the
        ' user can't export a half-loaded set.
        XtraTabControl1.Visible = False
        SimpleButton2.Visible = False

        Cursor.Current = Cursors.WaitCursor

        ProgressPanel1.Visible = True
        ProgressPanel1.Refresh()
        ' The bar restarts from zero on every load; the export handler later sets its own maximum
        ' for its own step count.
        ProgressBarControl1.Properties.Maximum = 140
        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Refresh()

        SimpleButton2.Enabled = False
        SimpleButton2.Refresh()

        StepProgress("Opening Rate Engine ...")
        Dim Core As New MoORateEngine

        StepProgress("Getting Core Rates ...")
        ' Every table name used as a DataMember below must exist in this DataSet, or that grid has
        ' nothing to show.
        ds = Core.DumpCoreRates(mState, mProduct)

        StepProgress("Getting Base Rates ...")
        BaseGridControl.DataSource = ds
        BaseGridControl.DataMember = "Base"

        StepProgress("Getting Inflation Rates ...")
        InflationGridControl.DataSource = ds
        InflationGridControl.DataMember = "Inflation"

        StepProgress("Getting Misc Rates ...")
        MiscGridControl.DataSource = ds
        MiscGridControl.DataMember = "Misc"

        StepProgress("Getting Nfo Rates ...")
        NfoGridControl.DataSource = ds
        NfoGridControl.DataMember = "Nfo"

        StepProgress("Getting Rop Rates ...")
        RopGridControl.DataSource = ds
        RopGridControl.DataMember = "Rop"

        StepProgress("Getting Lpo Rates ...")
        LpoGridControl.DataSource = ds
        LpoGridControl.DataMember = "Lpo"

        ' Only the engine reference is dropped here; the tables it returned stay reachable through
        ' ds and the grids.
        Core = Nothing

        StepProgress("Formatting Base Rates ...")
        ' Sizing columns only makes sense after binding, because the grid creates its columns from
        ' the bound table.
        GridView1.BestFitColumns()

        StepProgress("Formatting Inflation Rates ...")
        GridView2.BestFitColumns()

        StepProgress("Formatting Misc Rates ...")
        GridView3.BestFitColumns()

        StepProgress("Formatting Nfo Rates ...")
        GridView4.BestFitColumns()

        StepProgress("Formatting Rop Rates ...")
        GridView5.BestFitColumns()

        StepProgress("Formatting Lpo Rates ...")
        GridView6.BestFitColumns()

        ' Everything shown or disabled at the start of loading is put back here, and the progress
        ' bar returns to zero for the next run.
        XtraTabControl1.Visible = True
        SimpleButton2.Visible = True
        SimpleButton2.Enabled = True

        ProgressPanel1.Visible = False

        ProgressBarControl1.EditValue = 0

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Works in three stages, each with its own Try: write the grids to an xlsx file, reformat that
    ''' file through Excel automation, then open it in the default program. Failure in one stage is
    ''' only reported, and the later stages still run against whatever file is at the path.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        Dim TimeStamp As String

        Cursor.Current = Cursors.WaitCursor

        ' The full path below makes 21 StepProgress calls: 3 for the export, 3 to open and name
        ' sheets, 6 for number formats, one per sheet for widths, then save, quit and launch.
        ProgressBarControl1.Properties.Maximum = 210
        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Refresh()
        ProgressPanel1.Description = "Loading ..."
        ProgressPanel1.Visible = True
        ProgressPanel1.Refresh()

        SimpleButton2.Enabled = False
        SimpleButton2.Refresh()

        ' Get temp folder, always with trailing "\" 
        Dim TempDir As String = Trim(IO.Path.GetTempPath())
        If Not TempDir.EndsWith("\") Then
            TempDir += "\"
        End If

        ' Build a unique path for a workbook            
        TimeStamp = "National"

        ' From here on TempDir holds the full workbook path, not the folder. The name is built
        ' only from the fixed label and the program version.
        TempDir = String.Format("{0}ElbeVia Solutions Core Rates - {1} - Version {2}.xlsx", TempDir, TimeStamp, Application.ProductVersion)

        ' Create the Workbook with sheets populated with data
        Try
            ' Create a composite link.
            Using compositeLink As New DevExpress.XtraPrintingLinks.CompositeLink(New DevExpress.XtraPrinting.PrintingSystem())
                StepProgress("Preparing Excel Sheets ...")
                ' Create a link for each grid and add it to the composite link.
                Dim link2 As New DevExpress.XtraPrinting.PrintableComponentLink()
                Dim link3 As New DevExpress.XtraPrinting.PrintableComponentLink()
                Dim link4 As New DevExpress.XtraPrinting.PrintableComponentLink()
                Dim link5 As New DevExpress.XtraPrinting.PrintableComponentLink()
                Dim link7 As New DevExpress.XtraPrinting.PrintableComponentLink()
                Dim link6 As New DevExpress.XtraPrinting.PrintableComponentLink()

                ' The order the links are added sets the order of the pages, and so of the sheets;
                ' the naming loop further down relies on it matching the tab order.
                link2.Component = BaseGridControl
                compositeLink.Links.Add(link2)

                link3.Component = InflationGridControl
                compositeLink.Links.Add(link3)

                link4.Component = MiscGridControl
                compositeLink.Links.Add(link4)

                link5.Component = NfoGridControl
                compositeLink.Links.Add(link5)

                link7.Component = RopGridControl
                compositeLink.Links.Add(link7)

                link6.Component = LpoGridControl
                compositeLink.Links.Add(link6)

                StepProgress("Creating Excel Sheets ...")
                ' Gives each grid its own page, which is what makes the page-by-page export below
                ' write one sheet per grid.
                compositeLink.CreatePageForEachLink()

                StepProgress("Filling Sheets (This can take a minute) ...")
                Dim options As New DevExpress.XtraPrinting.XlsxExportOptions()
                options.ExportMode = DevExpress.XtraPrinting.XlsxExportMode.SingleFilePageByPage
                ' Raw data mode writes cell values without the grid's visual layout, and Value
                ' text mode keeps numbers as numbers instead of display strings, so Excel number
                ' formats can be applied to them afterwards.
                options.RawDataMode = True
                options.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
                options.ShowGridLines = True
                compositeLink.ExportToXlsx(TempDir, options)

                link2 = Nothing
                link3 = Nothing
                link4 = Nothing
                link5 = Nothing
                link7 = Nothing
                link6 = Nothing

                compositeLink.Dispose()
            End Using

        Catch ex As Exception
            ' A failed export is only reported here; the formatting stage still runs and reports
            ' its own error if the file can't be opened.
            MsgBox("There was a problem creating the Excel Workbook.  The message below may be helpful to the programmers." _
                & vbNewLine _
                & vbNewLine _
                & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
        End Try

        Dim ExcelProcess As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            StepProgress("Starting Excel For Formatting ...")
            ' A new Excel instance is started through COM; it is not made visible here, and it is
            ' closed with Quit whether or not the steps below succeed.
            ExcelProcess = New Microsoft.Office.Interop.Excel.Application

            StepProgress("Opening Excel Workbook ...")
            Dim excelwb As Microsoft.Office.Interop.Excel.Workbook = ExcelProcess.Workbooks.Open(TempDir)

            StepProgress("Naming Workbook Sheets ...")
            ' Starts at -1 because the tab pages are indexed from zero; the first sheet gets the
            ' first tab's text. If the workbook had more sheets than there are tab pages, Item(s)
            ' would throw and the error box below would show.
            Dim s As Integer = -1
            For Each sp As Microsoft.Office.Interop.Excel.Worksheet In excelwb.Sheets
                s = s + 1
                sp.Name = XtraTabControl1.TabPages.Item(s).Text
            Next

            ' These lookups work only if the naming loop gave the sheets exactly these tab texts.
            Dim BaseSheet As Microsoft.Office.Interop.Excel.Worksheet = excelwb.Sheets.Item("Base")
            Dim InflationSheet As Microsoft.Office.Interop.Excel.Worksheet = excelwb.Sheets.Item("Inflation")
            Dim MiscSheet As Microsoft.Office.Interop.Excel.Worksheet = excelwb.Sheets.Item("Misc")
            Dim NfoSheet As Microsoft.Office.Interop.Excel.Worksheet = excelwb.Sheets.Item("Nfo")
            Dim RopSheet As Microsoft.Office.Interop.Excel.Worksheet = excelwb.Sheets.Item("Rop")
            Dim LpoSheet As Microsoft.Office.Interop.Excel.Worksheet = excelwb.Sheets.Item("Lpo")

            StepProgress("Formatting Base Sheet ...")
            ' Clearing the exported styles first leaves the number formats below as the only
            ' formatting on each sheet.
            BaseSheet.Cells.ClearFormats()
            ' Six decimals: a value of 0.1234567 shows as 0.123457. Only the column display
            ' changes; the stored value keeps every digit.
            BaseSheet.Columns("E:BE").NumberFormat = "0.000000"

            StepProgress("Formatting Inflation Sheet ...")
            InflationSheet.Cells.ClearFormats()
            ' With three decimals, 1.23456 shows as 1.235; the other sheets use two or three
            ' decimals on their own ranges of columns.
            InflationSheet.Columns("G:W").NumberFormat = "0.000"

            StepProgress("Formatting Misc Sheet ...")
            MiscSheet.Cells.ClearFormats()
            MiscSheet.Columns("C:BM").NumberFormat = "0.000"

            StepProgress("Formatting Nfo Sheet ...")
            NfoSheet.Cells.ClearFormats()
            NfoSheet.Columns("D:E").NumberFormat = "0.00"

            StepProgress("Formatting Rop Sheet ...")
            RopSheet.Cells.ClearFormats()
            RopSheet.Columns("E:H").NumberFormat = "0.000"

            StepProgress("Formatting Lpo Sheet ...")
            LpoSheet.Cells.ClearFormats()
            LpoSheet.Columns("D:H").NumberFormat = "0.00"

            ' Sizing runs after the number formats are set, so the widths fit the formatted text.
            For Each sp As Microsoft.Office.Interop.Excel.Worksheet In excelwb.Sheets
                StepProgress("Fixing " & sp.Name & " Column Widths ...")
                With sp.Cells
                    .EntireColumn.AutoFit()
                    .EntireRow.AutoFit()
                End With
            Next

            ' Selected before saving so that Base is the active sheet when the file is opened
            ' again.
            CType(excelwb.Sheets("Base"), Microsoft.Office.Interop.Excel._Worksheet).Select()

            StepProgress("Saving Excel Workbook ...")
            ' Saves over the same path, so the workbook opened at the end is the formatted one
            ' whenever this stage succeeds.
            excelwb.Save()

            excelwb.Close()

            StepProgress("Closing Hidden Excel ...")
            ExcelProcess.Quit()
            ExcelProcess = Nothing

        Catch ex As Exception
            MsgBox("There was a problem formatting the Excel Workbook." _
                  & vbNewLine _
                  & vbNewLine _
                  & "The Excel Workbook was likely created, just not formatted to look pretty." _
                  & vbNewLine _
                  & vbNewLine _
                  & "For the formatting to work, this computer needs at least Excel 2007." _
                  & vbNewLine _
                  & vbNewLine _
                  & "The following message may be helpful to the programmers:" _
                  & vbNewLine _
                  & vbNewLine _
                  & ex.Message, MsgBoxStyle.Critical, "ElbeVia® Solutions")
        Finally
            If ExcelProcess IsNot Nothing Then
                ExcelProcess.DisplayAlerts = False
                ExcelProcess.Quit()
                ExcelProcess = Nothing
            End If
        End Try

        StepProgress("Starting Excel ...")
        ' The path is wrapped in double quotes because the file name contains spaces. Starting a
        ' path with no program opens it in whatever program the shell has set up for xlsx files.
        Dim TempFilePath As String = String.Format("""{0}""", TempDir)

        Try
            System.Diagnostics.Process.Start(TempFilePath)
        Catch ex As Exception
            MsgBox("There was a problem launching Excel." _
                & vbNewLine _
                & vbNewLine _
                & "This part of the process needs at least Microsoft Excel 2007 installed on this computer." _
                & vbNewLine _
                & vbNewLine _
                & "The following message may be helpful to the programmers:" _
                & vbNewLine _
                & vbNewLine _
                & ex.Message, MsgBoxStyle.Critical, "Error Exporting")
        End Try

        ' Runs whatever happened in the three stages above, so the button, panel, bar and cursor
        ' are always restored.
        SimpleButton2.Enabled = True

        ProgressPanel1.Visible = False

        ProgressBarControl1.EditValue = 0

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shared by both handlers: each call shows the message and moves the bar one step, so a
    ''' handler's bar maximum has to allow for the number of calls it makes.
    ''' </summary>
    Private Sub StepProgress(ByVal s As String)
        ProgressPanel1.Description = s
        ProgressBarControl1.PerformStep()
        ' The work runs on the UI thread, so the new text and bar position would not be drawn
        ' until the handler returned without these repaints.
        ProgressPanel1.Refresh()
        ProgressBarControl1.Refresh()
    End Sub

#End Region

End Class
