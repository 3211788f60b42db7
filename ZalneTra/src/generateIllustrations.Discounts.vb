Imports ZalneTra.MoORateEngine

Partial Module generateIllustrations

    ''' <summary>
    ''' Produces one discount's share of the premium saving. It backs up both argument objects, then
    ''' probes each discount by switching it off on the caller's input object, which is changed in
    ''' place. It records a factor for each probe that qualifies and counts it, then runs Calculate
    ''' once with every counted discount removed. The difference between the original modal premium
    ''' and that result is split among the discounts in proportion to their factors. The input is
    ''' restored before returning.
    ''' </summary>
    Public Function getdiscount(input As MoORateEngine.Inputs, output As MoORateEngine.Outputs, whichOne As String) As Decimal
        getdiscount = 0
        Dim backup_outputs As New MoORateEngine.Outputs
        ' Keep the original premium here, because output is reassigned by every probe below and
        ' the original modal is needed for the final difference.
        backup_outputs.Copy(output)

        Dim backup As New MoORateEngine.Inputs
        backup.Copy(input)

        Dim group As Decimal = 0
        Dim rateclass As Decimal = 0
        Dim married As Decimal = 0
        Dim commonemployer As Decimal = 0
        Dim producer As Decimal = 0
        Dim count As Integer = 0

        ' These start as the caller's settings and are switched to the "off" value only when a
        ' probe qualifies, so the final calculation removes just the discounts that were counted.
        Dim tempAssociationDiscount As MoORateEngine.Enums.AssociationDiscount = backup.AssociationDiscount
        Dim tempPartners As MoORateEngine.Enums.Partners = backup.Partners
        Dim tempRateclass As MoORateEngine.Enums.Rateclass = backup.Rateclass
        Dim tempProducerDiscount As MoORateEngine.Enums.ProducerDiscount = backup.ProducerDiscount
        Dim tempCommonEmployerDiscount As MoORateEngine.Enums.CommonEmployerDiscount = backup.CommonEmployerDiscount

        Dim marriedToZero As Boolean = False
        input.AssociationDiscount = Enums.AssociationDiscount.ReallyNone
        output = re.Calculate(input, True) 'without group discount
        ' Each probe restores input from backup right after calculating, so every probe removes
        ' exactly one discount and the caller's object ends unchanged.
        input.Copy(backup)
        If output.Total.Modal <> 0 And Not backup.AssociationDiscount = Enums.AssociationDiscount.None Then
            group = getgroupfactor(backup)
            count += 1
            tempAssociationDiscount = Enums.AssociationDiscount.ReallyNone
        End If
        input.Rateclass = Enums.Rateclass.Select
        output = re.Calculate(input, True) 'without rateclass
        input.Copy(backup)
        ' Only Preferred counts, because getrateclassfactor returns 0 for every other rate class.
        If output.Total.Modal <> 0 And backup.Rateclass = Enums.Rateclass.Preferred Then
            rateclass = getrateclassfactor(backup.Rateclass, backup.State)
            count += 1
            tempRateclass = Enums.Rateclass.Select
        End If
        input.Partners = Enums.Partners.None
        output = re.Calculate(input, True) 'without married
        input.Copy(backup)
        ' This runs even when Partners is already None. In that case getmarriedfactor returns 0,
        ' so the probe adds to count but takes no share.
        If output.Total.Modal <> 0 Then
            married = getmarriedfactor(backup.Partners, backup.State)
            count += 1
            tempPartners = Enums.Partners.None
        End If
        If output.Total.Modal = 0 And Not backup.Partners = Enums.Partners.None Then
            married = getmarriedfactor(backup.Partners, backup.State)
            count += 1
            marriedToZero = True
        End If

        input.ProducerDiscount = Enums.ProducerDiscount.None
        output = re.Calculate(input, False)
        input.Copy(backup)
        If output.Total.Modal <> 0 AndAlso backup.ProducerDiscount = Enums.ProducerDiscount.Percent5 Then
            producer = getproducerdiscountfactor(backup.ProducerDiscount)
            count += 1
            tempProducerDiscount = Enums.ProducerDiscount.None
        End If

        input.CommonEmployerDiscount = Enums.CommonEmployerDiscount.None
        output = re.Calculate(input, False)
        input.Copy(backup)
        If output.Total.Modal <> 0 AndAlso backup.CommonEmployerDiscount = Enums.CommonEmployerDiscount.Percent5 Then
            commonemployer = getcommonemployerdiscountfactor(backup.CommonEmployerDiscount)
            count += 1
            tempCommonEmployerDiscount = Enums.CommonEmployerDiscount.None
        End If

        ' Requiring a nonzero factor sum prevents a division by zero in the share formulas below.
        If count <> 0 And Not (married + rateclass + group + producer + commonemployer = 0) Then
            input.Rateclass = tempRateclass
            input.Partners = tempPartners
            input.AssociationDiscount = tempAssociationDiscount
            input.ProducerDiscount = tempProducerDiscount
            input.CommonEmployerDiscount = tempCommonEmployerDiscount
            output = re.Calculate(input, True) 'with all discounts                
            If marriedToZero Then
                ' The married discount stayed in the final calculation, so dividing by (1 -
                ' married) grosses the premium up to its no-married value. For example, 850 with
                ' married 0.15 gives 850 / 0.85 = 1000.
                output.Total.Modal = RoundToPenny(output.Total.Modal / (1 - married)) 'recalculate modal premium without the married discount
            End If
            input.Copy(backup)
            Select Case whichOne
                Case "married"
                    ' For example, an original modal of 700 against 1000 with all discounts
                    ' removed, with married 0.3 and rateclass 0.15, gives (700 - 1000) * (0.3 /
                    ' 0.45) = -200 for "married" and -100 for "rateclass".
                    getdiscount = RoundToPenny((backup_outputs.Total.Modal - output.Total.Modal) * (married / (married + rateclass + group + producer + commonemployer)))
                Case "group"
                    getdiscount = RoundToPenny((backup_outputs.Total.Modal - output.Total.Modal) * (group / (married + rateclass + group + producer + commonemployer)))
                Case "rateclass"
                    getdiscount = RoundToPenny((backup_outputs.Total.Modal - output.Total.Modal) * (rateclass / (married + rateclass + group + producer + commonemployer)))
                Case "producer"
                    getdiscount = RoundToPenny((backup_outputs.Total.Modal - output.Total.Modal) * (producer / (married + rateclass + group + producer + commonemployer)))
                Case "commonemployer"
                    getdiscount = RoundToPenny((backup_outputs.Total.Modal - output.Total.Modal) * (commonemployer / (married + rateclass + group + producer + commonemployer)))
            End Select
        Else
            getdiscount = 0
        End If
        ' Restore the caller's input to its settings as they were on entry.
        input.Copy(backup)
        output.Copy(backup_outputs)
        backup_outputs = Nothing
        backup = Nothing
    End Function
    Public Function getgroupfactor(input As MoORateEngine.Inputs) As Decimal
        ' This returns 0.05 when association is Percent5. The common employer discount has its own
        ' factor in getcommonemployerdiscountfactor.
        If input.AssociationDiscount = Enums.AssociationDiscount.Percent5 Then
            Return 0.05D
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Only Preferred earns a factor: 0.13 in New York and 0.15 in every other state.
    ''' </summary>
    Public Function getrateclassfactor(rate As MoORateEngine.Enums.Rateclass, state As MoORateEngine.Enums.State) As Decimal
        If rate = Enums.Rateclass.Preferred Then
            If state = Enums.State.New_York Then
                Return 0.13D
            Else
                Return 0.15D
            End If
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' OneInsured gives 0.15 in every state. BothInsured gives 0.25 in New York and 0.3 elsewhere.
    ''' Any other Partners value gives 0.
    ''' </summary>
    Public Function getmarriedfactor(marr As MoORateEngine.Enums.Partners, state As MoORateEngine.Enums.State) As Decimal
        Dim married As Decimal = 0
        Select Case marr
            Case Enums.Partners.OneInsured
                married = 0.15D
            Case Enums.Partners.BothInsured
                If state = Enums.State.New_York Then
                    married = 0.25D
                Else
                    married = 0.3D
                End If
        End Select
        Return married
    End Function
    Private Function getproducerdiscountfactor(producerdiscount As Enums.ProducerDiscount) As Decimal
        Dim prodiscountfactor As Decimal = 0
        If producerdiscount = Enums.ProducerDiscount.Percent5 Then
            prodiscountfactor = 0.05D
        End If
        Return prodiscountfactor
    End Function
    Private Function getcommonemployerdiscountfactor(commempldiscount As Enums.CommonEmployerDiscount) As Decimal
        Dim commonemployerdiscountfactor As Decimal = 0
        If commempldiscount = Enums.CommonEmployerDiscount.Percent5 Then
            commonemployerdiscountfactor = 0.05D
        End If
        Return commonemployerdiscountfactor
    End Function
    ''' <summary>
    ''' Rounds half away from zero. It rounds the magnitude by adding 0.5 cents and truncating, then
    ''' restores the sign. For example, 12.3456 gives Int(1234.56 + 0.5) = 1235, which is 12.35, and
    ''' -12.3456 gives -12.35.
    ''' </summary>
    Private Function RoundToPenny(ByVal d As Decimal) As Decimal
        Dim neg As Decimal
        If d < 0 Then
            neg = -1
            d = d * -1D
        Else
            neg = 1
        End If
        d = Int((d * 100D) + 0.5D) / 100D
        Return (d * neg)
    End Function
End Module
