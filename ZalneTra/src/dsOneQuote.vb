Partial Public Class dsOneQuote
    Inherits Global.System.Data.DataSet
    
    Partial Public Class quotePageRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor, so a break on a missing
        ''' premium lands in the calling code instead. The same pair of attributes sits on every
        ''' property in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_quarterly_premium() As Decimal
            Get
                ' The Try covers only the read and the cast. Any other exception passes through
                ' unwrapped, such as DeletedRowInaccessibleException when the row has been
                ' deleted.
                Try 
                    ' The DataRow indexer returns the current value as Object, and CType unboxes
                    ' it to Decimal. A stored 125.50D comes back as 125.50D, because nothing here
                    ' rounds, scales or formats it.
                    Return CType(Me(Me.tablequotePage.combined_quarterly_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' A column holding DBNull.Value cannot be cast to Decimal, so the cast raises
                    ' InvalidCastException. That exception is rethrown as StrongTypingException,
                    ' which names the column and table and keeps the original as InnerException. A
                    ' caller that wants to show a missing premium as blank must test the column
                    ' for DBNull before reading this property.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_quarterly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer runs the row's normal change path. The value
                ' is checked against the column's type and constraints, and column-change events
                ' fire. An attached, unchanged row becomes Modified. Because the parameter is
                ' Decimal, this setter can never store DBNull; clearing the value needs the
                ' indexer itself.
                Me(Me.tablequotePage.combined_quarterly_premiumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as the quarterly premium; only the column differs. Renaming a schedule
        ''' means changing three things together: the column reference, the property name and the
        ''' column name inside the error message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_monthly_premium() As Decimal
            Get
                Try 
                    ' A column left at DBNull comes through the exception below, not as zero. The
                    ' getter returns 0D only when zero was actually stored.
                    Return CType(Me(Me.tablequotePage.combined_monthly_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed, so a caller that parses it is bound to the exact
                    ' column name spelled here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_monthly_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0D stores a real zero, which later reads back without error. This
                ' differs from a column that was never filled.
                Me(Me.tablequotePage.combined_monthly_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_pay_9_payments_premium() As Decimal
            Get
                Try 
                    ' For the nine-payment schedule the amount is returned exactly as stored. For
                    ' example, 58.33D stays 58.33D; nothing multiplies it by the number of
                    ' payments or divides it among them.
                    Return CType(Me(Me.tablequotePage.combined_pay_9_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals joined with &, which form one
                    ' continuous sentence ending in "is DBNull.". Only the wrapped exception text
                    ' depends on this split.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_pay_9_payments_premium' in table 'quotePage' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Each schedule column is set on its own. Writing the nine-payment figure changes
                ' no other schedule column, so a caller that changes the premium must update every
                ' schedule it shows.
                Me(Me.tablequotePage.combined_pay_9_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_pay_10_payments_premium() As Decimal
            Get
                Try 
                    ' Same Decimal read as the other schedule columns. Only DBNull or a
                    ' non-numeric stored object takes the error branch; any Decimal, including a
                    ' negative one, is returned as is.
                    Return CType(Me(Me.tablequotePage.combined_pay_10_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The wrapped exception tells a report reader which schedule was empty. A
                    ' quote that offers only some schedules will throw here for the others unless
                    ' the caller checks for DBNull first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_pay_10_payments_premium' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Assigning goes through the same row change path as the quarterly setter, so an
                ' open edit on the row, or a constraint on the table, applies here too.
                Me(Me.tablequotePage.combined_pay_10_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_pay_11_payments_premium() As Decimal
            Get
                Try 
                    ' Reads the eleven-payment figure with the same cast. The try block exists
                    ' only to turn a DBNull cast failure into StrongTypingException.
                    Return CType(Me(Me.tablequotePage.combined_pay_11_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_pay_11_payments_premium' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Setting this column before the row is added to its table changes only the
                ' detached row's values; row state tracking begins once the row belongs to the
                ' table.
                Me(Me.tablequotePage.combined_pay_11_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_pay_24_payments_premium() As Decimal
            Get
                Try 
                    ' The twenty-four-payment column follows the same read rule. A caller looping
                    ' over the schedule properties stops at the first empty one, since each read
                    ' of DBNull throws.
                    Return CType(Me(Me.tablequotePage.combined_pay_24_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_pay_24_payments_premium' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Stores the value unchanged; nothing here checks that it matches the other
                ' schedules or the combined quarterly and monthly figures.
                Me(Me.tablequotePage.combined_pay_24_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_pay_26_payments_premium() As Decimal
            Get
                Try 
                    ' Same unboxing read for the twenty-six-payment schedule. A stored 45.10D
                    ' returns 45.10D.
                    Return CType(Me(Me.tablequotePage.combined_pay_26_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_pay_26_payments_premium' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' As with the other schedule setters, the written Decimal replaces the current
                ' value, while the row keeps its original version until AcceptChanges is called on
                ' the row or its table.
                Me(Me.tablequotePage.combined_pay_26_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_pay_52_payments_premium() As Decimal
            Get
                Try 
                    ' The fifty-two-payment column is the last schedule column and reads the same
                    ' way; an empty value raises StrongTypingException with its own column name.
                    Return CType(Me(Me.tablequotePage.combined_pay_52_payments_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_pay_52_payments_premium' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' A write here raises the table's column-change events, so any handler attached to
                ' the table sees this schedule change just as it sees the others.
                Me(Me.tablequotePage.combined_pay_52_payments_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quoteName() As String
            Get
                ' Unlike its neighbours, this getter has no Try. A failed cast reaches the caller
                ' as a plain InvalidCastException, not StrongTypingException, so a caller that
                ' catches only StrongTypingException around the quote name will not catch it.
                Return CType(Me(Me.tablequotePage.quoteNameColumn),String)
            End Get
            Set
                ' The string goes through the same row change path as the premiums. If the column
                ' sets MaxLength or disallows DBNull, that rule is enforced at this point with an
                ' exception.
                Me(Me.tablequotePage.quoteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disclaimer_footer_3() As String
            Get
                ' Unlike quoteName, the disclaimer read is wrapped, so an empty footer reports as
                ' StrongTypingException.
                Try 
                    ' CType returns the stored string itself. An empty string is a valid value and
                    ' does not throw; only DBNull takes the error branch.
                    Return CType(Me(Me.tablequotePage.disclaimer_footer_3Column),String)
                Catch e As Global.System.InvalidCastException
                    ' A caller that prints the footer only when present must check the column for
                    ' DBNull first. Otherwise this exception ends the page build.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disclaimer_footer_3' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                ' The footer text is stored as given, with no trimming or length handling in this
                ' setter.
                Me(Me.tablequotePage.disclaimer_footer_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_inflation_protection_premium() As Decimal
            Get
                ' The first insured person's rider premiums start here. Each one is a separate
                ' Decimal column with the same read, wrap and write pattern, and the second
                ' insured person's riders repeat them column for column.
                Try 
                    ' The value returned is the rider's own stored premium. It is not added to, or
                    ' taken from, any schedule premium in this row.
                    Return CType(Me(Me.tablequotePage.client_1_inflation_protection_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The two joined literals form one message naming
                    ' 'client_1_inflation_protection_premium'. The client number in that text is
                    ' how a reader tells the two insured people apart when a value is missing.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_inflation_protection_premium' in table 'quotePage' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Writing one client's rider premium leaves the matching client_2 column and the
                ' combined column unchanged.
                Me(Me.tablequotePage.client_1_inflation_protection_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_nonforfeiture_premium() As Decimal
            Get
                Try 
                    ' For example, when this column holds DBNull.Value the cast fails and the
                    ' caller receives StrongTypingException with the message "The value for column
                    ' 'client_1_nonforfeiture_premium' in table 'quotePage' is DBNull.".
                    Return CType(Me(Me.tablequotePage.client_1_nonforfeiture_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_nonforfeiture_premium' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_nonforfeiture_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_waiver_of_elimination_premium() As Decimal
            Get
                Try 
                    ' Same read pattern; a rider that was never priced for this client must be
                    ' left out of the page by the caller, or it throws here.
                    Return CType(Me(Me.tablequotePage.client_1_waiver_of_elimination_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_waiver_of_elimination_premium' in table 'quotePage' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_waiver_of_elimination_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_professional_increase_premium() As Decimal
            Get
                Try 
                    ' The returned Decimal carries whatever scale was stored. For example, 12.500D
                    ' comes back with three decimal places, so any formatting for print happens in
                    ' the caller.
                    Return CType(Me(Me.tablequotePage.client_1_professional_increase_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_professional_increase_premium' in table 'quotePage' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_professional_increase_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_spouse_waiver_premium() As Decimal
            Get
                Try 
                    ' Another per-client rider read. A failure here reports the client_1 column
                    ' name, which is how a maintainer tells it apart from the client_2 column of
                    ' the same rider.
                    Return CType(Me(Me.tablequotePage.client_1_spouse_waiver_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_spouse_waiver_premium' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_spouse_waiver_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_spouse_survivorship_premium() As Decimal
            Get
                Try 
                    ' Same unboxing read. Only a DBNull or non-Decimal stored value takes the
                    ' error branch.
                    Return CType(Me(Me.tablequotePage.client_1_spouse_survivorship_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_spouse_survivorship_premium' in table 'quotePage' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_spouse_survivorship_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_spouse_shared_premium() As Decimal
            Get
                Try 
                    ' Same read pattern for this rider; its stored Decimal is returned unchanged.
                    Return CType(Me(Me.tablequotePage.client_1_spouse_shared_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_spouse_shared_premium' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_spouse_shared_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_spouse_security_premium() As Decimal
            Get
                Try 
                    ' Same read pattern; a zero here means a stored zero, not a missing value.
                    Return CType(Me(Me.tablequotePage.client_1_spouse_security_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_spouse_security_premium' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_spouse_security_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_restoration_premium() As Decimal
            Get
                Try 
                    ' The restoration rider reads the same way. The message below fits on one
                    ' literal, so it is not split.
                    Return CType(Me(Me.tablequotePage.client_1_restoration_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_restoration_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_restoration_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_injury_benefit_premium() As Decimal
            Get
                Try 
                    ' The injury benefit rider for the first client reads the same way; the error
                    ' branch applies only to a failed cast.
                    Return CType(Me(Me.tablequotePage.client_1_injury_benefit_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_injury_benefit_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_injury_benefit_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_return_of_premium_premium() As Decimal
            Get
                Try 
                    ' The property name repeats "premium" because the column name does, and the
                    ' two must match for the message below to point at the right column.
                    Return CType(Me(Me.tablequotePage.client_1_return_of_premium_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_return_of_premium_premium' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_1_return_of_premium_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_1_rate_guarantee_premium() As Decimal
            Get
                Try 
                    ' The last rider column for the first client. The next group repeats the same
                    ' eleven riders for the second client in the same order.
                    Return CType(Me(Me.tablequotePage.client_1_rate_guarantee_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_1_rate_guarantee_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' As with every setter here, the assignment can throw from the DataRow indexer,
                ' for example when the row is deleted or the value breaks a table constraint.
                Me(Me.tablequotePage.client_1_rate_guarantee_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_inflation_protection_premium() As Decimal
            Get
                Try 
                    ' The second client's riders read exactly like the first client's; only the
                    ' column object and the column name in the message differ.
                    Return CType(Me(Me.tablequotePage.client_2_inflation_protection_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_inflation_protection_premium' in table 'quotePage' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_inflation_protection_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_nonforfeiture_premium() As Decimal
            Get
                Try 
                    ' When the second client has no value for this rider, the read throws rather
                    ' than returning zero. A page for a single insured must avoid calling the
                    ' client_2 properties.
                    Return CType(Me(Me.tablequotePage.client_2_nonforfeiture_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_nonforfeiture_premium' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_nonforfeiture_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_waiver_of_elimination_premium() As Decimal
            Get
                Try 
                    ' Same Decimal read; the returned amount is independent of the first client's
                    ' matching rider.
                    Return CType(Me(Me.tablequotePage.client_2_waiver_of_elimination_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_waiver_of_elimination_premium' in table 'quotePage' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_waiver_of_elimination_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_professional_increase_premium() As Decimal
            Get
                Try 
                    ' Same read pattern for this rider; the value is returned exactly as stored.
                    Return CType(Me(Me.tablequotePage.client_2_professional_increase_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_professional_increase_premium' in table 'quotePage' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_professional_increase_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_spouse_waiver_premium() As Decimal
            Get
                Try 
                    ' Same pattern; an error here names client_2 in its message.
                    Return CType(Me(Me.tablequotePage.client_2_spouse_waiver_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_spouse_waiver_premium' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_spouse_waiver_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_spouse_survivorship_premium() As Decimal
            Get
                Try 
                    ' Reads this client's stored figure; nothing here derives it from client_1's
                    ' value.
                    Return CType(Me(Me.tablequotePage.client_2_spouse_survivorship_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_spouse_survivorship_premium' in table 'quotePage' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_spouse_survivorship_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_spouse_shared_premium() As Decimal
            Get
                Try 
                    ' Same unboxing read with the DBNull wrap.
                    Return CType(Me(Me.tablequotePage.client_2_spouse_shared_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_spouse_shared_premium' in table 'quotePage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_spouse_shared_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_spouse_security_premium() As Decimal
            Get
                Try 
                    ' Same pattern; an empty value raises StrongTypingException naming this
                    ' column.
                    Return CType(Me(Me.tablequotePage.client_2_spouse_security_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_spouse_security_premium' in table 'quotePage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_spouse_security_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_restoration_premium() As Decimal
            Get
                Try 
                    ' The unsplit message mirrors the client_1 restoration property; only the
                    ' client number differs.
                    Return CType(Me(Me.tablequotePage.client_2_restoration_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_restoration_premium' in table 'quotePage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_restoration_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_injury_benefit_premium() As Decimal
            Get
                Try 
                    ' Same read rule; a stored negative amount is returned without any check.
                    Return CType(Me(Me.tablequotePage.client_2_injury_benefit_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_injury_benefit_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_injury_benefit_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_return_of_premium_premium() As Decimal
            Get
                Try 
                    ' Same read pattern for this rider's second-client column.
                    Return CType(Me(Me.tablequotePage.client_2_return_of_premium_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_return_of_premium_premium' in table 'quotePage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.client_2_return_of_premium_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_2_rate_guarantee_premium() As Decimal
            Get
                Try 
                    ' The last per-client rider column; the two accessors after it read combined
                    ' rider figures.
                    Return CType(Me(Me.tablequotePage.client_2_rate_guarantee_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_2_rate_guarantee_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writing the second client's figure does not change
                ' combined_inflation_protection_premium or combined_nonforfeiture_premium.
                Me(Me.tablequotePage.client_2_rate_guarantee_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_inflation_protection_premium() As Decimal
            Get
                Try 
                    ' The combined figure is a stored column, read as is. Nothing here adds the
                    ' client_1 and client_2 columns, so the row's filler must keep the three
                    ' values consistent. For example, 20D and 15D per client give 35D here only if
                    ' 35D was stored.
                    Return CType(Me(Me.tablequotePage.combined_inflation_protection_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Only the inflation protection and nonforfeiture riders have a combined
                    ' column in this row; every other rider is read per client.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_inflation_protection_premium' in table 'quotePage' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequotePage.combined_inflation_protection_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property combined_nonforfeiture_premium() As Decimal
            Get
                Try 
                    ' Same read and wrap as the other premiums. An empty combined value throws
                    ' even when both client values are present.
                    Return CType(Me(Me.tablequotePage.combined_nonforfeiture_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combined_nonforfeiture_premium' in table 'quotePage' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Storing the combined value does not write either client's column. It also does
                ' not check the combined value against their sum.
                Me(Me.tablequotePage.combined_nonforfeiture_premiumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
