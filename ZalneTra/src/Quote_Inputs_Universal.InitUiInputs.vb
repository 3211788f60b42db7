Imports DevExpress.XtraPivotGrid

Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Calls ui.Add once for every key from 0 through 33, each key exactly once but not in numeric
    ''' order. Most keys then get a GridButton and a list of Choices. After that, TotalField is
    ''' formatted, each key's PivotField is set up, and InGrid and InGridBaseWeight are cleared for
    ''' every key. Other code should identify an input by its key number, not by its place here:
    ''' State, for example, is key 4 but is added second.
    ''' </summary>
    Private Sub InitUiInputs()

        ' Key 0 comes first. In every Choices.Add call below, the second argument repeats the key
        ' just passed to ui.Add. Copying a block to add another input means changing that argument
        ' as well as the key.
        ui.Add(0, "Client", "Client", True)
        ui(0).GridButton = ClientGridButton
        ui(0).Choices.Add(0, 0, "Client1", "Client1", True)
        ui(0).Choices.Add(1, 0, "Client2", "Client2", True)

        ' States.GetNames is read once. Each state's choice id is its position in the returned
        ' array, so the first name gets 0 and the second gets 1, and an empty array adds no state
        ' choices at all.
        Dim stateNames() As String = States.GetNames()
        ui.Add(4, "State", "Application State", True)
        ' i is counted by hand beside the For Each. Later it becomes the loop variable of the age,
        ' MMB and MLB loops, and each of those resets it with its own For.
        Dim i As Integer = 0
        For Each state As String In stateNames
            ' Every state is added with False as the last argument, as are ages 0 to 29, ages 80
            ' to 87 and the 1 Year period. Every other choice in this method passes True.
            ui(4).Choices.Add(i, 4, stateNames(i), stateNames(i), False)
            i += 1
        Next

        ' Product ids are given explicitly, so they do not follow the order of the calls: Custom
        ' is added second with id 2, and Secure third with id 1. Keys 4, 29, 32 and 33 are the
        ' only ones never given a GridButton.
        ui.Add(29, "Product", "Product", True)
        ui(29).Choices.Add(0, 29, "Universal", "Universal", True)
        ui(29).Choices.Add(2, 29, "Custom", "Custom", True)

        ui(29).Choices.Add(1, 29, "Secure", "Secure", True)
        ui(29).Choices.Add(4, 29, "Custom WISE", "Custom WISE", True)
        ui(29).Choices.Add(3, 29, "Secure WISE", "Secure WISE", True)

        ui.Add(5, "Partners", "Partners", True)
        ui(5).GridButton = PartnersGridButton
        ' Partner ids follow the order listed: 0 is both insured, 1 is one insured and 2 is
        ' Single.
        ui(5).Choices.Add(0, 5, "Partners, Both Insured", "Partners, Both Insured", True)
        ui(5).Choices.Add(1, 5, "Partners, One Insured", "Partners, One Insured", True)
        ui(5).Choices.Add(2, 5, "Single", "Single", True)

        ui.Add(1, "Age", "Age", True)
        ui(1).GridButton = AgeGridButton
        ' Each age uses the age itself as its id, so id 65 carries the text "65". The three loops
        ' cover 0 to 29, Minage to Maxage, and 80 to 87, and only the middle range passes True.
        For i = 0 To 29
            ui(1).Choices.Add(i, 1, i.ToString, i.ToString, False)
        Next
        For i = Minage To Maxage
            ui(1).Choices.Add(i, 1, i.ToString, i.ToString, True)
        Next
        For i = 80 To 87
            ui(1).Choices.Add(i, 1, i.ToString, i.ToString, False)
        Next

        ' Birthdate (key 33) gets neither a GridButton nor any choices. The next key, 32, gets the
        ' None/Yes pair but no GridButton.
        ui.Add(33, "Birthdate", "Birthdate", True)
        ui.Add(32, "Birday Last 30 Days", "Birthday Last 30 Days", True)
        ui(32).Choices.Add(0, 32, "None", "None", True)
        ui(32).Choices.Add(1, 32, "Yes", "Yes", True)

        ' Sex ids start at 1, not 0: Male is 1 and Female is 2.
        ui.Add(9, "Sex", "Sex", True)
        ui(9).GridButton = SexGridButton
        ui(9).Choices.Add(1, 9, "Male", "Male", True)
        ui(9).Choices.Add(2, 9, "Female", "Female", True)

        ui.Add(10, "Rate Class", "Rate Class", True)
        ui(10).GridButton = RateclassGridButton
        ' Rate class ids follow the listed order, from Preferred at 0 to Class II at 3.
        ui(10).Choices.Add(0, 10, "Preferred", "Preferred", True)
        ui(10).Choices.Add(1, 10, "Select", "Select", True)
        ui(10).Choices.Add(2, 10, "Class I", "Class I", True)
        ui(10).Choices.Add(3, 10, "Class II", "Class II", True)

        ui.Add(2, "MMB", "Maximum Monthly Benefit", True)
        ui(2).GridButton = MaximumBenefitsMmbGridButton
        ' The id is the amount's distance above MMBMIN divided by 100, whatever the step MMBINC
        ' is. So MMBMIN gets id 0 and MMBMIN + 200 gets id 2. Format gives both strings a dollar
        ' sign and grouping, so 1500 shows as "$ 1,500" where the culture groups digits with
        ' commas.
        For i = MMBMIN To MMBMAX Step MMBINC
            ui(2).Choices.Add(CInt((i - MMBMIN) / 100), 2, Format(i, "$ #,##0"), Format(i, "$ #,##0"), True)
        Next

        ui.Add(3, "MLB", "Policy Limit", True)
        ui(3).GridButton = MlbGridButton
        ' Same scheme with 5000 as the divisor: MLBMIN gets id 0 and MLBMIN + 15000 gets id 3.
        ' CInt rounds the quotient to a whole number.
        For i = MLBMIN To MLBMAX Step MLBINC
            ui(3).Choices.Add(CInt((i - MLBMIN) / 5000), 3, Format(i, "$ #,##0"), Format(i, "$ #,##0"), True)
        Next

        ui.Add(12, "Period", "Benefit Period", True)
        ui(12).GridButton = BenefitGridButton
        ' Benefit period ids equal the number of years, 1 to 6. "Use MLB" takes id 0 even though
        ' it is added last.
        ui(12).Choices.Add(1, 12, "1 Year", "1 Year", False)
        ui(12).Choices.Add(2, 12, "2 Years", "2 Years", True)
        ui(12).Choices.Add(3, 12, "3 Years", "3 Years", True)
        ui(12).Choices.Add(4, 12, "4 Years", "4 Years", True)
        ui(12).Choices.Add(5, 12, "5 Years", "5 Years", True)
        ui(12).Choices.Add(6, 12, "6 Years", "6 Years", True)
        ui(12).Choices.Add(0, 12, "Use MLB", "Use MLB", True)

        ui.Add(13, "Elim", "Elimination Period", True)
        ui(13).GridButton = ElimGridButton
        ' Elimination ids are positions, not day counts: id 4 is 180 Days and id 5 is 365 Days.
        ui(13).Choices.Add(0, 13, "0 Days", "0 Days", True)
        ui(13).Choices.Add(1, 13, "30 Days", "30 Days", True)
        ui(13).Choices.Add(2, 13, "60 Days", "60 Days", True)
        ui(13).Choices.Add(3, 13, "90 Days", "90 Days", True)
        ui(13).Choices.Add(4, 13, "180 Days", "180 Days", True)
        ui(13).Choices.Add(5, 13, "365 Days", "365 Days", True)

        ' Keys 15, 16 and 17 split inflation into type, term and rate. Key 14 below lists every
        ' combination as a single choice.
        ui.Add(15, "Inflation Type", "Inflation Type", True)
        ui(15).GridButton = InflationTypeGridButton
        ui(15).Choices.Add(1, 15, "BuyUp", "BuyUp", True)
        ui(15).Choices.Add(2, 15, "NonBuyUp", "NonBuyUp", True)

        ui.Add(16, "Inflation Term", "Inflation Term", True)
        ui(16).GridButton = InflationTermGridButton
        ' Term ids run 1 for Lifetime, 2 for 20 Years, 3 for 15 Years and 4 for 10 Years, with 0
        ' for None.
        ui(16).Choices.Add(0, 16, "None", "None", True)
        ui(16).Choices.Add(1, 16, "Lifetime", "Lifetime", True)
        ui(16).Choices.Add(2, 16, "20 Years", "20 Years", True)
        ui(16).Choices.Add(3, 16, "15 Years", "15 Years", True)
        ui(16).Choices.Add(4, 16, "10 Years", "10 Years", True)

        ui.Add(17, "Inflation Option", "Inflation Option", True)
        ui(17).GridButton = InflationOptionGridButton
        ' Option ids rise with the rate in 0.25% steps: id 1 is 1.00% and id 17 is 5.00%. The rate
        ' is therefore 0.75% + 0.25% × id, so id 9 gives 3.00%.
        ui(17).Choices.Add(1, 17, "1.00%", "1.00%", True)
        ui(17).Choices.Add(2, 17, "1.25%", "1.25%", True)
        ui(17).Choices.Add(3, 17, "1.50%", "1.50%", True)
        ui(17).Choices.Add(4, 17, "1.75%", "1.75%", True)
        ui(17).Choices.Add(5, 17, "2.00%", "2.00%", True)
        ui(17).Choices.Add(6, 17, "2.25%", "2.25%", True)
        ui(17).Choices.Add(7, 17, "2.50%", "2.50%", True)
        ui(17).Choices.Add(8, 17, "2.75%", "2.75%", True)
        ui(17).Choices.Add(9, 17, "3.00%", "3.00%", True)
        ui(17).Choices.Add(10, 17, "3.25%", "3.25%", True)
        ui(17).Choices.Add(11, 17, "3.50%", "3.50%", True)
        ui(17).Choices.Add(12, 17, "3.75%", "3.75%", True)
        ui(17).Choices.Add(13, 17, "4.00%", "4.00%", True)
        ui(17).Choices.Add(14, 17, "4.25%", "4.25%", True)
        ui(17).Choices.Add(15, 17, "4.50%", "4.50%", True)
        ui(17).Choices.Add(16, 17, "4.75%", "4.75%", True)
        ui(17).Choices.Add(17, 17, "5.00%", "5.00%", True)

        ui.Add(14, "Inflation", "Inflation Protection Options", True)
        ui(14).GridButton = InflationGridButton
        ' Ids run from 0 to 136, with 0 as None. After it come eight blocks of 17 ids, each
        ' running from 5.00% down to 1.00% in 0.25% steps. The block order is Buy-Up Lifetime, 20,
        ' 15 and 10 Years, then No Buy-Up in the same order. Block b, counting from 0, starts at 1
        ' + 17 × b.
        ui(14).Choices.Add(0, 14, "  None", "  None", True)
        ui(14).Choices.Add(1, 14, "  5.00% - Lifetime", "  5.00% - Lifetime         ", True)
        ui(14).Choices.Add(2, 14, "  4.75% - Lifetime (Buy-Up)", "  4.75% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(3, 14, "  4.50% - Lifetime (Buy-Up)", "  4.50% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(4, 14, "  4.25% - Lifetime (Buy-Up)", "  4.25% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(5, 14, "  4.00% - Lifetime (Buy-Up)", "  4.00% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(6, 14, "  3.75% - Lifetime (Buy-Up)", "  3.75% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(7, 14, "  3.50% - Lifetime (Buy-Up)", "  3.50% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(8, 14, "  3.25% - Lifetime (Buy-Up)", "  3.25% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(9, 14, "  3.00% - Lifetime (Buy-Up)", "  3.00% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(10, 14, "  2.75% - Lifetime (Buy-Up)", "  2.75% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(11, 14, "  2.50% - Lifetime (Buy-Up)", "  2.50% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(12, 14, "  2.25% - Lifetime (Buy-Up)", "  2.25% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(13, 14, "  2.00% - Lifetime (Buy-Up)", "  2.00% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(14, 14, "  1.75% - Lifetime (Buy-Up)", "  1.75% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(15, 14, "  1.50% - Lifetime (Buy-Up)", "  1.50% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(16, 14, "  1.25% - Lifetime (Buy-Up)", "  1.25% - Lifetime (Buy-Up)", True)
        ui(14).Choices.Add(17, 14, "  1.00% - Lifetime (Buy-Up)", "  1.00% - Lifetime (Buy-Up)", True)

        ' Second Buy-Up block, starting at 1 + 17 × 1 = 18.
        ui(14).Choices.Add(18, 14, "  5.00% - 20 Years (Buy-Up)", "  5.00% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(19, 14, "  4.75% - 20 Years (Buy-Up)", "  4.75% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(20, 14, "  4.50% - 20 Years (Buy-Up)", "  4.50% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(21, 14, "  4.25% - 20 Years (Buy-Up)", "  4.25% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(22, 14, "  4.00% - 20 Years (Buy-Up)", "  4.00% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(23, 14, "  3.75% - 20 Years (Buy-Up)", "  3.75% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(24, 14, "  3.50% - 20 Years (Buy-Up)", "  3.50% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(25, 14, "  3.25% - 20 Years (Buy-Up)", "  3.25% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(26, 14, "  3.00% - 20 Years (Buy-Up)", "  3.00% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(27, 14, "  2.75% - 20 Years (Buy-Up)", "  2.75% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(28, 14, "  2.50% - 20 Years (Buy-Up)", "  2.50% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(29, 14, "  2.25% - 20 Years (Buy-Up)", "  2.25% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(30, 14, "  2.00% - 20 Years (Buy-Up)", "  2.00% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(31, 14, "  1.75% - 20 Years (Buy-Up)", "  1.75% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(32, 14, "  1.50% - 20 Years (Buy-Up)", "  1.50% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(33, 14, "  1.25% - 20 Years (Buy-Up)", "  1.25% - 20 Years (Buy-Up)", True)
        ui(14).Choices.Add(34, 14, "  1.00% - 20 Years (Buy-Up)", "  1.00% - 20 Years (Buy-Up)", True)

        ' These ids line up with keys 15, 16 and 17. With type t (1 or 2), term m (1 to 4) and
        ' option o (1 to 17), the id here is 1 + 17 × ((t − 1) × 4 + m − 1) + (17 − o). For BuyUp
        ' (t 1), 15 Years (m 3) and 3.00% (o 9) that is 1 + 34 + 8 = 43, the entry below for 3.00%
        ' - 15 Years (Buy-Up).
        ui(14).Choices.Add(35, 14, "  5.00% - 15 Years (Buy-Up)", "  5.00% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(36, 14, "  4.75% - 15 Years (Buy-Up)", "  4.75% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(37, 14, "  4.50% - 15 Years (Buy-Up)", "  4.50% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(38, 14, "  4.25% - 15 Years (Buy-Up)", "  4.25% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(39, 14, "  4.00% - 15 Years (Buy-Up)", "  4.00% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(40, 14, "  3.75% - 15 Years (Buy-Up)", "  3.75% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(41, 14, "  3.50% - 15 Years (Buy-Up)", "  3.50% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(42, 14, "  3.25% - 15 Years (Buy-Up)", "  3.25% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(43, 14, "  3.00% - 15 Years (Buy-Up)", "  3.00% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(44, 14, "  2.75% - 15 Years (Buy-Up)", "  2.75% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(45, 14, "  2.50% - 15 Years (Buy-Up)", "  2.50% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(46, 14, "  2.25% - 15 Years (Buy-Up)", "  2.25% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(47, 14, "  2.00% - 15 Years (Buy-Up)", "  2.00% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(48, 14, "  1.75% - 15 Years (Buy-Up)", "  1.75% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(49, 14, "  1.50% - 15 Years (Buy-Up)", "  1.50% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(50, 14, "  1.25% - 15 Years (Buy-Up)", "  1.25% - 15 Years (Buy-Up)", True)
        ui(14).Choices.Add(51, 14, "  1.00% - 15 Years (Buy-Up)", "  1.00% - 15 Years (Buy-Up)", True)

        ui(14).Choices.Add(52, 14, "  5.00% - 10 Years (Buy-Up)", "  5.00% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(53, 14, "  4.75% - 10 Years (Buy-Up)", "  4.75% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(54, 14, "  4.50% - 10 Years (Buy-Up)", "  4.50% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(55, 14, "  4.25% - 10 Years (Buy-Up)", "  4.25% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(56, 14, "  4.00% - 10 Years (Buy-Up)", "  4.00% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(57, 14, "  3.75% - 10 Years (Buy-Up)", "  3.75% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(58, 14, "  3.50% - 10 Years (Buy-Up)", "  3.50% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(59, 14, "  3.25% - 10 Years (Buy-Up)", "  3.25% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(60, 14, "  3.00% - 10 Years (Buy-Up)", "  3.00% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(61, 14, "  2.75% - 10 Years (Buy-Up)", "  2.75% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(62, 14, "  2.50% - 10 Years (Buy-Up)", "  2.50% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(63, 14, "  2.25% - 10 Years (Buy-Up)", "  2.25% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(64, 14, "  2.00% - 10 Years (Buy-Up)", "  2.00% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(65, 14, "  1.75% - 10 Years (Buy-Up)", "  1.75% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(66, 14, "  1.50% - 10 Years (Buy-Up)", "  1.50% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(67, 14, "  1.25% - 10 Years (Buy-Up)", "  1.25% - 10 Years (Buy-Up)", True)
        ui(14).Choices.Add(68, 14, "  1.00% - 10 Years (Buy-Up)", "  1.00% - 10 Years (Buy-Up)", True)

        ' The No Buy-Up half starts at block 4, so its first id is 1 + 17 × 4 = 69. Under the
        ' formula this is t = 2, m = 1, o = 17.
        ui(14).Choices.Add(69, 14, "  5% - Lifetime (No Buy-Up)", "  5% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(70, 14, "  4.75% - Lifetime (No Buy-Up)", "  4.75% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(71, 14, "  4.50% - Lifetime (No Buy-Up)", "  4.50% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(72, 14, "  4.25% - Lifetime (No Buy-Up)", "  4.25% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(73, 14, "  4% - Lifetime (No Buy-Up)", "  4% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(74, 14, "  3.75% - Lifetime (No Buy-Up)", "  3.75% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(75, 14, "  3.50% - Lifetime (No Buy-Up)", "  3.50% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(76, 14, "  3.25% - Lifetime (No Buy-Up)", "  3.25% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(77, 14, "  3% - Lifetime (No Buy-Up)", "  3% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(78, 14, "  2.75% - Lifetime (No Buy-Up)", "  2.75% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(79, 14, "  2.50% - Lifetime (No Buy-Up)", "  2.50% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(80, 14, "  2.25% - Lifetime (No Buy-Up)", "  2.25% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(81, 14, "  2.00% - Lifetime (No Buy-Up)", "  2.00% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(82, 14, "  1.75% - Lifetime (No Buy-Up)", "  1.75% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(83, 14, "  1.50% - Lifetime (No Buy-Up)", "  1.50% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(84, 14, "  1.25% - Lifetime (No Buy-Up)", "  1.25% - Lifetime (No Buy-Up)", True)
        ui(14).Choices.Add(85, 14, "  1.00% - Lifetime (No Buy-Up)", "  1.00% - Lifetime (No Buy-Up)", True)

        ui(14).Choices.Add(86, 14, "  5% - 20 Years (No Buy-Up)", "  5% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(87, 14, "  4.75% - 20 Years (No Buy-Up)", "  4.75% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(88, 14, "  4.50% - 20 Years (No Buy-Up)", "  4.50% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(89, 14, "  4.25% - 20 Years (No Buy-Up)", "  4.25% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(90, 14, "  4.00% - 20 Years (No Buy-Up)", "  4.00% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(91, 14, "  3.75% - 20 Years (No Buy-Up)", "  3.75% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(92, 14, "  3.50% - 20 Years (No Buy-Up)", "  3.50% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(93, 14, "  3.25% - 20 Years (No Buy-Up)", "  3.25% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(94, 14, "  3% - 20 Years (No Buy-Up)", "  3% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(95, 14, "  2.75% - 20 Years (No Buy-Up)", "  2.75% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(96, 14, "  2.50% - 20 Years (No Buy-Up)", "  2.50% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(97, 14, "  2.25% - 20 Years (No Buy-Up)", "  2.25% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(98, 14, "  2.00% - 20 Years (No Buy-Up)", "  2.00% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(99, 14, "  1.75% - 20 Years (No Buy-Up)", "  1.75% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(100, 14, "  1.50% - 20 Years (No Buy-Up)", "  1.50% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(101, 14, "  1.25% - 20 Years (No Buy-Up)", "  1.25% - 20 Years (No Buy-Up)", True)
        ui(14).Choices.Add(102, 14, "  1.00% - 20 Years (No Buy-Up)", "  1.00% - 20 Years (No Buy-Up)", True)

        ui(14).Choices.Add(103, 14, "  5.00% - 15 Years (No Buy-Up)", "  5.00% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(104, 14, "  4.75% - 15 Years (No Buy-Up)", "  4.75% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(105, 14, "  4.50% - 15 Years (No Buy-Up)", "  4.50% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(106, 14, "  4.25% - 15 Years (No Buy-Up)", "  4.25% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(107, 14, "  4.00% - 15 Years (No Buy-Up)", "  4.00% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(108, 14, "  3.75% - 15 Years (No Buy-Up)", "  3.75% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(109, 14, "  3.50% - 15 Years (No Buy-Up)", "  3.50% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(110, 14, "  3.25% - 15 Years (No Buy-Up)", "  3.25% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(111, 14, "  3.00% - 15 Years (No Buy-Up)", "  3.00% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(112, 14, "  2.75% - 15 Years (No Buy-Up)", "  2.75% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(113, 14, "  2.50% - 15 Years (No Buy-Up)", "  2.50% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(114, 14, "  2.25% - 15 Years (No Buy-Up)", "  2.25% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(115, 14, "  2.00% - 15 Years (No Buy-Up)", "  2.00% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(116, 14, "  1.75% - 15 Years (No Buy-Up)", "  1.75% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(117, 14, "  1.50% - 15 Years (No Buy-Up)", "  1.50% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(118, 14, "  1.25% - 15 Years (No Buy-Up)", "  1.25% - 15 Years (No Buy-Up)", True)
        ui(14).Choices.Add(119, 14, "  1.00% - 15 Years (No Buy-Up)", "  1.00% - 15 Years (No Buy-Up)", True)

        ' The last block starts at 1 + 17 × 7 = 120 and ends at 136, the highest id under key 14.
        ui(14).Choices.Add(120, 14, "  5.00% - 10 Years (No Buy-Up)", "  5.00% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(121, 14, "  4.75% - 10 Years (No Buy-Up)", "  4.75% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(122, 14, "  4.50% - 10 Years (No Buy-Up)", "  4.50% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(123, 14, "  4.25% - 10 Years (No Buy-Up)", "  4.25% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(124, 14, "  4.00% - 10 Years (No Buy-Up)", "  4.00% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(125, 14, "  3.75% - 10 Years (No Buy-Up)", "  3.75% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(126, 14, "  3.50% - 10 Years (No Buy-Up)", "  3.50% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(127, 14, "  3.25% - 10 Years (No Buy-Up)", "  3.25% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(128, 14, "  3.00% - 10 Years (No Buy-Up)", "  3.00% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(129, 14, "  2.75% - 10 Years (No Buy-Up)", "  2.75% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(130, 14, "  2.50% - 10 Years (No Buy-Up)", "  2.50% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(131, 14, "  2.25% - 10 Years (No Buy-Up)", "  2.25% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(132, 14, "  2.00% - 10 Years (No Buy-Up)", "  2.00% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(133, 14, "  1.75% - 10 Years (No Buy-Up)", "  1.75% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(134, 14, "  1.50% - 10 Years (No Buy-Up)", "  1.50% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(135, 14, "  1.25% - 10 Years (No Buy-Up)", "  1.25% - 10 Years (No Buy-Up)", True)
        ui(14).Choices.Add(136, 14, "  1.00% - 10 Years (No Buy-Up)", "  1.00% - 10 Years (No Buy-Up)", True)

        ui.Add(24, "200% Professional HHC", "200% Professional HHC", True)
        ui(24).GridButton = HhcProfessionalGridButton
        ' Each of the yes/no riders (keys 24, 18, 31, 28, 23, 19 and 30) uses 0 for None and 1 for
        ' Yes.
        ui(24).Choices.Add(0, 24, "None", "None", True)
        ui(24).Choices.Add(1, 24, "Yes", "Yes", True)

        ui.Add(18, "HHC Elim Waiver", "Waiver of HHC Elimination", True)
        ui(18).GridButton = HhcElimWaiverGridButton
        ui(18).Choices.Add(0, 18, "None", "None", True)
        ui(18).Choices.Add(1, 18, "Yes", "Yes", True)

        ui.Add(26, "ALF%", "Assisted Living Facility Reduction", True)
        ui(26).GridButton = AlfGridButton
        ' ALF% ids count down the percentage: id 0 is 100% and id 5 is 50%, so a larger id means a
        ' smaller share. The steps are uneven: 80, 75, 70, 60, then 50.
        ui(26).Choices.Add(0, 26, "100%", "100%", True)
        ui(26).Choices.Add(1, 26, "80%", "80%", True)
        ui(26).Choices.Add(2, 26, "75%", "75%", True)
        ui(26).Choices.Add(3, 26, "70%", "70%", True)
        ui(26).Choices.Add(4, 26, "60%", "60%", True)
        ui(26).Choices.Add(5, 26, "50%", "50%", True)

        ui.Add(25, "HHC%", "Home Health Care Reduction", True)
        ui(25).GridButton = HhcGridButton
        ' HHC% has its own id scale. Id 1 is 75% here, while under key 26 id 1 is 80%, so the two
        ' reductions cannot share an id-to-percent table.
        ui(25).Choices.Add(0, 25, "100%", "100%", True)
        ui(25).Choices.Add(1, 25, "75%", "75%", True)
        ui(25).Choices.Add(2, 25, "50%", "50%", True)

        ui.Add(27, "Cash%", "Cash Benefit", True)
        ui(27).GridButton = CashGridButton
        ' Cash% uses id 0 for None and ids 1 and 2 for 30% and 40%.
        ui(27).Choices.Add(0, 27, "None", "None", True)
        ui(27).Choices.Add(1, 27, "30%", "30%", True)
        ui(27).Choices.Add(2, 27, "40%", "40%", True)

        ui.Add(31, "Joint Waiver of Premium", "Joint Waiver of Premium Benefit", True)
        ui(31).GridButton = SpouseWaiverGridButton
        ui(31).Choices.Add(0, 31, "None", "None", True)
        ui(31).Choices.Add(1, 31, "Yes", "Yes", True)

        ui.Add(28, "Shared Care Benefit", "Shared Care Benefit", True)
        ui(28).GridButton = SpouseSharedGridButton
        ui(28).Choices.Add(0, 28, "None", "None", True)
        ui(28).Choices.Add(1, 28, "Yes", "Yes", True)

        ui.Add(23, "Security Benefit", "Security Benefit", True)
        ui(23).GridButton = SpouseSecurityGridButton
        ui(23).Choices.Add(0, 23, "None", "None", True)
        ui(23).Choices.Add(1, 23, "Yes", "Yes", True)

        ui.Add(20, "Survivorship Benefit", "Survivorship Benefit", True)
        ui(20).GridButton = SpouseSurvivorshipGridButton
        ui(20).Choices.Add(0, 20, "None", "None", True)
        ' Survivorship ids are positions: id 3 is 10 Years, not 3 years.
        ui(20).Choices.Add(1, 20, "7 Years", "7 Years", True)
        ui(20).Choices.Add(2, 20, "8 Years", "8 Years", True)
        ui(20).Choices.Add(3, 20, "10 Years", "10 Years", True)

        ui.Add(19, "Nonforfeiture SBP", "Nonforfeiture - Shortened Benefit Period", True)
        ui(19).GridButton = NonforfeitureSBPGridButton
        ui(19).Choices.Add(0, 19, "None", "None", True)
        ui(19).Choices.Add(1, 19, "Yes", "Yes", True)

        ui.Add(30, "Partnership", "Partnership", True)
        ui(30).GridButton = PartnershipGridButton
        ui(30).Choices.Add(0, 30, "None", "None", True)
        ui(30).Choices.Add(1, 30, "Yes", "Yes", True)

        ui.Add(21, "ROP", "Return of Premium", True)
        ui(21).GridButton = RopGridButton
        ' ROP keeps 0 for None. Ids 1 to 3 name three different return choices rather than amounts
        ' on one scale.
        ui(21).Choices.Add(0, 21, "None", "None", True)
        ui(21).Choices.Add(1, 21, "Before Age 65", "Before Age 65", True)
        ui(21).Choices.Add(2, 21, "3 x MMB", "3 x MMB", True)
        ui(21).Choices.Add(3, 21, "Less Claims", "Less Claims", True)

        ui.Add(22, "Pay Period", "Pay Period", True)
        ui(22).GridButton = LpoGridButton
        ' Pay Period ids again differ from the call order. 10 Pay is added second with id 2 and 20
        ' Pay third with id 1, so the first three calls give ids 0, 2 and 1.
        ui(22).Choices.Add(0, 22, "Lifetime", "Lifetime", True)
        ui(22).Choices.Add(2, 22, "10 Pay", "10 Pay", True)
        ui(22).Choices.Add(1, 22, "20 Pay", "20 Pay", True)
        ui(22).Choices.Add(3, 22, "Pay To 65", "Pay To 65", True)
        ui(22).Choices.Add(4, 22, "Single Pay", "Single Pay", True)

        ui.Add(11, "Mode", "Mode", True)
        ui(11).GridButton = ModeGridButton
        ' Mode ids 0 to 3 run from Annual to Monthly, in rising number of payments a year: 1, 2, 4
        ' and 12.
        ui(11).Choices.Add(0, 11, "Annual", "Annual", True)
        ui(11).Choices.Add(1, 11, "Semi-Annual", "Semi-Annual", True)
        ui(11).Choices.Add(2, 11, "Quarterly", "Quarterly", True)
        ui(11).Choices.Add(3, 11, "Monthly", "Monthly", True)

        ui.Add(6, "Association", "Association Discount", True)
        ui(6).GridButton = AssociationDiscountGridButton
        ' Keys 6, 7 and 8 each hold only None as id 0 and a 5% choice as id 1.
        ui(6).Choices.Add(0, 6, "None", "None", True)
        ui(6).Choices.Add(1, 6, "Association 5%", "Association 5%", True)

        ui.Add(7, "Employer", "Common Employer Discount", True)
        ui(7).GridButton = CommonEmployerDiscountGridButton
        ui(7).Choices.Add(0, 7, "None", "None", True)
        ui(7).Choices.Add(1, 7, "Employer 5%", "Employer 5%", True)

        ui.Add(8, "Producer", "Producer Discount", True)
        ui(8).GridButton = ProducerDiscountGridButton
        ui(8).Choices.Add(0, 8, "None", "None", True)
        ui(8).Choices.Add(1, 8, "Producer 5%", "Producer 5%", True)

        ' TotalField is allowed only in the data area and sums the Premium column. Each cell
        ' therefore shows the total premium of the rows that fall under it, and the row and column
        ' fields set up in the loop below decide how those rows are split.
        TotalField.AllowedAreas = PivotGridAllowedAreas.DataArea
        TotalField.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        TotalField.Caption = "Premium"
        TotalField.FieldName = "Premium"
        TotalField.Name = "TotalField"
        TotalField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        TotalField.MinWidth = 100
        ' "n2" gives two decimals with group separators, so 1234.5 shows as 1,234.50. The same
        ' format is set for cells, total cells, values and total values, so every premium figure
        ' looks alike.
        TotalField.CellFormat.FormatString = "n2"
        TotalField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        TotalField.TotalCellFormat.FormatString = "n2"
        TotalField.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        TotalField.TotalValueFormat.FormatString = "n2"
        TotalField.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        TotalField.ValueFormat.FormatString = "n2"
        TotalField.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        TotalField.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.None

        ' This loop stops at ui.Max − 1, while the loop further down runs to ui.Max, so the key at
        ' ui.Max gets no PivotField settings here. Keys 0 to 33 were all added above with no gaps,
        ' so each step lands on an added key as long as ui.Min and ui.Max lie in that range.
        For i = ui.Min To ui.Max - 1
            ' Input fields may move between the row and column areas but not into the data area,
            ' which TotalField holds. Every one starts in the row area.
            ui(i).PivotField.Field.AllowedAreas = PivotGridAllowedAreas.RowArea Or PivotGridAllowedAreas.ColumnArea
            ui(i).PivotField.Field.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            ui(i).PivotField.Field.Caption = ui(i).LabelText
            ' FieldName is set to LabelText, so the pivot data source needs a column with exactly
            ' that name for each key. Two keys with the same LabelText would bind to the same
            ' column.
            ui(i).PivotField.Field.FieldName = ui(i).LabelText
            ' The name is LabelText with a fixed prefix, so a LabelText of Mode gives
            ' PivotFieldNameMode.
            ui(i).PivotField.Field.Name = "PivotFieldName" & ui(i).LabelText
            ' The sort column is LabelText with "Sort" appended, so a LabelText of Mode points at
            ' a column named ModeSort.
            ui(i).PivotField.Field.SortBySummaryInfo.FieldName = ui(i).LabelText & "Sort"
            ui(i).PivotField.Field.MinWidth = 60
            ' With SortMode None, field values are not sorted as text. Sorting as text would put
            ' "$ 10,000" before "$ 2,000" among the formatted amounts.
            ui(i).PivotField.Field.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.None
        Next

        ' This loop runs from ui.Min to ui.Max inclusive. Every key, the one at ui.Max included,
        ' leaves this method with InGrid False and InGridBaseWeight 0.
        For j As Integer = ui.Min To ui.Max
            ui(j).InGrid = False
            ui(j).InGridBaseWeight = 0
        Next


        'disabled 1 year benefit period
        ui(12).Choices(1).Enabled(0) = False
        ' Enabled is indexed, and both index 0 and index 1 are set to False. These lines run after
        ' every choice has been added, so Choices(1) under key 12 already exists when they are
        ' reached.
        ui(12).Choices(1).Enabled(1) = False

    End Sub

End Class
