Imports MoORateEngine.Enums


Partial Module generateIllustrations

#Region "Create Entire Report"
    ''' <summary>
    ''' Builds the whole illustration inside oneReport. Each page type first fills its table in the
    ''' dataset through a createData_ builder. A new subreport is then bound and rendered, and an
    ''' optional createReport_ step adjusts it. Finally addBandWithSubreport appends it as its own
    ''' page-breaking group footer band. Client 1 pages come first, followed by client 2's when
    ''' quoteBoth is set. Whatever ds2 the caller passes is replaced by a copy of ds before use.
    ''' </summary>
    Private Sub createReport_Main(ByRef oneReport As report_main, ByRef ds As dsOneQuote, ByVal qt As quoteToPrint, Optional ByVal ds2 As dsOneQuote = Nothing)

        oneReport.DataSource = ds

        ' Stays "Detail" unless a quote or comparison band is added. The cover band never updates
        ' it, so with only a cover page the final page-break change falls on the Detail band.
        Dim lastBandName As String = "Detail"

        ' Passed to most createData_ builders. It becomes 2 only when a cover page is included.
        Dim lastGroup As Integer = 1
        ' Makes each band name unique ("bandgroupfooter1", "bandgroupfooter2", ...). The final
        ' step looks a band up by this name, so it must go up after every band that is added.
        Dim BandNumber As Integer = 1

        '*******************************************************************************************************************************
        '*** Optional Cover Page Sheet that is check marked on Generate Illustrations Page
        '*******************************************************************************************************************************
        If qt.show_cover_page Then
            ' Adds the single coverPage row before the subreport is bound and rendered, so the row
            ' is there when CreateDocument runs.
            createData_CoverPage(ds, qt)
            Dim oneCoverPage As New report_cover
            oneCoverPage.DataSource = ds
            oneCoverPage.CreateDocument()
            If Not qt.showFDICDisclosure Then
                oneCoverPage.fdicdisclosure.Visible = False
            End If

            ' No height is passed here, so the cover band gets addBandWithSubreport's default of
            ' 33. Every other page passes a computed fill height.
            addBandWithSubreport(oneReport, oneCoverPage, "bandgroupfooter" & BandNumber.ToString)
            BandNumber += 1
            oneCoverPage = Nothing
            ' From here on, later builders receive 2 instead of 1.
            lastGroup = 2
        End If

        '*******************************************************************************************************************************
        '*** Quote Page
        '*******************************************************************************************************************************
        If qt.show_quote_page Then
            createData_QuotePage(ds, qt)
            Dim oneQuotePage As New report_quote
            oneQuotePage.DataSource = ds
            oneQuotePage.CreateDocument()
            ' The quote layout is customised after CreateDocument and before its height is
            ' measured on the next line.
            createReport_QuotePage(oneQuotePage, qt)

            ' The band is padded to whatever the quote content leaves of the page. For example, if
            ' getReportHeight returns 600, the band height is 825 − 600 = 225.
            Dim qr As Integer = REPORTHEIGHT - getReportHeight(oneQuotePage)
            addBandWithSubreport(oneReport, oneQuotePage, "bandgroupfooter" & BandNumber.ToString, qr)
            lastBandName = "bandgroupfooter" & BandNumber.ToString
            BandNumber += 1
            oneQuotePage = Nothing
        End If


        '*******************************************************************************************************************************
        Dim oneInput As MoORateEngine.Inputs = qt.c1_input
        ' These three variables carry client 1's values through the comparison pages. They are
        ' reassigned to client 2 further down, so the same builder calls can be reused.
        Dim firstName As String = qt.client_1_first_name
        Dim lastname As String = qt.client_1_last_name


        '*******************************************************************************************************************************
        '*** Alternate Vermont Page Only Shows On Vermont Quotes, and Needs Some Extra Room Currently
        '*******************************************************************************************************************************
        If qt.c1_input.State = MoORateEngine.Enums.State.Vermont Then
            ' Client index 1 tells the builder which client the rows belong to. The page is only
            ' built for Vermont inputs.
            createData_AlternateVermont(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastGroup)
            If ds.Tables("alternateVermont").Rows.Count > 0 Then
                Dim onevr As New report_alternate_vermont
                onevr.DataSource = ds
                onevr.CreateDocument()
                createReport_AlternateVermont(onevr, qt.c1_input)
                ' Beyond the measured height, one more Detail height is removed for every row
                ' after the first. For example, with 3 rows and a Detail height of 20, another 40
                ' comes off the band.
                Dim vr As Integer = REPORTHEIGHT - getReportHeight(onevr) - (ds.Tables("alternatevermont").Rows.Count - 1) * onevr.Detail.Height
                addBandWithSubreport(oneReport, onevr, "bandgroupfooter" & BandNumber.ToString, vr)
                lastBandName = "bandgroupfooter" & BandNumber.ToString
                BandNumber += 1
                onevr = Nothing
            End If


        End If


        '*******************************************************************************************************************************
        '*** Alternate Inflation Scenarios
        '*******************************************************************************************************************************
        If qt.show_alternate_1 And canHaveAlternateInflation(oneInput) = True Then
            ' Custom, Custom_WISE, and Universal with the UseMLB benefit period use the CF
            ' builder. Every other product uses the standard builder. Both paths fill the
            ' "alternateinflation" table read below.
            If oneInput.Product = Product.Custom Or oneInput.Product = Product.Custom_WISE Or (oneInput.Product = Product.Universal And oneInput.BenefitPeriod = BenefitPeriod.UseMLB) Then
                createData_AlternateInflationPageCF(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastgroup)
            Else
                createData_AlternateInflationPage(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastgroup)
            End If


            If ds.Tables("alternateinflation").Rows.Count > 0 Then
                Dim onei As New report_alternate_inflation
                onei.DataSource = ds
                onei.CreateDocument()
                createReport_AlternateInflationPage(onei)
                ' ir starts as the rendered height. nr is the room one page gives to rows and
                ' footers. The loop that follows replays the layout row by row to find out how
                ' much of the last page is used.
                Dim ir As Integer = getReportHeight(onei)

                Dim nr As Integer = REPORTHEIGHT - ir
                Dim pagesNeeded As Integer = 1
                Dim infCounter As Integer = 1
                Dim remRoom As Integer = nr
                ' breakNumber accumulates the height used on the current simulated page. It
                ' restarts whenever the simulation moves to a new page.
                Dim breakNumber As Integer = 0

                ' iterate rows to determine what groups will not fit on the page
                For Each onerow As DataRow In ds.Tables("alternateinflation").Rows
                    'if it is showing the group footer, decrement the remaingin height for the next group
                    'remember how much to push the group footer down (affects the height of this band) for the break
                    'NOTE: this report group is out of order and has a blank group header in order to force yet another page break
                    If onerow("inflationorder") > infCounter Then
                        ' A group footer is counted each time a row's inflationorder goes past the
                        ' counter. The comparison is strict, so a footer that exactly fills the
                        ' remaining room is pushed onto a new page.
                        If remRoom > onei.GroupFooter1.Height Then
                            remRoom = remRoom - onei.GroupFooter1.Height
                            breakNumber = breakNumber + onei.GroupFooter1.Height
                        Else
                            ' Page overflow: the new page starts with its full room minus the
                            ' footer. breakNumber restarts at the footer height and one more page
                            ' is counted.
                            remRoom = nr
                            remRoom = remRoom - onei.GroupFooter1.Height
                            breakNumber = 0
                            breakNumber = breakNumber + onei.GroupFooter1.Height
                            pagesNeeded = pagesNeeded + 1
                        End If
                        ' The counter moves up by one per footer counted. Rows are therefore read
                        ' in inflationorder sequence, with each step of one in the order
                        ' accounting for one footer.
                        infCounter = infCounter + 1
                    End If


                    ' Every row uses one Detail height. Again the comparison is strict, so an
                    ' exact fit starts a new page.
                    If remRoom > onei.Detail.Height Then
                        remRoom = remRoom - onei.Detail.Height
                        breakNumber = breakNumber + onei.Detail.Height
                    Else
                        remRoom = nr
                        remRoom = remRoom - onei.Detail.Height
                        breakNumber = 0
                        breakNumber = breakNumber + onei.Detail.Height
                        pagesNeeded = pagesNeeded + 1
                    End If
                Next

                ' Accounts for the footer closing the last group, which no row transition
                ' triggers.
                remRoom = remRoom - onei.GroupFooter1.Height
                breakNumber = breakNumber + onei.GroupFooter1.Height

                ' Worked example with nr 300, Detail 20, GroupFooter1 30 and orders 1,1,2. The
                ' rows use 20, 40, then 70 and 90 (footer plus row), and the closing footer brings
                ' breakNumber to 120. On one page the band becomes 300 − 120 + 30 + 20 = 230.
                If pagesNeeded = 1 Then
                    ir = nr - breakNumber + onei.GroupFooter1.Height + onei.Detail.Height
                Else
                    ' Across several pages, breakNumber holds only what the last page uses. The
                    ' band height is therefore the room left on that page plus one footer height.
                    ir = nr - breakNumber + onei.GroupFooter1.Height
                End If

                addBandWithSubreport(oneReport, onei, "bandgroupfooter" & BandNumber.ToString, ir)
                lastBandName = "bandgroupfooter" & BandNumber.ToString
                BandNumber += 1
                onei = Nothing
            End If
        End If


        '*******************************************************************************************************************************
        '*** Alternate ALF Scenarios. 
        '*** NOTE: Secure VA is showing as only using the monthly elimination period TWICE to create the three month elimination period
        '*** comparison sequence vs. the five times used by the rate engine
        '*******************************************************************************************************************************
        If qt.show_alternate_2 And canHaveAlternateALFReport(oneInput) Then
            ' decide which report to create
            If qt.c1_input.Product = Product.Secure Or qt.c1_input.Product = Product.Secure_WISE Or (qt.c1_input.Product = Product.Universal And qt.c1_input.BenefitPeriod <> BenefitPeriod.UseMLB) Then
                ' Secure, Secure_WISE, and Universal without UseMLB get the single-option ALF
                ' page. Everything else goes to the CF variant in the Else branch.
                createData_AlternateAlfPage(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastGroup)
                If ds.Tables("alternatealf").Rows.Count > 0 Then
                    Dim oneHH As New report_alternate_alf
                    oneHH.DataSource = ds
                    oneHH.CreateDocument()
                    createReport_AlternateAlfPage(oneHH, qt)

                    ' must find out how many household categories that will require the group header and group footer to force
                    ' the page break
                    Dim hhcor As Integer = 1
                    ' Finds the highest hhcorder. Because the count starts at 1, data that only
                    ' ever has order 1 adds no extra group header or footer heights below.
                    For Each dr As DataRow In ds.Tables("alternatealf").Rows
                        If dr("hhcorder") > hhcor Then
                            hhcor = dr("hhcorder")
                        End If
                    Next

                    ' Each row after the first, and each header/footer pair after the first group,
                    ' is taken off the fill height. For example, 6 rows at Detail 20 with hhcor 3,
                    ' GroupFooter1 30 and GroupHeader1 10 remove 100 + 60 + 20 on top of the
                    ' measured height.
                    Dim hh As Integer = REPORTHEIGHT - getReportHeight(oneHH) - (ds.Tables("alternateAlf").Rows.Count - 1) * oneHH.Detail.Height - oneHH.GroupFooter1.Height * (hhcor - 1) - oneHH.GroupHeader1.Height * (hhcor - 1)
                    addBandWithSubreport(oneReport, oneHH, "bandgroupfooter" & BandNumber.ToString, hh)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    oneHH = Nothing
                End If
            Else
                ' use the alternat alf cf report which will print two options for each scenario
                createData_AlternateAlfPageCF(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastGroup)
                If ds.Tables("alternatealfCF").Rows.Count > 0 Then

                    ' The CF layout groups on alforder and uses GroupHeader2/GroupFooter2 heights.
                    ' The single-option page uses hhcorder and the level-1 bands.
                    Dim onehh As New report_alternate_alf_cf
                    onehh.DataSource = ds
                    onehh.CreateDocument()
                    createReport_AlternateAlfPageCF(onehh, qt)

                    ' must find out how many alternate options that will require the group header and group footer to force
                    ' the page break
                    Dim hhcor As Integer = 1
                    For Each dr As DataRow In ds.Tables("alternatealfcf").Rows
                        If dr("alforder") > hhcor Then
                            hhcor = dr("alforder")
                        End If
                    Next
                    ' Same fill arithmetic as the single-option ALF page, but with the level-2
                    ' group bands and the alforder count.
                    Dim hh As Integer = REPORTHEIGHT - getReportHeight(onehh) - (ds.Tables("alternateAlfcf").Rows.Count - 1) * onehh.Detail.Height - onehh.GroupFooter2.Height * (hhcor - 1) - onehh.GroupHeader2.Height * (hhcor - 1)
                    addBandWithSubreport(oneReport, onehh, "bandgroupfooter" & BandNumber.ToString, hh)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    onehh = Nothing
                End If
            End If
        End If


        ' This builder is the only comparison builder not given lastGroup. Its eligibility check
        ' also takes a report code.
        If qt.show_inflation_projection And canHaveInflationProjectionReport(oneInput, "INFPRO") Then
            createData_InflationProjectionPage(ds, firstName, lastname, oneInput, 1, qt.quoteName)
            If ds.Tables("inflationprojection").Rows.Count > 0 Then
                Dim oneip As New report_inflation_projection
                oneip.DataSource = ds
                oneip.CreateDocument()
                createReport_InflationProjectionPage(oneip)
                ' Besides the extra rows, one GroupHeader1 height is always removed, because this
                ' layout prints a group header.
                Dim ipr As Integer = REPORTHEIGHT - getReportHeight(oneip) - (ds.Tables("inflationProjection").Rows.Count - 1) * oneip.Detail.Height - oneip.GroupHeader1.Height
                addBandWithSubreport(oneReport, oneip, "bandgroupfooter" & BandNumber.ToString, ipr)
                lastBandName = "bandgroupfooter" & BandNumber.ToString
                BandNumber += 1
                oneip = Nothing
            End If

        End If

        If qt.show_cost_of_waiting And canHaveCostOfWaitingReport(oneInput) Then
            createData_CostOfWaitingPage(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastGroup)
            If ds.Tables("costofwaiting").Rows.Count > 0 Then
                Dim onecow As New report_costOfWaiting
                onecow.DataSource = ds
                onecow.CreateDocument()
                createReport_CostOfWaitingPage(onecow, qt.c1_input)

                ' Fills the page just like the Vermont page: measured height plus one Detail
                ' height for every row after the first.
                Dim ipr As Integer = REPORTHEIGHT - getReportHeight(onecow) - (ds.Tables("costofwaiting").Rows.Count - 1) * onecow.Detail.Height
                addBandWithSubreport(oneReport, onecow, "bandgroupfooter" & BandNumber.ToString, ipr)
                lastBandName = "bandgroupfooter" & BandNumber.ToString
                BandNumber += 1
                onecow = Nothing
            End If

        End If

        ' The break-even page has no createReport_ customisation step. It is measured straight
        ' after CreateDocument.
        If qt.show_break_even And canHaveBreakEvenReport(oneInput) Then
            createData_BreakEvenPage(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastGroup)
            If ds.Tables("breakEven").Rows.Count > 0 Then
                Dim onebe As New report_break_even
                onebe.DataSource = ds
                onebe.CreateDocument()

                Dim beh As Integer = REPORTHEIGHT - getReportHeight(onebe) - (ds.Tables("breakEven").Rows.Count - 1) * onebe.Detail.Height
                addBandWithSubreport(oneReport, onebe, "bandgroupfooter" & BandNumber.ToString, beh)
                lastBandName = "bandgroupfooter" & BandNumber.ToString
                BandNumber += 1
                onebe = Nothing
            End If
        End If

        ' The all-inflation comparison uses the same row-based fill arithmetic as the break-even
        ' page.
        If qt.show_inflation_all And canHaveAlternateInflationALL(oneInput) Then
            createData_AlternateInflationALL(ds, firstName, lastname, oneInput, 1, qt.quoteName, lastGroup)
            If ds.Tables("inflationALL").Rows.Count > 0 Then
                Dim oneia As New report_alternate_inflation_all
                oneia.DataSource = ds
                oneia.CreateDocument()

                Dim iah As Integer = REPORTHEIGHT - getReportHeight(oneia) - (ds.Tables("inflationALL").Rows.Count - 1) * oneia.Detail.Height
                addBandWithSubreport(oneReport, oneia, "bandgroupfooter" & BandNumber.ToString, iah)
                lastBandName = "bandgroupfooter" & BandNumber.ToString
                BandNumber += 1
                oneia = Nothing
            End If
        End If

        '*******************************************************************************************************************************
        '*******************************************************************************************************************************
        '*** IF PRINTING BOTH, DO THE REMAINING OPTIONAL REPORTS GIVEN THE SECOND CLIENTS PARAMETERS
        '*******************************************************************************************************************************
        '*******************************************************************************************************************************
        If qt.quoteBoth Then
            ' From here on, the shared variables hold client 2's input and name, so the builders
            ' below produce client 2's pages.
            oneInput = qt.c2_input
            firstName = qt.client_2_first_name
            lastname = qt.client_2_last_name
            ' Client 2 gets a full copy of the dataset, so the client 1 subreports, which stay
            ' bound to ds, do not pick up client 2's rows. Shared tables such as coverPage carry
            ' over. The comparison tables are emptied next so each builder starts from no rows.
            ds2 = ds.Copy
            ds2.Tables("alternateinflation").Clear()
            ds2.Tables("alternatealf").Clear()
            ds2.Tables("alternatevermont").Clear()
            ds2.Tables("inflationprojection").Clear()
            ds2.Tables("costofwaiting").Clear()
            ds2.Tables("breakeven").Clear()
            ds2.Tables("alternatealfCF").Clear()
            ds2.Tables("inflationALL").Clear()

            '********************************************************************************************************************
            '*** Alternate Vermont Page Only Shows On Vermont Quotes, and Needs Some Extra Room Currently
            '********************************************************************************************************************
            If qt.c2_input.State = MoORateEngine.Enums.State.Vermont Then
                ' Client index 2 marks these rows as the second client's. The Vermont check uses
                ' c2_input, so either client can be a Vermont quote on its own.
                createData_AlternateVermont(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                If ds2.Tables("alternateVermont").Rows.Count > 0 Then
                    Dim onevr As New report_alternate_vermont
                    onevr.DataSource = ds2
                    onevr.CreateDocument()
                    createReport_AlternateVermont(onevr, qt.c2_input)
                    Dim vr As Integer = REPORTHEIGHT - getReportHeight(onevr) - (ds2.Tables("alternatevermont").Rows.Count - 1) * onevr.Detail.Height
                    addBandWithSubreport(oneReport, onevr, "bandgroupfooter" & BandNumber.ToString, vr)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    onevr = Nothing
                End If


            End If

            '*******************************************************************************************************************************
            '*** Repeat Code Above for Client 2 if Involved 
            '*******************************************************************************************************************************
            If qt.show_alternate_1 And canHaveAlternateInflation(oneInput) Then
                ' Same product split as for client 1, now tested against client 2's input. Both
                ' builders write into ds2.
                If oneInput.Product = Product.Custom Or oneInput.Product = Product.Custom_WISE Or (oneInput.Product = Product.Universal And oneInput.BenefitPeriod = BenefitPeriod.UseMLB) Then
                    createData_AlternateInflationPageCF(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                Else
                    createData_AlternateInflationPage(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                End If

                If ds2.Tables("alternateinflation").Rows.Count > 0 Then
                    Dim onei As New report_alternate_inflation
                    onei.DataSource = ds2
                    onei.CreateDocument()
                    createReport_AlternateInflationPage(onei)
                    ' The page-fill simulation that follows is the same as for client 1, but it
                    ' runs over ds2's rows and this subreport's band heights.
                    Dim ir As Integer = getReportHeight(onei)

                    Dim nr As Integer = REPORTHEIGHT - ir
                    Dim pagesNeeded As Integer = 1
                    Dim infCounter As Integer = 1
                    Dim remRoom As Integer = nr
                    Dim breakNumber As Integer = 0

                    ' iterate rows to determine what groups will not fit on the page
                    For Each onerow As DataRow In ds2.Tables("alternateinflation").Rows
                        'if it is showing the group footer, decrement the remaingin height for the next group
                        'remember how much to push the group footer down (affects the height of this band) for the break
                        'NOTE: this report group is out of order and has a blank group header in order to force yet another page break
                        If onerow("inflationorder") > infCounter Then
                            If remRoom > onei.GroupFooter1.Height Then
                                remRoom = remRoom - onei.GroupFooter1.Height
                                breakNumber = breakNumber + onei.GroupFooter1.Height
                            Else
                                remRoom = nr
                                remRoom = remRoom - onei.GroupFooter1.Height
                                breakNumber = 0
                                breakNumber = breakNumber + onei.GroupFooter1.Height
                                pagesNeeded = pagesNeeded + 1
                            End If
                            infCounter = infCounter + 1
                        End If


                        If remRoom > onei.Detail.Height Then
                            remRoom = remRoom - onei.Detail.Height
                            breakNumber = breakNumber + onei.Detail.Height
                        Else
                            remRoom = nr
                            remRoom = remRoom - onei.Detail.Height
                            breakNumber = 0
                            breakNumber = breakNumber + onei.Detail.Height
                            pagesNeeded = pagesNeeded + 1
                        End If
                    Next

                    remRoom = remRoom - onei.GroupFooter1.Height
                    breakNumber = breakNumber + onei.GroupFooter1.Height

                    ' On one page the extra Detail height is added back, exactly as in the client
                    ' 1 branch.
                    If pagesNeeded = 1 Then
                        ir = nr - breakNumber + onei.GroupFooter1.Height + onei.Detail.Height
                    Else
                        ir = nr - breakNumber + onei.GroupFooter1.Height
                    End If

                    addBandWithSubreport(oneReport, onei, "bandgroupfooter" & BandNumber.ToString, ir)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    onei = Nothing
                End If

            End If

            ' Eligibility is tested on client 2's input. The product test inside reads qt.c2_input
            ' directly, which is the same object as oneInput here.
            If qt.show_alternate_2 And canHaveAlternateALFReport(oneInput) Then
                ' decide which report to create
                If qt.c2_input.Product = Product.Secure Or qt.c2_input.Product = Product.Secure_WISE Or (qt.c2_input.Product = Product.Universal And qt.c2_input.BenefitPeriod <> BenefitPeriod.UseMLB) Then
                    createData_AlternateAlfPage(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                    If ds2.Tables("alternatealf").Rows.Count > 0 Then
                        Dim oneHH As New report_alternate_alf
                        oneHH.DataSource = ds2
                        oneHH.CreateDocument()
                        createReport_AlternateAlfPage(oneHH, qt)

                        ' must find out how many household categories that will require the group header and group footer to force
                        ' the page break
                        Dim hhcor As Integer = 1
                        For Each dr As DataRow In ds2.Tables("alternatealf").Rows
                            If dr("hhcorder") > hhcor Then
                                hhcor = dr("hhcorder")
                            End If
                        Next

                        ' Same arithmetic as client 1's ALF page: measured height, extra rows, and
                        ' one header and footer for each household group after the first.
                        Dim hh As Integer = REPORTHEIGHT - getReportHeight(oneHH) - (ds2.Tables("alternateAlf").Rows.Count - 1) * oneHH.Detail.Height - oneHH.GroupFooter1.Height * (hhcor - 1) - oneHH.GroupHeader1.Height * (hhcor - 1)
                        addBandWithSubreport(oneReport, oneHH, "bandgroupfooter" & BandNumber.ToString, hh)
                        lastBandName = "bandgroupfooter" & BandNumber.ToString
                        BandNumber += 1
                        oneHH = Nothing
                    End If
                Else
                    ' use the alternat alf cf report which will print two options for each scenario
                    createData_AlternateAlfPageCF(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                    If ds2.Tables("alternatealfCF").Rows.Count > 0 Then

                        Dim onehh As New report_alternate_alf_cf
                        onehh.DataSource = ds2
                        onehh.CreateDocument()
                        createReport_AlternateAlfPageCF(onehh, qt)

                        ' must find out how many alternate options that will require the group header and group footer to force
                        ' the page break
                        Dim hhcor As Integer = 1
                        For Each dr As DataRow In ds2.Tables("alternatealfcf").Rows
                            If dr("alforder") > hhcor Then
                                hhcor = dr("alforder")
                            End If
                        Next
                        ' CF fill height for client 2, using alforder groups and the level-2
                        ' header and footer heights.
                        Dim hh As Integer = REPORTHEIGHT - getReportHeight(onehh) - (ds2.Tables("alternateAlfcf").Rows.Count - 1) * onehh.Detail.Height - onehh.GroupFooter2.Height * (hhcor - 1) - onehh.GroupHeader2.Height * (hhcor - 1)
                        addBandWithSubreport(oneReport, onehh, "bandgroupfooter" & BandNumber.ToString, hh)
                        lastBandName = "bandgroupfooter" & BandNumber.ToString
                        BandNumber += 1
                        onehh = Nothing
                    End If
                End If
            End If


            If qt.show_inflation_projection And canHaveInflationProjectionReport(oneInput, "INFPRO") Then
                createData_InflationProjectionPage(ds2, firstName, lastname, oneInput, 2, qt.quoteName)
                If ds2.Tables("inflationprojection").Rows.Count > 0 Then
                    Dim oneip As New report_inflation_projection
                    oneip.DataSource = ds2
                    oneip.CreateDocument()
                    createReport_InflationProjectionPage(oneip)
                    ' Like client 1's projection page, this always removes one group header height
                    ' on top of the extra rows.
                    Dim ipr As Integer = REPORTHEIGHT - getReportHeight(oneip) - (ds2.Tables("inflationProjection").Rows.Count - 1) * oneip.Detail.Height - oneip.GroupHeader1.Height
                    addBandWithSubreport(oneReport, oneip, "bandgroupfooter" & BandNumber.ToString, ipr)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    oneip = Nothing
                End If

            End If

            If qt.show_cost_of_waiting And canHaveCostOfWaitingReport(oneInput) Then
                createData_CostOfWaitingPage(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                If ds2.Tables("costofwaiting").Rows.Count > 0 Then
                    Dim onecow As New report_costOfWaiting
                    onecow.DataSource = ds2
                    onecow.CreateDocument()
                    ' Customised with client 2's input rather than client 1's.
                    createReport_CostOfWaitingPage(onecow, qt.c2_input)

                    Dim ipr As Integer = REPORTHEIGHT - getReportHeight(onecow) - (ds2.Tables("costofwaiting").Rows.Count - 1) * onecow.Detail.Height
                    addBandWithSubreport(oneReport, onecow, "bandgroupfooter" & BandNumber.ToString, ipr)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    onecow = Nothing
                End If

            End If
            ' Each optional page for client 2 is gated by the same qt flag as client 1's, so
            ' choosing a page type prints it for both clients when both qualify.
            If qt.show_break_even And canHaveBreakEvenReport(oneInput) Then
                createData_BreakEvenPage(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                If ds2.Tables("breakEven").Rows.Count > 0 Then
                    Dim onebe As New report_break_even
                    onebe.DataSource = ds2
                    onebe.CreateDocument()

                    Dim beh As Integer = REPORTHEIGHT - getReportHeight(onebe) - (ds2.Tables("breakeven").Rows.Count - 1) * onebe.Detail.Height
                    addBandWithSubreport(oneReport, onebe, "bandgroupfooter" & BandNumber.ToString, beh)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    onebe = Nothing
                End If

            End If

            If qt.show_inflation_all And canHaveAlternateInflationALL(oneInput) Then
                createData_AlternateInflationALL(ds2, firstName, lastname, oneInput, 2, qt.quoteName, lastGroup)
                If ds2.Tables("inflationALL").Rows.Count > 0 Then
                    Dim oneia As New report_alternate_inflation_all
                    oneia.DataSource = ds2
                    oneia.CreateDocument()

                    Dim iah As Integer = REPORTHEIGHT - getReportHeight(oneia) - (ds2.Tables("inflationALL").Rows.Count - 1) * oneia.Detail.Height
                    addBandWithSubreport(oneReport, oneia, "bandgroupfooter" & BandNumber.ToString, iah)
                    lastBandName = "bandgroupfooter" & BandNumber.ToString
                    BandNumber += 1
                    oneia = Nothing
                End If

            End If

        End If


        ' Removes the page break that addBandWithSubreport gave the most recently recorded band.
        ' Band names are unique, so only that one band changes.
        oneReport.Bands.Item(lastBandName).PageBreak = DevExpress.XtraReports.UI.PageBreak.None

        ' Commits the rows the builders added, then binds the main report to ds again. Client 2's
        ' copy is only referenced by its own subreports.
        ds.AcceptChanges()
        oneReport.DataSource = ds

    End Sub

#End Region

#Region "Create Pages"


    ''' <summary>
    ''' Appends one page to the main report. Bands are added in call order, which fixes the page
    ''' order. The name has to be unique, because the last band is later looked up by name. When no
    ''' height is given, the band is 33 high.
    ''' </summary>
    Private Sub addBandWithSubreport(ByRef onereport As report_main, ByVal subreport As DevExpress.XtraReports.UI.XtraReport, ByVal bandname As String, Optional ByVal height As Integer = 33)
        ' Create a GroupFooter band.
        Dim bd As New DevExpress.XtraReports.UI.GroupFooterBand
        bd.Name = bandname
        ' Every band breaks to a new page before it prints, except on its first entry.
        bd.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        ' Set the band height.
        bd.Height = height

        ' Add the band to the report's Bands collection.
        onereport.Bands.Add(bd)

        ' Create a subreport control, add it to the GroupFooter band, 
        ' and set the subreport source.
        Dim subrep As New DevExpress.XtraReports.UI.XRSubreport()
        ' The subreport control sits at the band's top-left corner. Its source is the subreport
        ' the caller has already bound and rendered.
        bd.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {subrep})
        subrep.Location = New System.Drawing.Point(0, 0)
        subrep.ReportSource = subreport
        ' Clears only the local variables. The band and control stay reachable through the
        ' report's Bands collection.
        bd = Nothing
        subrep = Nothing

    End Sub


#End Region

#Region "Main Report Data Creator"

    ''' <summary>
    ''' Creates Default Data Needed for All Reports - Adds to Dataset
    ''' </summary>
    ''' <param name="ds">Reference to Dataset</param>
    ''' <param name="qt">Structure With Cover Page Data To Fill</param>
    ''' <remarks></remarks>
    Private Sub createData_CoverPage(ByRef ds As dsOneQuote, ByVal qt As quoteToPrint)
        Dim r As DataRow
        ' Builds the one coverPage row that the cover subreport binds to.
        r = ds.Tables("coverPage").NewRow
        r("agent_name") = qt.agent_name
        r("agent_phone_number") = qt.agent_phone
        ' The license label and prefix appear only when a license number exists. Otherwise the
        ' field is set to an empty string rather than left null.
        If qt.agent_license <> "" Then
            r("agent_license") = "Agent License Number: " & qt.agent_license
        Else
            r("agent_license") = ""
        End If
        ' Today's date, written as the full month name, the day without a leading zero, and a
        ' four-digit year.
        r("thedate") = Format(Now, "MMMM d, yyyy")
        r("quoteName") = qt.quoteName


        ' For joint quotes both full names go to getDesignedFor. For a single client the second
        ' name is an empty string.
        If qt.quoteBoth Then
            r("designed_for") = getDesignedFor(True, getFullName(qt.client_1_first_name, qt.client_1_last_name, 1), getFullName(qt.client_2_first_name, qt.client_2_last_name, 2))
        Else
            r("designed_for") = getDesignedFor(False, getFullName(qt.client_1_first_name, qt.client_1_last_name, 1), "")
        End If

        ds.Tables("coverPage").Rows.Add(r)
        r = Nothing
        ' Commits the new row right away. The cover subreport is bound and rendered straight after
        ' this call.
        ds.AcceptChanges()
    End Sub








#End Region


End Module
