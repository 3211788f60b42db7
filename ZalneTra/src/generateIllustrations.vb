Imports DevExpress.XtraReports.UI

Partial Module generateIllustrations

    Private Const NOTELECTED As String = "No"
    Private Const REPORTHEIGHT As Integer = 825
    Private Const MAXPROJECTAGE As Integer = 100

    ''' <summary>
    ''' Shared rate engine for the whole module; Initme is the only code shown that uses it.
    ''' </summary>
    Private re As MoORateEngine = New MoORateEngine()

    Private Const MMBMAXIMUM As Decimal = 10000
    Private Const MMBMAXIMUMCASHFIRST As Decimal = 10000
    Private Const MLBMINIMUM As Decimal = 50000
    Private Const MLBMAXIMUM As Decimal = 600000
    Private Const MLBMAXIMUMCASHFIRST As Decimal = 500000

    ''' <summary>
    ''' Runs one calculation through the shared engine on a default Inputs object and discards the
    ''' result.
    ''' </summary>
    Public Sub Initme()
        re.Calculate(New MoORateEngine.Inputs(), False)
    End Sub

    ''' <summary>
    ''' Builds a single report with one group header and one group footer band per quote; each
    ''' footer holds a subreport rendering that quote's report_main. The progress bar is stepped
    ''' three times per quote.
    ''' </summary>
    Public Function assembleALLReportsOLD(all_quotes As Collection, Optional ByVal pb As Quote_Progress_Bar = Nothing) As report_all_quotes

        Dim report As New report_all_quotes

        Dim ds_all_quotes As New dsallquotes
        Dim nQuote As Integer = 0
        Dim tq As Integer = 0


        ' Each item of the untyped Collection is cast to quoteToPrint, so an item of any other
        ' type throws InvalidCastException.
        For Each qt As quoteToPrint In all_quotes

            If Not pb Is Nothing Then
                pb.statuslabel.Text = "Adding " + qt.quoteName + "..."
                pb.statuslabel.Update()
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
            End If

            ' tq numbers quotes from 1 and nQuote from 0; the third quote gets quote_id 3 and band
            ' level 2.
            tq = tq + 1

            Dim ds As New dsOneQuote

            If qt.showWatermark Then
                report.Watermark.Text = "NOT APPROVED FOR USE"
            ElseIf nQuote = 0 Then
                report.Watermark.Text = ""
            End If

            Dim dr As System.Data.DataRow
            dr = ds_all_quotes.Tables("quotes").NewRow

            ' One row per quote in dsallquotes gives the combined report one data record for each
            ' quote's group.
            dr("quote_id") = tq

            ds_all_quotes.Tables("quotes").Rows.Add(dr)
            dr = Nothing
            ds_all_quotes.AcceptChanges()

            Dim newGroupBand1 As GroupHeaderBand = New GroupHeaderBand()
            newGroupBand1.Name = "groupheader" & nQuote
            newGroupBand1.Level = nQuote
            report.Bands.Add(newGroupBand1)
            Dim newGroupBand4 As GroupFooterBand = New GroupFooterBand()
            newGroupBand4.Name = "groupfooter" & nQuote
            newGroupBand4.Level = nQuote
            ' Every quote's footer after the first starts on a new page.
            newGroupBand4.PageBreak = PageBreak.BeforeBandExceptFirstEntry
            report.Bands.Add(newGroupBand4)

            Dim ctrlSubreport1 As New XRSubreport()
            newGroupBand4.Controls.AddRange(New XRControl() {ctrlSubreport1})
            newGroupBand4.Height = 33
            ctrlSubreport1.Location = New System.Drawing.Point(0, 0)

            If Not pb Is Nothing Then
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
            End If


            Dim r As New report_main

            createData_MainReport(ds, qt, tq)
            createReport_Main(r, ds, qt, Nothing)

            ' The subreport's document is built here, before it is assigned as the footer's
            ' ReportSource.
            r.CreateDocument()


            ctrlSubreport1.ReportSource = r
            report.DataSource = ds_all_quotes

            r = Nothing
            ctrlSubreport1 = Nothing
            newGroupBand1 = Nothing

            ds = Nothing

            nQuote = nQuote + 1

            If Not pb Is Nothing Then
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
                ' DoEvents lets the dialog handle a Cancel click. Cancel is checked only after a
                ' quote is fully added, so the result holds only completed quotes.
                Application.DoEvents()
                If pb.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    Exit For
                End If
            End If

        Next

        ds_all_quotes = Nothing
        Return report

    End Function

    ''' <summary>
    ''' Renders each quote as its own report_main, then builds the combined report and appends every
    ''' quote's pages to it in collection order. Cancelling mid-loop keeps the quotes already
    ''' rendered.
    ''' </summary>
    Public Function assembleALLReports(all_quotes As Collection, Optional ByVal pb As Quote_Progress_Bar = Nothing) As report_all_quotes

        Dim report As New report_all_quotes

        Dim ds_all_quotes As New dsallquotes
        Dim nQuote As Integer = 0
        Dim tq As Integer = 0

        Dim reportList As New Collection
        ' If any single quote asks for a watermark, the whole combined document gets one.
        Dim WatermarkNeeded As Boolean = False

        For Each qt As quoteToPrint In all_quotes

            If qt.showWatermark Then
                WatermarkNeeded = True
            End If

            If Not pb Is Nothing Then
                pb.statuslabel.Text = "Adding " + qt.quoteName + "..."
                pb.statuslabel.Update()
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
            End If

            ' tq is written both to this quotes row and, through createData_MainReport, to the
            ' quote's own main row, so the two quote_id values match.
            tq = tq + 1

            Dim ds As New dsOneQuote

            Dim dr As System.Data.DataRow
            dr = ds_all_quotes.Tables("quotes").NewRow

            dr("quote_id") = tq

            ds_all_quotes.Tables("quotes").Rows.Add(dr)
            dr = Nothing
            ds_all_quotes.AcceptChanges()

            If Not pb Is Nothing Then
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
            End If


            Dim intIllustration As New report_main

            createData_MainReport(ds, qt, tq)
            createReport_Main(intIllustration, ds, qt, Nothing)

            intIllustration.Watermark.Text = If(qt.showWatermark, "NOT APPROVED FOR USE", "")
            intIllustration.CreateDocument()

            reportList.Add(intIllustration)

            intIllustration = Nothing
            ds = Nothing

            nQuote = nQuote + 1

            If Not pb Is Nothing Then
                pb.ReportProgressBar.PerformStep()
                pb.ReportProgressBar.Update()
                Application.DoEvents()
                If pb.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    Exit For
                End If
            End If

        Next

        If WatermarkNeeded Then
            report.Watermark.Text = "NOT APPROVED FOR USE"
        Else
            report.Watermark.Text = ""
        End If

        ' The combined report's own document must exist before pages can be appended to it. Its
        ' pages come first, followed by each illustration's pages.
        report.CreateDocument()

        For Each r As report_main In reportList
            report.Pages.AddRange(r.Pages)
            ' Turns off continuous page numbering on the combined printing system after each group
            ' of pages is appended.
            report.PrintingSystem.ContinuousPageNumbering = False
        Next

        ds_all_quotes = Nothing

        Return report

    End Function

    ''' <summary>
    ''' Fills exactly one row of the "main" table, which report_main reads for its header and footer
    ''' text.
    ''' </summary>
    Private Sub createData_MainReport(ByRef ds As dsOneQuote, ByVal qt As quoteToPrint, ByVal quoteId As Integer)

        Dim dr As System.Data.DataRow
        dr = ds.Tables("main").NewRow

        dr("product") = getProductName(qt.c1_input.Product)
        dr("description") = getProductDescription()

        ' In VB, Nothing compares equal to "", so a missing phone also gives just the name;
        ' otherwise the field reads "<name> - <phone>".
        If qt.agent_phone <> "" Then
            dr("agent_name_and_number") = qt.agent_name & " - " & qt.agent_phone
        Else
            dr("agent_name_and_number") = qt.agent_name
        End If
        ' An empty license leaves the field blank rather than showing only the label.
        If qt.agent_license <> "" Then
            dr("agent_license") = "Agent License Number: " & qt.agent_license
        Else
            dr("agent_license") = ""
        End If

        ' One State value feeds the displayed state name and the disclaimer, form-number and
        ' underwriter lookups below.
        dr("state") = removeUnderscores(qt.c1_input.State.ToString)

        dr("disclaimer_general") = getDisclaimerGeneral(qt.c1_input.State)
        dr("policy_form") = getPolicyForm(qt)
        ' Taken when the data is built, so quotes in one batch can differ by a minute. For
        ' example, 14:07 prints as 2:07 PM, with month and day zero-padded.
        dr("thedate") = Format(Now(), "MM/dd/yyyy h:mm tt")
        dr("uoo_form_number") = getUoOFormNumber(qt.c1_input.State)
        dr("underwritten_by") = getUnderwrittenBy(qt.c1_input.State)

        dr("logo") = "uoologo.jpg"
        dr("software_version") = "Ver. " & Application.ProductVersion

        dr("quoteName") = qt.quoteName
        dr("quote_id") = quoteId

        ds.Tables("main").Rows.Add(dr)
        dr = Nothing

        ' Commits the added row so the dataset holds no pending changes when the report binds to
        ' it.
        ds.AcceptChanges()

    End Sub

End Module
