Imports MoLib
Imports DevExpress.XtraEditors
Imports MoDevExpressEditors
Imports DevExpress.XtraGrid.Columns
Imports XO.Controls
Imports MoDevExpressStyler
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports MoORateEngine.Enums

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "producer"
    ''' <summary>
    ''' Stores the discount on scenario cs and mirrors it onto that scenario's checkbox. Only None
    ''' and Percent5 move the checkbox; any other value is still stored while the box keeps its
    ''' state. A cs other than 0 or 1 stores nothing yet still triggers recalc.
    ''' </summary>
    Private Sub setProducerDiscount(cs As Integer, ByVal v As ProducerDiscount)
        init += 1

        Select Case cs
            Case 0
                q(0).ProducerDiscount = v
                If v = ProducerDiscount.None Then
                    cProducerDiscount.Checked = False
                ElseIf v = ProducerDiscount.Percent5 Then
                    cProducerDiscount.Checked = True
                End If

            Case 1
                q(1).ProducerDiscount = v
                If v = ProducerDiscount.None Then
                    sProducerDiscount.Checked = False
                ElseIf v = ProducerDiscount.Percent5 Then
                    sProducerDiscount.Checked = True
                End If
        End Select

        ' init is lowered before recalc, so recalc sees the same count the caller had.
        init -= 1
        recalc()

    End Sub


#End Region

#Region "association"

    ''' <summary>
    ''' Same pattern as setProducerDiscount for the association discount: q(cs) is updated, the
    ''' checkbox follows None or Percent5, then recalc runs.
    ''' </summary>
    Private Sub setAssociationDiscount(cs As Integer, ByVal v As AssociationDiscount)
        init += 1

        Select Case cs
            Case 0
                q(cs).AssociationDiscount = v
                If v = AssociationDiscount.None Then
                    cAssociationDiscount.Checked = False
                ElseIf v = AssociationDiscount.Percent5 Then
                    cAssociationDiscount.Checked = True
                End If

            Case 1
                q(cs).AssociationDiscount = v
                If v = AssociationDiscount.None Then
                    sAssociationDiscount.Checked = False
                ElseIf v = AssociationDiscount.Percent5 Then
                    sAssociationDiscount.Checked = True
                End If
        End Select

        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' Enables the whole association row per column from the first flag and only its second choice
    ''' (index 1) from the second flag. It then reapplies each scenario's stored value so the
    ''' checkboxes match q.
    ''' </summary>
    Private Sub setAssociationDiscountAvailable(pAssociationDiscountNone As Boolean, pAssociationDiscountPercent5 As Boolean)
        For c = 0 To 1
            ui(6).Enabled(c) = pAssociationDiscountNone
            ui(6).Choices(1).Enabled(c) = pAssociationDiscountPercent5
        Next

        Dim av0 As MoORateEngine.Enums.AssociationDiscount = q(0).AssociationDiscount
        Dim av1 As MoORateEngine.Enums.AssociationDiscount = q(1).AssociationDiscount

        ' Held around both calls, so the recalc inside each one runs with init at least one.
        ' recalc therefore runs twice here, once per scenario.
        init += 1
        setAssociationDiscount(0, av0)
        setAssociationDiscount(1, av1)
        init -= 1

    End Sub
#End Region

#Region "common employer"

    ''' <summary>
    ''' Same pattern as the other setters, applied to the common employer discount.
    ''' </summary>
    Private Sub setCommonEmployerDiscount(cs As Integer, ByVal v As CommonEmployerDiscount)
        init += 1

        Select Case cs
            Case 0
                q(cs).CommonEmployerDiscount = v
                If v = CommonEmployerDiscount.None Then
                    cCommonEmployerDiscount.Checked = False
                ElseIf v = CommonEmployerDiscount.Percent5 Then
                    cCommonEmployerDiscount.Checked = True
                End If

            Case 1
                q(cs).CommonEmployerDiscount = v
                If v = CommonEmployerDiscount.None Then
                    sCommonEmployerDiscount.Checked = False
                ElseIf v = CommonEmployerDiscount.Percent5 Then
                    sCommonEmployerDiscount.Checked = True
                End If
        End Select

        init -= 1
        recalc()

    End Sub

    ''' <summary>
    ''' Mirrors setAssociationDiscountAvailable for ui(7) and the common employer discount,
    ''' including the double recalc.
    ''' </summary>
    Private Sub setCommonEmployerDiscountAvailable(pCommonEmployerDiscountNone As Boolean, pCommonEmployerDiscountPercent5 As Boolean)
        For c = 0 To 1
            ui(7).Enabled(c) = pCommonEmployerDiscountNone
            ui(7).Choices(1).Enabled(c) = pCommonEmployerDiscountPercent5
        Next

        Dim av0 As MoORateEngine.Enums.CommonEmployerDiscount = q(0).CommonEmployerDiscount
        Dim av1 As MoORateEngine.Enums.CommonEmployerDiscount = q(1).CommonEmployerDiscount

        init += 1
        setCommonEmployerDiscount(0, av0)
        setCommonEmployerDiscount(1, av1)
        init -= 1
    End Sub
#End Region

    ''' <summary>
    ''' Enables the three discount rows per column and hides the group panel when none apply. It
    ''' then stacks the visible rows top-down, in the order association, producer, common employer,
    ''' with no gaps.
    ''' </summary>
    Private Sub setDiscountsAvailable( _
            pProducerDiscount As Boolean, _
            pAssociationDiscount As Boolean, _
            pCommonEmployerDiscount As Boolean _
        )
        ' Rows are yDelta apart, and grid buttons sit 4 units below their row's label. With DPIY
        ' 1.25 the three values become 21, 31 and 36.
        Dim yDelta As Integer = CInt(17 * DPIY)
        Dim yAssociationDiscount As Integer = CInt(25 * DPIY)
        Dim yAssociationDiscountGridButton As Integer = CInt(29 * DPIY)

        For c = 0 To 1
            ui(8).Enabled(c) = pProducerDiscount
            ui(6).Enabled(c) = pAssociationDiscount
            ui(7).Enabled(c) = pCommonEmployerDiscount
        Next

        ' A grid button for an unavailable discount is unchecked here and hidden below, so a
        ' hidden button is never left checked.
        If pAssociationDiscount = False Then AssociationDiscountGridButton.Checked = False
        If pCommonEmployerDiscount = False Then CommonEmployerDiscountGridButton.Checked = False
        If pProducerDiscount = False Then ProducerDiscountGridButton.Checked = False

        If pProducerDiscount Or pAssociationDiscount Or pCommonEmployerDiscount Then
            DiscountsGroupPanel.Visible = True
        Else
            DiscountsGroupPanel.Visible = False
        End If

        ' yAssociationDiscount and yAssociationDiscountGridButton serve as running positions for
        ' every row, not only association. With DPIY 1, association off and the other two on,
        ' producer lands at 25 (button 29) and common employer at 42 (button 46).
        If pAssociationDiscount Then
            AssociationDiscountGridButton.Top = yAssociationDiscountGridButton
            AssociationDiscountLabel.Top = yAssociationDiscount
            cAssociationDiscount.Top = yAssociationDiscount
            sAssociationDiscount.Top = yAssociationDiscount
            yAssociationDiscount += yDelta
            yAssociationDiscountGridButton += yDelta
        End If

        ' Skipped rows keep their previous Top and are only hidden further down.
        If pProducerDiscount Then
            ProducerDiscountGridButton.Top = yAssociationDiscountGridButton
            ProducerDiscountLabel.Top = yAssociationDiscount
            cProducerDiscount.Top = yAssociationDiscount
            sProducerDiscount.Top = yAssociationDiscount
            yAssociationDiscount += yDelta
            yAssociationDiscountGridButton += yDelta
        End If

        If pCommonEmployerDiscount Then
            CommonEmployerDiscountGridButton.Top = yAssociationDiscountGridButton
            CommonEmployerDiscountLabel.Top = yAssociationDiscount
            cCommonEmployerDiscount.Top = yAssociationDiscount
            sCommonEmployerDiscount.Top = yAssociationDiscount

            yAssociationDiscount += yDelta
            yAssociationDiscountGridButton += yDelta
        End If

        ' Grid buttons need both the discount and gridbuttonsenabled; labels and checkboxes depend
        ' on the discount alone.
        AssociationDiscountGridButton.Visible = pAssociationDiscount And gridbuttonsenabled
        AssociationDiscountLabel.Visible = pAssociationDiscount
        cAssociationDiscount.Visible = pAssociationDiscount
        sAssociationDiscount.Visible = pAssociationDiscount

        ProducerDiscountGridButton.Visible = pProducerDiscount And gridbuttonsenabled
        ProducerDiscountLabel.Visible = pProducerDiscount
        cProducerDiscount.Visible = pProducerDiscount
        sProducerDiscount.Visible = pProducerDiscount

        CommonEmployerDiscountGridButton.Visible = pCommonEmployerDiscount And gridbuttonsenabled
        CommonEmployerDiscountLabel.Visible = pCommonEmployerDiscount
        cCommonEmployerDiscount.Visible = pCommonEmployerDiscount
        sCommonEmployerDiscount.Visible = pCommonEmployerDiscount


    End Sub

End Class
