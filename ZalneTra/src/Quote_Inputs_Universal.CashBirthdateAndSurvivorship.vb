Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region " Cash "
    ''' <summary>
    ''' Rebuilds the cCash and sCash choice lists from the three availability flags and keeps the
    ''' chosen values valid. aCashItems maps each visible list position back to its Cash value: row
    ''' 0 follows cCash and row 1 follows sCash. A stored value still in the list is kept. Otherwise
    ''' a default is applied, inside an init bracket.
    ''' </summary>
    Private Sub setCashAvailable(ByVal pNone As Boolean, ByVal p30 As Boolean, ByVal p40 As Boolean)
        Dim i0 As Integer = -1
        Dim n0 As Boolean
        Dim i1 As Integer = -1
        Dim n1 As Boolean

        ' In Connecticut the None choice is always offered, whatever the caller passed.
        If q(0).State = PrivoVex.Enums.State.Connecticut Then pNone = True

        ' Both rows of ui(27) get the same enabled flags, so the two lists offer the same set of
        ' choices.
        For i As Integer = 0 To 1
            ui(27).Choices(0).Enabled(i) = pNone
            ui(27).Choices(1).Enabled(i) = p30
            ui(27).Choices(2).Enabled(i) = p40
        Next i

        ' The lists are emptied and refilled in a fixed order (None, 30%, 40%), so list positions
        ' match the aCashItems entries written below.
        cCash.Properties.Items.Clear()
        sCash.Properties.Items.Clear()

        ' i0 and i1 start at -1 and are raised before each add, so each ends as the index of the
        ' last item added, or stays -1 if nothing was offered.
        If ui(27).Choices(0).Enabled(0) = True Then
            i0 += 1
            aCashItems(0, i0) = PrivoVex.Enums.Cash.None
            cCash.Properties.Items.Add("None")
        End If

        If ui(27).Choices(0).Enabled(1) = True Then
            i1 += 1
            aCashItems(1, i1) = PrivoVex.Enums.Cash.None
            sCash.Properties.Items.Add("None")
        End If


        ' The 30% label depends on the product and state: Universal gets a plain " 30%",
        ' Connecticut gets a trailing space, and other cases say "(Built-In)".
        If ui(27).Choices(1).Enabled(0) = True Then
            i0 += 1
            aCashItems(0, i0) = PrivoVex.Enums.Cash.Percent30
            Select Case q(0).Product
                Case PrivoVex.Enums.Product.Universal
                    cCash.Properties.Items.Add(" 30%")    ' Leading space makes this item stand out from the others in the list.
                Case Else
                    If q(0).State = PrivoVex.Enums.State.Connecticut Then
                        cCash.Properties.Items.Add(" 30% ")
                    Else
                        cCash.Properties.Items.Add(" 30% (Built-In)")
                    End If
            End Select
        End If

        ' The label variant for this list reads the product from index 1 but the state from index
        ' 0.
        If ui(27).Choices(1).Enabled(1) = True Then
            i1 += 1
            aCashItems(1, i0) = PrivoVex.Enums.Cash.Percent30
            Select Case q(1).Product
                Case PrivoVex.Enums.Product.Universal
                    sCash.Properties.Items.Add(" 30%")
                Case Else
                    If q(0).State = PrivoVex.Enums.State.Connecticut Then
                        sCash.Properties.Items.Add(" 30% ")
                    Else
                        sCash.Properties.Items.Add(" 30% (Built-In)")
                    End If
            End Select
        End If

        If ui(27).Choices(2).Enabled(0) = True Then
            i0 += 1
            aCashItems(0, i0) = PrivoVex.Enums.Cash.Percent40
            Select Case q(0).Product
                Case PrivoVex.Enums.Product.Universal
                    cCash.Properties.Items.Add(" 40%")
                Case Else
                    If q(0).State = PrivoVex.Enums.State.Connecticut Then
                        cCash.Properties.Items.Add(" 40% ")
                    Else
                        cCash.Properties.Items.Add(" 40% (Built-In)")
                    End If
            End Select
        End If

        If ui(27).Choices(2).Enabled(1) = True Then
            i1 += 1
            aCashItems(1, i0) = PrivoVex.Enums.Cash.Percent40
            Select Case q(1).Product
                Case PrivoVex.Enums.Product.Universal
                    sCash.Properties.Items.Add(" 40%")
                Case Else
                    If q(0).State = PrivoVex.Enums.State.Connecticut Then
                        sCash.Properties.Items.Add(" 40% ")
                    Else
                        sCash.Properties.Items.Add(" 40% (Built-In)")
                    End If
            End Select
        End If

        ' n0 and n1 record whether the currently stored Cash value is among the items just
        ' offered; with no items the loops below do not run and both stay False.
        n0 = False
        n1 = False

        For i As Integer = 0 To i0
            If q(0).Cash = aCashItems(0, i) Then n0 = True
        Next i

        For i As Integer = 0 To i1
            If q(1).Cash = aCashItems(1, i) Then n1 = True
        Next i

        ' init is raised while setCash applies the choice and lowered afterwards, bracketing any
        ' change handlers that the selection triggers.
        init += 1
        If n0 = True Then
            setCash(0, q(0).Cash)
        Else
            ' When the stored value is no longer offered, Connecticut defaults to the second list
            ' entry and every other state to the first; in Connecticut the first entry is None
            ' because it is always enabled there.
            If q(0).State = PrivoVex.Enums.State.Connecticut Then
                setCash(0, aCashItems(0, 1))
            Else
                setCash(0, aCashItems(0, 0))
            End If
        End If

        If n1 = True Then
            setCash(1, q(1).Cash)
        Else
            If q(0).State = PrivoVex.Enums.State.Connecticut Then
                setCash(1, aCashItems(1, 1))
            Else
                setCash(1, aCashItems(1, 0))
            End If
        End If
        init -= 1
    End Sub
#End Region

#Region " Saved "
    ''' <summary>
    ''' Whole years from Birthdate to AsOf. The 1/1/1700 default acts as a marker meaning "today",
    ''' because a Date parameter cannot default to Now.
    ''' </summary>
    Private Function GetAge(ByVal Birthdate As Date, Optional ByVal AsOf As Date = #1/1/1700#) As Integer
        Dim intResult As Integer
        Dim intMonthsDifference As Long
        Dim dblAge As Decimal

        If AsOf = #1/1/1700# Then
            AsOf = Date.Now
        End If

        Dim dayBirthdate As Long = DatePart(DateInterval.Day, Birthdate)
        Dim dayCurrent As Long = DatePart(DateInterval.Day, AsOf)
        Dim monthBirthdate As Integer = DatePart(DateInterval.Month, Birthdate)
        Dim monthCurrent As Integer = DatePart(DateInterval.Month, AsOf)

        ' DateDiff by month counts calendar month boundaries and ignores the day. Example: born on
        ' the 15th and measured on the 10th of the same month 480 boundaries later gives 480 / 12
        ' = 40, and the same-month check below lowers it to 39.
        intMonthsDifference = DateDiff(DateInterval.Month, Birthdate, AsOf) 'get months between birth and asOfDate
        dblAge = intMonthsDifference / 12  'the number of years between both dates

        ' Math.Floor drops partial years, so 485 months gives 40.
        intResult = Convert.ToInt32(Math.Floor(dblAge))  'round down to the nearest integer

        'At this point, ensure that we actually should be considered one full year older...
        '***if the month is the same and the birthday has not come yet, then subtract a year from the difference***
        If monthBirthdate = monthCurrent AndAlso dayCurrent < dayBirthdate Then
            intResult -= 1
        End If

        Return intResult
    End Function
    ''' <summary>
    ''' Stores the saved-age flag for index cs and mirrors it on that side's checkbox under an init
    ''' bracket. It then calls recalc(), so every caller of this method triggers a recalculation.
    ''' </summary>
    Private Sub setBirthdayLast30Days(ByVal cs As Integer, ByVal v As PrivoVex.Enums.BirthdayLast30Days)
        init += 1
        Select Case cs
            Case 0
                q(0).BirthdayLast30Days = v
                Select Case v
                    Case PrivoVex.Enums.BirthdayLast30Days.None
                        cBirthdayLast30Days.Checked = False
                    Case PrivoVex.Enums.BirthdayLast30Days.Yes
                        cBirthdayLast30Days.Checked = True
                End Select
            Case 1
                q(1).BirthdayLast30Days = v
                Select Case v
                    Case PrivoVex.Enums.BirthdayLast30Days.None
                        sBirthdayLast30Days.Checked = False
                    Case PrivoVex.Enums.BirthdayLast30Days.Yes
                        sBirthdayLast30Days.Checked = True
                End Select
        End Select
        init -= 1

        ' recalc() runs after init has been lowered again, so it sees the counter at the caller's
        ' level.
        recalc()
    End Sub
    ''' <summary>
    ''' True when the birthday's month and day fall on any day from 30 days ago through today,
    ''' inclusive (31 days checked). Empty input, or text that does not convert to a Date, gives
    ''' False because the exception is swallowed.
    ''' </summary>
    Private Function hadBirthdayInLast30Days(ByVal bday As String) As Boolean
        Dim b As Boolean = False
        Dim a As Integer = 0
        If bday Is Nothing OrElse bday.Trim = "" Then Return False
        Try
            Dim birthdate As Date = bday
            a = GetAge(birthdate)
            Dim compareDate As Date = Now.Date
            ' Only dates are compared, so the time of day from Now plays no part.
            Dim thirtyDaysAgo As Date = DateAdd(DateInterval.Day, -30, compareDate).Date
            ' A 29 February birthday is moved to 28 February so that it can match in years without
            ' a 29th.
            If (birthdate.Month = 2) And (birthdate.Day = 29) Then birthdate = DateAdd(DateInterval.Day, -1, birthdate)
            ' Steps one day at a time from thirtyDaysAgo to today and stops at the first month/day
            ' match.
            While Not b AndAlso thirtyDaysAgo <= compareDate.Date
                If (thirtyDaysAgo.Month = birthdate.Month) And (thirtyDaysAgo.Day = birthdate.Day) Then
                    b = True
                End If
                thirtyDaysAgo = DateAdd(DateInterval.Day, 1, thirtyDaysAgo)
            End While
        Catch ex As Exception

        End Try
        Return b
    End Function
    ''' <summary>
    ''' Days from the most recent birthday to today: 0 on the birthday itself, and -1 for empty or
    ''' unconvertible input.
    ''' </summary>
    Private Function daysSinceLastBirthday(ByVal bday As String) As Integer
        Dim a As Integer = 0
        Dim daysSince As Integer = -1
        If bday Is Nothing OrElse bday.Trim = "" Then Return daysSince
        Try
            Dim birthdate As Date = bday
            a = GetAge(birthdate)
            Dim compareDate As Date = Now.Date
            If (birthdate.Month = 2) And (birthdate.Day = 29) Then birthdate = DateAdd(DateInterval.Day, -1, birthdate)
            ' The counter moves from -1 to 0 only after conversion succeeds, so a conversion
            ' failure still returns -1.
            daysSince += 1
            ' Walks backwards from today until the birthday's month/day is reached. Example:
            ' birthday on the 1st of a month and today the 5th gives four steps, so the result is
            ' 4. With 29 February moved to the 28th, a match within a year is certain.
            While Not ((compareDate.Month = birthdate.Month) And (compareDate.Day = birthdate.Day))
                daysSince += 1
                compareDate = DateAdd(DateInterval.Day, -1, compareDate)
            End While
        Catch ex As Exception

        End Try
        Return daysSince
    End Function
    ''' <summary>
    ''' Current age as text, or "" when the birthdate is empty or cannot be converted.
    ''' </summary>
    Private Function getCurrentAge(ByVal bday As String) As String
        Dim result As String = ""
        If bday Is Nothing OrElse bday.Trim = "" Then Return result
        Try
            Dim birthdate As Date = bday
            result = GetAge(birthdate).ToString
        Catch ex As Exception

        End Try
        Return result
    End Function
    ''' <summary>
    ''' The pre-birthday "Saved" age: one less than the current age while the birthday is inside the
    ''' 30-day window, otherwise the current age; "" on empty or bad input.
    ''' </summary>
    Private Function getCurrentAge30DaysAgo(ByVal bday As String) As String
        Dim result As String = ""
        If bday Is Nothing OrElse bday.Trim = "" Then Return result
        Try
            Dim birthdate As Date = bday
            Dim a As Integer = GetAge(birthdate)
            If hadBirthdayInLast30Days(bday) Then
                result = (a - 1).ToString
            Else
                result = a.ToString
            End If
        Catch ex As Exception

        End Try
        Return result
    End Function
    ''' <summary>
    ''' Shows the current age in the side's AgeAttained box, then sets the saved flag and the age to
    ''' quote from the 30-day window. Example: current age 64 with a birthday 10 days ago sets the
    ''' flag to Yes and quotes age 63.
    ''' </summary>
    Private Sub BirthdayLast30DaysValidate(ByVal cs As Integer, ByVal bday As String)

        Dim sb As String = getCurrentAge(bday)

        Select Case cs
            Case 0
                cAgeAttained.Text = sb
            Case 1
                sAgeAttained.Text = sb
        End Select

        ' An empty result means there is no usable birthdate. The flag is cleared and the age is
        ' left as it was.
        If sb <> "" Then
            If hadBirthdayInLast30Days(bday) Then
                setBirthdayLast30Days(cs, PrivoVex.Enums.BirthdayLast30Days.Yes)
                ' CInt is safe here because a non-empty result always comes from
                ' GetAge(...).ToString.
                setAge(cs, CInt(sb) - 1)
            Else
                setBirthdayLast30Days(cs, PrivoVex.Enums.BirthdayLast30Days.None)
                setAge(cs, CInt(sb))
            End If
        Else
            setBirthdayLast30Days(cs, PrivoVex.Enums.BirthdayLast30Days.None)
        End If

    End Sub
    ''' <summary>
    ''' Tooltip title with today's age, the saved age and the days remaining, where days remaining
    ''' is 30 minus the days since the last birthday.
    ''' </summary>
    Private Function getSavedTextTitle(ByVal bday As String) As String
        Dim s30 As String = getCurrentAge30DaysAgo(bday)
        Dim scur As String = getCurrentAge(bday)
        Dim n As Integer = 30 - daysSinceLastBirthday(bday)
        Return "Today: " & scur & "   Saved: " & s30 & "   Days Left: " & n
    End Function
    ''' <summary>
    ''' Tooltip body explaining how long the saved age can still be quoted. It returns "" when n
    ''' falls outside 0..30.
    ''' </summary>
    Private Function getSavedText(ByVal bday As String) As String
        Dim s30 As String = getCurrentAge30DaysAgo(bday)
        Dim scur As String = getCurrentAge(bday)
        Dim n As Integer = 30 - daysSinceLastBirthday(bday)

        Dim savedText As String = ""
        ' n exceeds 30 only when daysSinceLastBirthday returned -1 (no usable date), and n is
        ' negative once the birthday is more than 30 days past.
        If n > 30 Or n < 0 Then Return ""

        ' 0 and 1 get their own wording ("last day", "one day left"); larger counts use the
        ' number.
        Select Case n
            Case 0
                savedText += "This is the last day to quote the client's pre-birthday, ""Saved"" age of " & s30 & "." & vbCrLf
                savedText += "After today, the client's current age of " & scur & " must be quoted."
            Case 1
                savedText += "There is one day left to quote the client's pre-birthday, ""Saved"" age of " & s30 & "." & vbCrLf
                savedText += "After tomorrow, the client's current age of " & scur & " must be quoted."
            Case Else
                savedText += "There are " & n.ToString & " days left to quote the client's pre-birthday, ""Saved"" age of " & s30 & "." & vbCrLf
                savedText += "After " & n.ToString & " days from now, the client's current age of " & scur & " must be quoted."
        End Select

        Return savedText
    End Function
    ''' <summary>
    ''' Shows each side's saved indicator and tooltip when that side's flag is Yes, and shows the
    ''' shared Saved label and image when either indicator is showing.
    ''' </summary>
    Private Sub checkSavedImage()
        Dim showSaved As Boolean = False
        If q(0).BirthdayLast30Days = PrivoVex.Enums.BirthdayLast30Days.Yes Then
            showSaved = True
            cSavedImage.Visible = True
            cSavedImage.ToolTipTitle = getSavedTextTitle(q(0).Birthdate)
            cSavedImage.ToolTip = getSavedText(q(0).Birthdate)
        Else
            cSavedImage.Visible = False
            cSavedImage.ToolTipTitle = ""
            cSavedImage.ToolTip = ""
        End If
        ' The index 1 indicator is shown only when qt is QuoteType.Two; otherwise it is hidden
        ' even if its flag is Yes.
        If q(1).BirthdayLast30Days = PrivoVex.Enums.BirthdayLast30Days.Yes And qt = PrivoVex.Enums.QuoteType.Two Then
            showSaved = True
            sSavedImage.Visible = True
            sSavedImage.ToolTipTitle = getSavedTextTitle(q(1).Birthdate)
            sSavedImage.ToolTip = getSavedText(q(1).Birthdate)
        Else
            sSavedImage.Visible = False
            sSavedImage.ToolTipTitle = ""
            sSavedImage.ToolTip = ""
        End If
        If showSaved Then
            tSavedLabel.Visible = True
            tSavedImage.Visible = True
            SavedLabel.Visible = True
        Else
            tSavedLabel.Visible = False
            tSavedImage.Visible = False
            SavedLabel.Visible = False
        End If
    End Sub
#End Region

#Region " Birthday Textbox Methods "
    ''' <summary>
    ''' Greys out the editor text when it is empty or holds the "Optional" placeholder, and shows
    ''' real input in black.
    ''' </summary>
    Private Sub checkBirthdateTextColor(ByVal sender As Object)
      Dim bte As DevExpress.XtraEditors.ButtonEdit = CType(sender, DevExpress.XtraEditors.ButtonEdit)

      If bte.Text Is Nothing OrElse Trim(bte.Text) = "" OrElse bte.Text = "Optional" Then
         bte.ForeColor = Color.Silver
      Else
         bte.ForeColor = Color.Black
      End If

   End Sub

   ''' <summary>
   ''' Shared by both birthdate editors; the colour is updated on every edit.
   ''' </summary>
   Private Sub cBirthdate_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles sBirthdate.EditValueChanging, cBirthdate.EditValueChanging
      checkBirthdateTextColor(sender)
    End Sub
    ''' <summary>
    ''' Selecting everything on Enter and on GotFocus lets a typed value replace the old one,
    ''' whether focus came by keyboard or mouse.
    ''' </summary>
    Private Sub cBirthdate_Enter(sender As Object, e As System.EventArgs) Handles sBirthdate.Enter, cBirthdate.Enter
        CType(sender, DevExpress.XtraEditors.ButtonEdit).SelectAll()
    End Sub
    Private Sub cBirthdate_GotFocus(sender As Object, e As System.EventArgs) Handles sBirthdate.GotFocus, cBirthdate.GotFocus
        CType(sender, DevExpress.XtraEditors.ButtonEdit).SelectAll()
    End Sub

    ''' <summary>
    ''' Accepts three kinds of input: blank or "Optional" clears the birthdate, a one- or two-digit
    ''' number from Minage to Maxage is taken as an age, and anything else must convert to a date.
    ''' The control's Tag (0 or 1) chooses which side is updated.
    ''' </summary>
    Private Sub cBirthdate_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles sBirthdate.Validating, cBirthdate.Validating

        With CType(sender, DevExpress.XtraEditors.ButtonEdit)
            If .Text Is Nothing OrElse .Text.Trim = "" OrElse .Text.Trim = "Optional" Then
                .Text = Nothing
                ' Clearing here leaves the saved flag alone; the Validated handler then stores the
                ' empty text and clears the flag.
                Select Case CInt(CType(sender, Control).Tag)
                    Case 0
                        q(0).Birthdate = Nothing
                    Case 1
                        q(1).Birthdate = Nothing
                End Select
                e.Cancel = False
                Exit Sub
            End If


            Dim t As String = .Text.Trim
            Try

                ' Non-numeric text makes CInt throw, which the empty Catch absorbs, so such text
                ' falls through to the date conversion below. A number outside Minage..Maxage also
                ' falls through and then fails as a date.
                If Len(t) <= 2 AndAlso CInt(t) >= Minage AndAlso CInt(t) <= Maxage Then
                    .Text = ""
                    Select Case CInt(CType(sender, Control).Tag)
                        Case 0
                            setAge(0, CInt(t))
                        Case 1
                            setAge(1, CInt(t))
                    End Select
                    e.Cancel = False
                    Exit Sub
                End If
            Catch ex As Exception

            End Try

            Try
                ' A birthdate less than a year before today, or in the future, yields an age of 0
                ' or below and is moved back 100 years. The text is then rewritten in short date
                ' format so later parsing sees a normal date.
                Dim bd As Date = CDate(.Text)
                e.Cancel = False
                ' Set year(s) to previous century if birthdate is within one year of current date, or in future.
                If CInt(getCurrentAge(bd.ToShortDateString)) <= 0 Then bd = bd.AddYears(-100)
                .Text = bd.ToShortDateString
            Catch ex As Exception
                ' Setting e.Cancel keeps focus in the editor until a valid birthdate, an age or
                ' blank is entered.
                .ErrorText = "Please enter a valid birthdate."
                e.Cancel = True
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Runs only after Validating succeeds. It stores the text as the birthdate, and
    ''' BirthdayLast30DaysValidate then derives the age attained, the saved flag and the quoted age
    ''' from it.
    ''' </summary>
    Private Sub cBirthdate_Validated(sender As Object, e As System.EventArgs) Handles cBirthdate.Validated
        init += 1
        q(0).Birthdate = cBirthdate.Text
        BirthdayLast30DaysValidate(0, cBirthdate.Text)
        init -= 1
        ' The closing recalc() runs with init back at its prior level, after all the dependent
        ' fields are set.
        recalc()
    End Sub

    ''' <summary>
    ''' Same sequence as the other birthdate editor, for index 1.
    ''' </summary>
    Private Sub sBirthdate_Validated(sender As Object, e As System.EventArgs) Handles sBirthdate.Validated
        init += 1
        q(1).Birthdate = sBirthdate.Text
        BirthdayLast30DaysValidate(1, sBirthdate.Text)
        init -= 1
        recalc()
    End Sub


    ''' <summary>
    ''' Programmatic birthdate entry: updates the stored value and the editor text, then re-derives
    ''' age and saved flag. No recalc() is issued here beyond the one in setBirthdayLast30Days.
    ''' </summary>
    Private Sub setBirthdate(ByVal cs As Integer, ByVal v As String)
        init += 1
        Select Case cs
            Case 0
                q(0).Birthdate = v
                cBirthdate.Text = v
                BirthdayLast30DaysValidate(0, v)
            Case 1
                q(1).Birthdate = v
                sBirthdate.Text = v
                BirthdayLast30DaysValidate(1, v)
        End Select
        init -= 1
    End Sub
#End Region

#Region " Inflation "
    ''' <summary>
    ''' Copies the stored inflation type, term and option of both sides onto their radio buttons and
    ''' trackbars. Enum values without a matching case leave those controls untouched.
    ''' </summary>
    Private Sub syncInflationTypeTermOption()
        Dim c_InflationType As PrivoVex.Enums.InflationType = q(0).InflationType
        Dim s_InflationType As PrivoVex.Enums.InflationType = q(1).InflationType
        Dim c_InflationTerm As PrivoVex.Enums.InflationTerm = q(0).InflationTerm
        Dim s_InflationTerm As PrivoVex.Enums.InflationTerm = q(1).InflationTerm
        Dim c_InflationOption As PrivoVex.Enums.InflationOption = q(0).InflationOption
        Dim s_InflationOption As PrivoVex.Enums.InflationOption = q(1).InflationOption

        ' The control updates below fire their change handlers, so they are bracketed by init.
        init += 1
        Select Case c_InflationType
            Case PrivoVex.Enums.InflationType.Buyup
                cInflationTypeBuyup.Checked = True
            Case PrivoVex.Enums.InflationType.NonBuyup
                cInflationTypeNonBuyup.Checked = True
        End Select
        Select Case s_InflationType
            Case PrivoVex.Enums.InflationType.Buyup
                sInflationTypeBuyup.Checked = True
            Case PrivoVex.Enums.InflationType.NonBuyup
                sInflationTypeNonBuyup.Checked = True
        End Select
        Select Case c_InflationTerm
            Case PrivoVex.Enums.InflationTerm.None
                cInflationTermNone.Checked = True
            Case PrivoVex.Enums.InflationTerm.Lifetime
                cInflationTermLifetime.Checked = True
            Case PrivoVex.Enums.InflationTerm.Years20
                cInflationTermYears20.Checked = True
            Case PrivoVex.Enums.InflationTerm.Years15
                cInflationTermYears15.Checked = True
            Case PrivoVex.Enums.InflationTerm.Years10
                cInflationTermYears10.Checked = True
        End Select
        Select Case s_InflationTerm
            Case PrivoVex.Enums.InflationTerm.None
                sInflationTermNone.Checked = True
            Case PrivoVex.Enums.InflationTerm.Lifetime
                sInflationTermLifetime.Checked = True
            Case PrivoVex.Enums.InflationTerm.Years20
                sInflationTermYears20.Checked = True
            Case PrivoVex.Enums.InflationTerm.Years15
                sInflationTermYears15.Checked = True
            Case PrivoVex.Enums.InflationTerm.Years10
                sInflationTermYears10.Checked = True
        End Select

        ' The trackbar position is one less than the option's integer value, so an option of 1
        ' puts the slider at 0.
        cInflationTrackbar.Value = CInt(c_InflationOption) - 1
        sInflationTrackbar.Value = CInt(s_InflationOption) - 1

        init -= 1
    End Sub

    ''' <summary>
    ''' A change on this side also sets index 1 to the same inflation through setInflation before
    ''' the controls are resynced. A change on the other side, handled below, does not flow back.
    ''' </summary>
    Private Sub cInflation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cInflation.SelectedIndexChanged
        init += 1
        q(0).Inflation = aInflationItems(0, cInflation.SelectedIndex)
        ' setInflation for index 1 runs before syncInflationTypeTermOption, so the sync reads the
        ' copied value for both sides.
        setInflation(1, q(0).Inflation)
        syncInflationTypeTermOption()
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' aInflationItems row 1 maps the selected list index back to the stored value.
    ''' </summary>
    Private Sub sInflation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sInflation.SelectedIndexChanged
        init += 1
        q(1).Inflation = aInflationItems(1, sInflation.SelectedIndex)
        syncInflationTypeTermOption()
        init -= 1
        recalc()
    End Sub

#End Region

#Region " Saved Checkbox "
    ''' <summary>
    ''' Manual override of the saved flag. It does not call setAge, so the quoted age stays as last
    ''' set until the birthdate is validated again.
    ''' </summary>
    Private Sub cBirthdayLast30Days_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cBirthdayLast30Days.CheckedChanged
        init += 1
        If cBirthdayLast30Days.Checked Then
            q(0).BirthdayLast30Days = PrivoVex.Enums.BirthdayLast30Days.Yes
        Else
            q(0).BirthdayLast30Days = PrivoVex.Enums.BirthdayLast30Days.None
        End If
        init -= 1
        recalc()
    End Sub
    ''' <summary>
    ''' Same override for index 1.
    ''' </summary>
    Private Sub sBirthdayLast30Days_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles sBirthdayLast30Days.CheckedChanged
        init += 1
        If sBirthdayLast30Days.Checked Then
            q(1).BirthdayLast30Days = PrivoVex.Enums.BirthdayLast30Days.Yes
        Else
            q(1).BirthdayLast30Days = PrivoVex.Enums.BirthdayLast30Days.None
        End If
        init -= 1
        recalc()
    End Sub
#End Region

#Region " Spouse Survivorship Term Option "
    ''' <summary>
    ''' Checking this box makes sure a term is chosen, defaulting to the 10-year box and Days3600.
    ''' Unchecking sets None on both sides and clears every term box. Every change is mirrored to
    ''' the other side through setSurvivorship.
    ''' </summary>
    Private Sub cSpouseSurvivorship_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSpouseSurvivorship.CheckedChanged
        If cSpouseSurvivorship.Checked Then
            init += 1
            ' When a year box checks this box programmatically, that box is already checked, so
            ' the default below is skipped and the chosen term stays.
            If cSpouseSurvivorshipYears7.Checked = False And _
               cSpouseSurvivorshipYears8.Checked = False And _
               cSpouseSurvivorshipYears10.Checked = False Then
                ' Checking the 10-year box fires its own handler, which stores Days3600 as well;
                ' setting the main box there causes no further change because it is already
                ' checked.
                cSpouseSurvivorshipYears10.Checked = True
                q(0).Survivorship = PrivoVex.Enums.Survivorship.Days3600
                setSurvivorship(1, PrivoVex.Enums.Survivorship.Days3600)
            End If
            init -= 1
            recalc()
        Else
            init += 1
            q(0).Survivorship = PrivoVex.Enums.Survivorship.None
            setSurvivorship(1, PrivoVex.Enums.Survivorship.None)
            ' Unchecking the term boxes fires their handlers, but those act only when Checked is
            ' True, so they do nothing here.
            cSpouseSurvivorshipYears7.Checked = False
            cSpouseSurvivorshipYears8.Checked = False
            cSpouseSurvivorshipYears10.Checked = False
            init -= 1
            recalc()
        End If
    End Sub
    ''' <summary>
    ''' Picking a term stores its day count on both sides (Days2520 for this box) and checks the
    ''' main box so the two stay consistent.
    ''' </summary>
    Private Sub cSpouseSurvivorshipYears7_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSpouseSurvivorshipYears7.CheckedChanged
        If cSpouseSurvivorshipYears7.Checked Then
            init += 1
            q(0).Survivorship = PrivoVex.Enums.Survivorship.Days2520
            setSurvivorship(1, PrivoVex.Enums.Survivorship.Days2520)
            cSpouseSurvivorship.Checked = True
            init -= 1
            recalc()
        End If
    End Sub
    ''' <summary>
    ''' Same as the 7-year box, with Days2880.
    ''' </summary>
    Private Sub cSpouseSurvivorshipYears8_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSpouseSurvivorshipYears8.CheckedChanged
        If cSpouseSurvivorshipYears8.Checked Then
            init += 1
            q(0).Survivorship = PrivoVex.Enums.Survivorship.Days2880
            setSurvivorship(1, PrivoVex.Enums.Survivorship.Days2880)
            cSpouseSurvivorship.Checked = True
            init -= 1
            recalc()
        End If
    End Sub
    ''' <summary>
    ''' Same as the 7-year box, with Days3600, matching the default used when the main box is
    ''' checked without a term.
    ''' </summary>
    Private Sub cSpouseSurvivorshipYears10_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSpouseSurvivorshipYears10.CheckedChanged
        If cSpouseSurvivorshipYears10.Checked Then
            init += 1
            q(0).Survivorship = PrivoVex.Enums.Survivorship.Days3600
            setSurvivorship(1, PrivoVex.Enums.Survivorship.Days3600)
            cSpouseSurvivorship.Checked = True
            init -= 1
            recalc()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the cSpouseSurvivorship logic for index 1; each change is copied to index 0
    ''' through setSurvivorship.
    ''' </summary>
    Private Sub sSpouseSurvivorship_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSpouseSurvivorship.CheckedChanged
        If sSpouseSurvivorship.Checked Then
            init += 1
            If sSpouseSurvivorshipYears7.Checked = False And _
               sSpouseSurvivorshipYears8.Checked = False And _
               sSpouseSurvivorshipYears10.Checked = False Then
                sSpouseSurvivorshipYears10.Checked = True
                q(1).Survivorship = PrivoVex.Enums.Survivorship.Days3600
                setSurvivorship(0, PrivoVex.Enums.Survivorship.Days3600)
            End If
            init -= 1
            recalc()
        Else
            init += 1
            q(1).Survivorship = PrivoVex.Enums.Survivorship.None
            setSurvivorship(0, PrivoVex.Enums.Survivorship.None)
            sSpouseSurvivorshipYears7.Checked = False
            sSpouseSurvivorshipYears8.Checked = False
            sSpouseSurvivorshipYears10.Checked = False
            init -= 1
            recalc()
        End If
    End Sub
    ''' <summary>
    ''' Stores Days2520 on both sides and checks sSpouseSurvivorship.
    ''' </summary>
    Private Sub sSpouseSurvivorshipYears7_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSpouseSurvivorshipYears7.CheckedChanged
        If sSpouseSurvivorshipYears7.Checked Then
            init += 1
            q(1).Survivorship = PrivoVex.Enums.Survivorship.Days2520
            setSurvivorship(0, PrivoVex.Enums.Survivorship.Days2520)
            sSpouseSurvivorship.Checked = True
            init -= 1
            recalc()
        End If
    End Sub
    ''' <summary>
    ''' Stores Days2880 on both sides and checks sSpouseSurvivorship.
    ''' </summary>
    Private Sub sSpouseSurvivorshipYears8_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSpouseSurvivorshipYears8.CheckedChanged
        If sSpouseSurvivorshipYears8.Checked Then
            init += 1
            q(1).Survivorship = PrivoVex.Enums.Survivorship.Days2880
            setSurvivorship(0, PrivoVex.Enums.Survivorship.Days2880)
            sSpouseSurvivorship.Checked = True
            init -= 1
            recalc()
        End If
    End Sub
    ''' <summary>
    ''' Stores Days3600 on both sides and checks sSpouseSurvivorship.
    ''' </summary>
    Private Sub sSpouseSurvivorshipYears10_CheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSpouseSurvivorshipYears10.CheckedChanged
        If sSpouseSurvivorshipYears10.Checked Then
            init += 1
            q(1).Survivorship = PrivoVex.Enums.Survivorship.Days3600
            setSurvivorship(0, PrivoVex.Enums.Survivorship.Days3600)
            sSpouseSurvivorship.Checked = True
            init -= 1
            recalc()
        End If
    End Sub
#End Region

End Class
