Imports MoORateEngine.Enums

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl


#Region "Form Element Marking"

    ''' <summary>
    ''' Highlights quote input fields in yellow and resets them, with separate client and spouse
    ''' columns chosen by the integer cs: 0 selects the c-prefixed controls, and any other value
    ''' selects the s-prefixed ones. Row labels are shared by both columns, so marking either person
    ''' colours the same label. Marker methods only ever add highlight. The clear methods are the
    ''' only code that removes it, so a caller that wants a fresh highlight set must call the
    ''' matching clear before marking. The inflation markers read the stored quote q(cs) with the
    ''' same cs, and the state variants differ only in which inflation rows and trackbar their
    ''' conditions select.
    ''' </summary>
    Private Sub markBenefitYears5(cs As Integer)
        BenefitYears5Label.BringToFront()
        BenefitYears5Label.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitPeriodYears5.BringToFront()
            cBenefitPeriodYears5.BackColor = Color.Yellow
        Else
            sBenefitPeriodYears5.BringToFront()
            sBenefitPeriodYears5.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Follows the same client-or-spouse split as the five-year marker. The shared label is raised
    ''' and coloured even when only the spouse is marked. The label is raised before the control, so
    ''' the control ends up above the label wherever they overlap.
    ''' </summary>
    Private Sub markBenefitYears6(cs As Integer)
        BenefitYears6Label.BringToFront()
        BenefitYears6Label.BackColor = Color.Yellow
        If cs = 0 Then
            cBenefitPeriodYears6.BringToFront()
            cBenefitPeriodYears6.BackColor = Color.Yellow
        Else
            sBenefitPeriodYears6.BringToFront()
            sBenefitPeriodYears6.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Resets all six benefit rows (label, client control and spouse control) to Transparent,
    ''' whatever was marked before. It also covers the UseMLB, two, three and four-year rows, which
    ''' have no marker here. It does not undo the z-order raised by BringToFront.
    ''' </summary>
    Private Sub clearBenefit()
        BenefitUseMLBLabel.BackColor = Color.Transparent
        cBenefitPeriodUseMLB.BackColor = Color.Transparent
        sBenefitPeriodUseMLB.BackColor = Color.Transparent
        BenefitYears2Label.BackColor = Color.Transparent
        cBenefitPeriodYears2.BackColor = Color.Transparent
        sBenefitPeriodYears2.BackColor = Color.Transparent
        BenefitYears3Label.BackColor = Color.Transparent
        cBenefitPeriodYears3.BackColor = Color.Transparent
        sBenefitPeriodYears3.BackColor = Color.Transparent
        BenefitYears4Label.BackColor = Color.Transparent
        cBenefitPeriodYears4.BackColor = Color.Transparent
        sBenefitPeriodYears4.BackColor = Color.Transparent
        BenefitYears5Label.BackColor = Color.Transparent
        cBenefitPeriodYears5.BackColor = Color.Transparent
        sBenefitPeriodYears5.BackColor = Color.Transparent
        BenefitYears6Label.BackColor = Color.Transparent
        cBenefitPeriodYears6.BackColor = Color.Transparent
        sBenefitPeriodYears6.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Marks every elimination row for the client (0) and then the spouse (1). The colours end up
    ''' the same either way, but the spouse controls are raised last, so they sit on top in z-order.
    ''' </summary>
    Private Sub markElimBoth()
        markElimAll(0)
        markElimAll(1)
    End Sub

    ''' <summary>
    ''' Marks the six fixed elimination rows in ascending order of days. Each row's shared label is
    ''' raised and coloured again on every call, so calling this for both people simply repeats it
    ''' with the same result.
    ''' </summary>
    Private Sub markElimAll(cs As Integer)
        markElimDays0(cs)
        markElimDays30(cs)
        markElimDays60(cs)
        markElimDays90(cs)
        markElimDays180(cs)
        markElimDays365(cs)
    End Sub

    ''' <summary>
    ''' The label is brought to front before the chosen control, so the control is drawn above the
    ''' label if they overlap. A cs of 2 or -1 behaves exactly like 1, because only 0 picks the
    ''' client column.
    ''' </summary>
    Private Sub markElimDays0(cs As Integer)
        ElimDays0Label.BringToFront()
        ElimDays0Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays0.BringToFront()
            cElimDays0.BackColor = Color.Yellow
        Else
            sElimDays0.BringToFront()
            sElimDays0.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern as the zero-day marker, applied to the 30-day row.
    ''' </summary>
    Private Sub markElimDays30(cs As Integer)
        ElimDays30Label.BringToFront()
        ElimDays30Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays30.BringToFront()
            cElimDays30.BackColor = Color.Yellow
        Else
            sElimDays30.BringToFront()
            sElimDays30.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern, applied to the 60-day row.
    ''' </summary>
    Private Sub markElimDays60(cs As Integer)
        ElimDays60Label.BringToFront()
        ElimDays60Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays60.BringToFront()
            cElimDays60.BackColor = Color.Yellow
        Else
            sElimDays60.BringToFront()
            sElimDays60.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern, applied to the 90-day row.
    ''' </summary>
    Private Sub markElimDays90(cs As Integer)
        ElimDays90Label.BringToFront()
        ElimDays90Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays90.BringToFront()
            cElimDays90.BackColor = Color.Yellow
        Else
            sElimDays90.BringToFront()
            sElimDays90.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern, applied to the 180-day row.
    ''' </summary>
    Private Sub markElimDays180(cs As Integer)
        ElimDays180Label.BringToFront()
        ElimDays180Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays180.BringToFront()
            cElimDays180.BackColor = Color.Yellow
        Else
            sElimDays180.BringToFront()
            sElimDays180.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern, applied to the 365-day row.
    ''' </summary>
    Private Sub markElimDays365(cs As Integer)
        ElimDays365Label.BringToFront()
        ElimDays365Label.BackColor = Color.Yellow
        If cs = 0 Then
            cElimDays365.BringToFront()
            cElimDays365.BackColor = Color.Yellow
        Else
            sElimDays365.BringToFront()
            sElimDays365.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Returns all elimination labels and both columns' controls to Transparent in one pass.
    ''' Z-order is left as the markers raised it.
    ''' </summary>
    Private Sub clearElim()
        ElimDays0Label.BackColor = Color.Transparent
        cElimDays0.BackColor = Color.Transparent
        sElimDays0.BackColor = Color.Transparent
        ElimDays30Label.BackColor = Color.Transparent
        cElimDays30.BackColor = Color.Transparent
        sElimDays30.BackColor = Color.Transparent
        ElimDays60Label.BackColor = Color.Transparent
        cElimDays60.BackColor = Color.Transparent
        sElimDays60.BackColor = Color.Transparent
        ElimDays90Label.BackColor = Color.Transparent
        cElimDays90.BackColor = Color.Transparent
        sElimDays90.BackColor = Color.Transparent
        ElimDays180Label.BackColor = Color.Transparent
        cElimDays180.BackColor = Color.Transparent
        sElimDays180.BackColor = Color.Transparent
        ElimDays365Label.BackColor = Color.Transparent
        cElimDays365.BackColor = Color.Transparent
        sElimDays365.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Highlights one person's inflation group from the stored quote, so q must already hold a
    ''' populated entry at index cs. The same cs selects both the data read and the column coloured.
    ''' </summary>
    Private Sub markInflation(cs As Integer)
        If cs = 0 Then
            cInflation.BackColor = Color.Yellow
            ' The trackbar is coloured only when some term is chosen. With None, only the
            ' inflation box and the None row are marked.
            If q(cs).InflationTerm <> InflationTerm.None Then
                cInflationTrackbar.BackColor = Color.Yellow
            End If
            ' Exactly one term row is marked, the one matching the stored term, together with its
            ' shared label. For example, Years15 marks cInflationTermYears15 and
            ' inflationTermYears15Label only. A term value outside these five cases matches
            ' nothing, so no row is marked.
            Select Case q(cs).InflationTerm
                Case InflationTerm.Lifetime
                    cInflationTermLifetime.BringToFront()
                    cInflationTermLifetime.BackColor = Color.Yellow
                    inflationTermLifetimeLabel.BringToFront()
                    inflationTermLifetimeLabel.BackColor = Color.Yellow
                Case InflationTerm.Years20
                    cInflationTermYears20.BringToFront()
                    cInflationTermYears20.BackColor = Color.Yellow
                    inflationTermYears20Label.BringToFront()
                    inflationTermYears20Label.BackColor = Color.Yellow
                Case InflationTerm.Years15
                    cInflationTermYears15.BringToFront()
                    cInflationTermYears15.BackColor = Color.Yellow
                    inflationTermYears15Label.BringToFront()
                    inflationTermYears15Label.BackColor = Color.Yellow
                Case InflationTerm.Years10
                    cInflationTermYears10.BringToFront()
                    cInflationTermYears10.BackColor = Color.Yellow
                    inflationTermYears10Label.BringToFront()
                    inflationTermYears10Label.BackColor = Color.Yellow
                Case InflationTerm.None
                    cInflationTermNone.BringToFront()
                    cInflationTermNone.BackColor = Color.Yellow
                    inflationTermNoneLabel.BringToFront()
                    inflationTermNoneLabel.BackColor = Color.Yellow
            End Select
        Else
            ' Mirrors the client branch using the s-prefixed controls and q at the non-zero index.
            ' The term labels are the same ones the client branch colours.
            sInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm <> InflationTerm.None Then
                sInflationTrackbar.BackColor = Color.Yellow
            End If
            Select Case q(cs).InflationTerm
                Case InflationTerm.Lifetime
                    sInflationTermLifetime.BringToFront()
                    sInflationTermLifetime.BackColor = Color.Yellow
                    inflationTermLifetimeLabel.BringToFront()
                    inflationTermLifetimeLabel.BackColor = Color.Yellow
                Case InflationTerm.Years20
                    sInflationTermYears20.BringToFront()
                    sInflationTermYears20.BackColor = Color.Yellow
                    inflationTermYears20Label.BringToFront()
                    inflationTermYears20Label.BackColor = Color.Yellow
                Case InflationTerm.Years15
                    sInflationTermYears15.BringToFront()
                    sInflationTermYears15.BackColor = Color.Yellow
                    inflationTermYears15Label.BringToFront()
                    inflationTermYears15Label.BackColor = Color.Yellow
                Case InflationTerm.Years10
                    sInflationTermYears10.BringToFront()
                    sInflationTermYears10.BackColor = Color.Yellow
                    inflationTermYears10Label.BringToFront()
                    inflationTermYears10Label.BackColor = Color.Yellow
                Case InflationTerm.None
                    sInflationTermNone.BringToFront()
                    sInflationTermNone.BackColor = Color.Yellow
                    inflationTermNoneLabel.BringToFront()
                    inflationTermNoneLabel.BackColor = Color.Yellow
            End Select
        End If
    End Sub

    ''' <summary>
    ''' State variant: the trackbar needs a chosen term and also a numeric InflationOption between 1
    ''' and 8 inclusive. An option whose integer value is 0 or 9 leaves the trackbar plain even when
    ''' a term is set.
    ''' </summary>
    Private Sub markInflationIndiana(cs As Integer)
        If cs = 0 Then
            cInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm <> InflationTerm.None _
                AndAlso CInt(q(cs).InflationOption) >= 1 AndAlso CInt(q(cs).InflationOption) <= 8 Then
                cInflationTrackbar.BackColor = Color.Yellow
            End If
            ' For any term other than None or Lifetime, the 20, 15 and 10-year rows are all marked
            ' together rather than just the matching one. For example, Years10 marks all three.
            ' The Lifetime and None rows are never marked by this variant.
            If q(cs).InflationTerm <> InflationTerm.None _
                AndAlso q(cs).InflationTerm <> InflationTerm.Lifetime Then
                cInflationTermYears20.BringToFront()
                cInflationTermYears20.BackColor = Color.Yellow
                inflationTermYears20Label.BringToFront()
                inflationTermYears20Label.BackColor = Color.Yellow

                cInflationTermYears15.BringToFront()
                cInflationTermYears15.BackColor = Color.Yellow
                inflationTermYears15Label.BringToFront()
                inflationTermYears15Label.BackColor = Color.Yellow

                cInflationTermYears10.BringToFront()
                cInflationTermYears10.BackColor = Color.Yellow
                inflationTermYears10Label.BringToFront()
                inflationTermYears10Label.BackColor = Color.Yellow
            End If


        Else
            ' The spouse branch applies the same trackbar and three-row rules to the s-prefixed
            ' controls.
            sInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm <> InflationTerm.None _
                AndAlso CInt(q(cs).InflationOption) >= 1 AndAlso CInt(q(cs).InflationOption) <= 8 Then
                sInflationTrackbar.BackColor = Color.Yellow
            End If
            If q(cs).InflationTerm <> InflationTerm.None _
                AndAlso q(cs).InflationTerm <> InflationTerm.Lifetime Then
                sInflationTermYears20.BringToFront()
                sInflationTermYears20.BackColor = Color.Yellow
                inflationTermYears20Label.BringToFront()
                inflationTermYears20Label.BackColor = Color.Yellow

                sInflationTermYears15.BringToFront()
                sInflationTermYears15.BackColor = Color.Yellow
                inflationTermYears15Label.BringToFront()
                inflationTermYears15Label.BackColor = Color.Yellow

                sInflationTermYears10.BringToFront()
                sInflationTermYears10.BackColor = Color.Yellow
                inflationTermYears10Label.BringToFront()
                inflationTermYears10Label.BackColor = Color.Yellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks only the inflation box and, under the same term and 1..8 option test as the Indiana
    ''' variant, the trackbar. No term row or label is touched.
    ''' </summary>
    Private Sub markInflationWisconsinWise(cs As Integer)
        If cs = 0 Then
            cInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm <> InflationTerm.None Then
                ' This nested test on the client side gives the same result as the single AndAlso
                ' condition used in the spouse branch.
                If CInt(q(cs).InflationOption) >= 1 AndAlso CInt(q(cs).InflationOption) <= 8 Then
                    cInflationTrackbar.BackColor = Color.Yellow
                End If

            End If

        Else
            sInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm <> InflationTerm.None _
                AndAlso CInt(q(cs).InflationOption) >= 1 AndAlso CInt(q(cs).InflationOption) <= 8 Then
                sInflationTrackbar.BackColor = Color.Yellow
            End If

        End If
    End Sub

    ''' <summary>
    ''' Uses the opposite condition: term rows are marked only when the stored term is None. In that
    ''' case the Lifetime, 20, 15 and 10-year rows and their labels are marked, but the None row
    ''' itself is not. The trackbar is never coloured by this variant.
    ''' </summary>
    Private Sub markInflationWisconsinWise2(cs As Integer)
        If cs = 0 Then
            cInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm = InflationTerm.None Then

                cInflationTermLifetime.BringToFront()
                cInflationTermLifetime.BackColor = Color.Yellow
                inflationTermLifetimeLabel.BringToFront()
                inflationTermLifetimeLabel.BackColor = Color.Yellow


                cInflationTermYears20.BringToFront()
                cInflationTermYears20.BackColor = Color.Yellow
                inflationTermYears20Label.BringToFront()
                inflationTermYears20Label.BackColor = Color.Yellow

                cInflationTermYears15.BringToFront()
                cInflationTermYears15.BackColor = Color.Yellow
                inflationTermYears15Label.BringToFront()
                inflationTermYears15Label.BackColor = Color.Yellow

                cInflationTermYears10.BringToFront()
                cInflationTermYears10.BackColor = Color.Yellow
                inflationTermYears10Label.BringToFront()
                inflationTermYears10Label.BackColor = Color.Yellow
            End If
        Else
            sInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm = InflationTerm.None Then

                sInflationTermLifetime.BringToFront()
                sInflationTermLifetime.BackColor = Color.Yellow
                inflationTermLifetimeLabel.BringToFront()
                inflationTermLifetimeLabel.BackColor = Color.Yellow

                sInflationTermYears20.BringToFront()
                sInflationTermYears20.BackColor = Color.Yellow
                inflationTermYears20Label.BringToFront()
                inflationTermYears20Label.BackColor = Color.Yellow

                sInflationTermYears15.BringToFront()
                sInflationTermYears15.BackColor = Color.Yellow
                inflationTermYears15Label.BringToFront()
                inflationTermYears15Label.BackColor = Color.Yellow

                sInflationTermYears10.BringToFront()
                sInflationTermYears10.BackColor = Color.Yellow
                inflationTermYears10Label.BringToFront()
                inflationTermYears10Label.BackColor = Color.Yellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same term-row rule as the Indiana variant, marking the 20, 15 and 10-year rows when
    ''' the term is neither None nor Lifetime. It has no trackbar test, so the trackbar is left as
    ''' it was.
    ''' </summary>
    Private Sub markInflationConnecticut(cs As Integer)
        If cs = 0 Then
            cInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm <> InflationTerm.None _
                AndAlso q(cs).InflationTerm <> InflationTerm.Lifetime Then
                cInflationTermYears20.BringToFront()
                cInflationTermYears20.BackColor = Color.Yellow
                inflationTermYears20Label.BringToFront()
                inflationTermYears20Label.BackColor = Color.Yellow

                cInflationTermYears15.BringToFront()
                cInflationTermYears15.BackColor = Color.Yellow
                inflationTermYears15Label.BringToFront()
                inflationTermYears15Label.BackColor = Color.Yellow

                cInflationTermYears10.BringToFront()
                cInflationTermYears10.BackColor = Color.Yellow
                inflationTermYears10Label.BringToFront()
                inflationTermYears10Label.BackColor = Color.Yellow
            End If
        Else
            sInflation.BackColor = Color.Yellow
            If q(cs).InflationTerm <> InflationTerm.None _
                AndAlso q(cs).InflationTerm <> InflationTerm.Lifetime Then
                sInflationTermYears20.BringToFront()
                sInflationTermYears20.BackColor = Color.Yellow
                inflationTermYears20Label.BringToFront()
                inflationTermYears20Label.BackColor = Color.Yellow

                sInflationTermYears15.BringToFront()
                sInflationTermYears15.BackColor = Color.Yellow
                inflationTermYears15Label.BringToFront()
                inflationTermYears15Label.BackColor = Color.Yellow

                sInflationTermYears10.BringToFront()
                sInflationTermYears10.BackColor = Color.Yellow
                inflationTermYears10Label.BringToFront()
                inflationTermYears10Label.BackColor = Color.Yellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the client and then the spouse through markInflationAll. That path always ends in the
    ''' generic markInflation, so no state-specific rule is applied through it.
    ''' </summary>
    Private Sub markInflationBoth()
        markInflationAll(0)
        markInflationAll(1)
    End Sub

    ''' <summary>
    ''' Delegates unchanged to markInflation, so for any given cs it produces exactly the same
    ''' highlighting as markInflationAll.
    ''' </summary>
    Private Sub markInflationSelected(cs As Integer)
        markInflation(cs)
    End Sub

    Private Sub markInflationAll(cs As Integer)
        markInflation(cs)
    End Sub

    ''' <summary>
    ''' Resets both columns at once. The two inflation boxes go back to White, unlike every other
    ''' element in this region, which returns to Transparent. Trackbars, term rows and the shared
    ''' term labels are cleared, but z-order is not restored.
    ''' </summary>
    Private Sub clearInflation()
        cInflation.BackColor = Color.White
        sInflation.BackColor = Color.White
        cInflationTrackbar.BackColor = Color.Transparent
        cInflationTermLifetime.BackColor = Color.Transparent
        cInflationTermYears20.BackColor = Color.Transparent
        cInflationTermYears15.BackColor = Color.Transparent
        cInflationTermYears10.BackColor = Color.Transparent
        cInflationTermNone.BackColor = Color.Transparent
        sInflationTrackbar.BackColor = Color.Transparent
        sInflationTermLifetime.BackColor = Color.Transparent
        sInflationTermYears20.BackColor = Color.Transparent
        sInflationTermYears15.BackColor = Color.Transparent
        sInflationTermYears10.BackColor = Color.Transparent
        sInflationTermNone.BackColor = Color.Transparent
        inflationTermLifetimeLabel.BackColor = Color.Transparent
        inflationTermYears20Label.BackColor = Color.Transparent
        inflationTermYears15Label.BackColor = Color.Transparent
        inflationTermYears10Label.BackColor = Color.Transparent
        inflationTermNoneLabel.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' Runs the waiver marker for the client (0) and then the spouse (1) via the All wrapper, which
    ''' adds nothing beyond the single call.
    ''' </summary>
    Private Sub markHhcElimWaiverBoth()
        markHhcElimWaiverAll(0)
        markHhcElimWaiverAll(1)

    End Sub

    Private Sub markHhcElimWaiverAll(cs As Integer)

        markHhcElimWaiver(cs)

    End Sub

    ''' <summary>
    ''' Unlike the other markers, this does not call BringToFront, so the waiver label and control
    ''' keep their existing z-order and only their colour changes.
    ''' </summary>
    Private Sub markHhcElimWaiver(cs As Integer)
        hhcElimWaiverLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cHhcElimWaiver.BackColor = Color.Yellow
        Else
            sHhcElimWaiver.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Clears the shared waiver label and both columns' waiver controls together, so one person's
    ''' waiver highlight cannot be removed on its own.
    ''' </summary>
    Private Sub clearHhcElimWaiver()
        hhcElimWaiverLabel.BackColor = Color.Transparent
        cHhcElimWaiver.BackColor = Color.Transparent
        sHhcElimWaiver.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Marks the nonforfeiture row for the client and then the spouse through the single-call All
    ''' wrapper.
    ''' </summary>
    Private Sub markNonforfeitureSBPBoth()
        markNonforfeitureSBPAll(0)
        markNonforfeitureSBPAll(1)
    End Sub

    Private Sub markNonforfeitureSBPAll(cs As Integer)
        markNonforfeitureSBP(cs)
    End Sub

    ''' <summary>
    ''' The nonforfeiture controls are cNfo and sNfo. The shared label is raised first and the
    ''' chosen control after it, so the control sits on top.
    ''' </summary>
    Private Sub markNonforfeitureSBP(cs As Integer)

        NonforfeitureSBPLabel.BringToFront()
        NonforfeitureSBPLabel.BackColor = Color.Yellow
        If cs = 0 Then
            cNfo.BringToFront()
            cNfo.BackColor = Color.Yellow
        Else
            sNfo.BringToFront()
            sNfo.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Returns the nonforfeiture label and both controls to Transparent, leaving z-order unchanged.
    ''' </summary>
    Private Sub clearNonforfeitureSBP()
        NonforfeitureSBPLabel.BackColor = Color.Transparent
        cNfo.BackColor = Color.Transparent
        sNfo.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' Runs the full survivorship marking for the client (0) and then the spouse (1).
    ''' </summary>
    Private Sub markSpouseSurvivorshipBoth()
        markSpouseSurvivorshipAll(0)
        markSpouseSurvivorshipAll(1)
    End Sub

    ''' <summary>
    ''' Passes the same cs to the None, 7, 8 and 10-year survivorship markers in that order, so all
    ''' four rows are marked for the chosen person.
    ''' </summary>
    Private Sub markSpouseSurvivorshipAll(cs As Integer)
        markSpouseSurvivorshipNone(cs)
        markSpouseSurvivorshipYears7(cs)
        markSpouseSurvivorshipYears8(cs)
        markSpouseSurvivorshipYears10(cs)
    End Sub
#End Region

End Class
