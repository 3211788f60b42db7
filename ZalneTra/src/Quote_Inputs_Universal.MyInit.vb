Imports MoORateEngine
Imports MoORateEngine.Enums
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Member variables"

#End Region

    Private Sub MyInit()
        Me.SuspendLayout()      'The autoScaleDimension change messes up tab order.
        ' Dividing by 96 gives the scale factor: at 144 DPI it is 1.5, and at 96 DPI it is 1.
        DPIX = Me.CurrentAutoScaleDimensions.Width / 96.0F    'i.e. 120dpi/96 = 1.25
        DPIY = Me.CurrentAutoScaleDimensions.Height / 96.0F   'i.e. 120dpi/96 = 1.25
        ' Each premium box takes the exact size and position of its error picture, so the two sit
        ' on the same spot of the panel.
        cPremium.Size = cPremiumErrorMessage.Size     'This routine is Procustean one size fits all
        cPremium.Location = cPremiumErrorMessage.Location
        sPremium.Size = sPremiumErrorMessage.Size     'This routine is Procustean one size fits all
        sPremium.Location = sPremiumErrorMessage.Location
        tPremium.Size = tPremiumErrorMessage.Size     'This routine is Procustean one size fits all
        tPremium.Location = tPremiumErrorMessage.Location

        ControlTabIndexOrder()   'Force controls to tab in the order I want

        InitUiInputs()

        ' Each slot array gets two fresh objects at indexes 0 and 1, so every one of these arrays
        ' needs at least two elements.
        gq(0) = New Inputs
        gq(1) = New Inputs
        q(0) = New Inputs
        q(1) = New Inputs
        o(0) = New Outputs
        o(1) = New Outputs
        v(0) = New Inputs
        v(1) = New Inputs
        qs(0) = New Inputs
        qs(1) = New Inputs

        'Format the premiums to have zero or blank.

        cPremium.Text = cPremium.Properties.DisplayFormat.GetDisplayText(0)
        ' All three premium boxes start out showing zero as rendered by their own DisplayFormat,
        ' not as a raw string.
        sPremium.Text = sPremium.Properties.DisplayFormat.GetDisplayText(0)
        tPremium.Text = tPremium.Properties.DisplayFormat.GetDisplayText(0)

        For i As Integer = 0 To aMmbItems.Length - 1    'Build MMB list
            ' Entry i is 100 * i + 1500, so index 0 gives 1500 and index 5 gives 2000; only the
            ' array length sets the top value.
            aMmbItems(i) = MMBINC * i + MMBMIN
        Next

        For i As System.Int32 = 0 To aMlbItems.Length - 1    'Build the benefit list

            ' Entry i is 5000 * i + 50000, so index 0 gives 50000 and index 4 gives 70000.
            aMlbItems(i) = MLBINC * i + MLBMIN

        Next

        aHhcPercentItems(0) = Enums.HhcOption.Percent100
        aHhcPercentItems(1) = Enums.HhcOption.Percent75
        aHhcPercentItems(2) = Enums.HhcOption.Percent50
        ' ii starts at -1 so that the first increment stores into index 0.
        Dim ii As Integer = -1
        ' Walks every integer from Inflation.None up to 136 in order and stores each one in the
        ' next slot, including values with no named member. aInflationOrder therefore needs one
        ' slot for each value in that range.
        For inf As Enums.Inflation = Enums.Inflation.None To CType(136, Enums.Inflation)
            ii += 1
            aInflationOrder(ii) = inf
        Next

        ' init is raised by 1000 only around the calls that follow and lowered by the same amount
        ' before returning, so its earlier value comes back.
        init += 1000

        ' Marks the grid dirty so it is built afresh rather than reused.
        NeedToBuildGrid = True
        setStateAvailable()
        setProductAvailable(Enums.Product.Custom)

        ShowHideGrid(False) 'Best to hide it just in case Global variable settings are left on.
        init -= 1000
        Me.ResumeLayout()
    End Sub

End Class
