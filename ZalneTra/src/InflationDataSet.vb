'''<summary>
'''The typed DataSet of the inflation picker (Quote_Inflation_Picker): Summary holds, per inflation option,
'''the youngest issue age and colour of each inflation term; Premium holds the client's or spouse's
'''premium, error text and colour of each term per inflation option.
'''</summary>
Partial Public Class InflationDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the Summary table. Only InitClass assigns it, and the same instance is
    ''' also added to the DataSet's Tables collection, so the Summary property and Tables("Summary")
    ''' show the same rows.
    ''' </summary>
    Private tableSummary As SummaryDataTable
    
    ''' <summary>
    ''' Typed reference to the Premium table. Like tableSummary, only InitClass assigns it, so it
    ''' stays Nothing until the constructor has run InitClass.
    ''' </summary>
    Private tablePremium As PremiumDataTable
    
    ''' <summary>
    ''' Builds the DataSet with both tables already in place. A caller can add rows right after New
    ''' without creating or registering any table itself.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the table setup so the DataSet treats it as one
        ' initialisation. InitClass must run between them, because Summary and Premium return
        ' Nothing until it has created the tables.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table instead of looking it up by name in Tables. Rows read through
    ''' it come back as SummaryRow without a cast.
    ''' </summary>
    Public ReadOnly Property Summary() As SummaryDataTable
        Get
            Return Me.tableSummary
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached Premium table, whose rows come back as PremiumRow.
    ''' </summary>
    Public ReadOnly Property Premium() As PremiumDataTable
        Get
            Return Me.tablePremium
        End Get
    End Property
    
    ''' <summary>
    ''' Sets the DataSet's XML identity and creates the two tables. The order of the Add calls sets
    ''' their positions in Tables: Summary is at index 0 and Premium at index 1.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName, Prefix and Namespace name the root element and namespace used when the
        ' DataSet is written to or read from XML. Changing any of them changes the XML this
        ' DataSet produces and expects.
        Me.DataSetName = "InflationDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/InflationDataSet.xsd"
        ' Constraints are checked as rows change. InitClass adds no key, unique constraint or
        ' relation to either table, so duplicate InflationOption values are still accepted in
        ' both.
        Me.EnforceConstraints = true
        Me.tableSummary = New SummaryDataTable
        MyBase.Tables.Add(Me.tableSummary)
        Me.tablePremium = New PremiumDataTable
        MyBase.Tables.Add(Me.tablePremium)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of SummaryRow)
        
        ''' <summary>
        ''' Each column field is set once in InitClass and exposed read-only below. The typed row
        ''' properties index the row by these DataColumn objects, not by name or ordinal.
        ''' </summary>
        Private columnInflationOption As Global.System.Data.DataColumn
        
        Private columnPercent As Global.System.Data.DataColumn
        
        Private columnTermLT As Global.System.Data.DataColumn
        
        Private columnTerm20 As Global.System.Data.DataColumn
        
        Private columnTerm15 As Global.System.Data.DataColumn
        
        Private columnTerm10 As Global.System.Data.DataColumn
        
        Private columnColorLT As Global.System.Data.DataColumn
        
        Private columnColor20 As Global.System.Data.DataColumn
        
        Private columnColor15 As Global.System.Data.DataColumn
        
        Private columnColor10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table Summary before its columns are added. That name is what
        ''' Tables("Summary") finds, and each row gets it as its element name in XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Summary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property InflationOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInflationOption
            End Get
        End Property
        
        Public ReadOnly Property PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercent
            End Get
        End Property
        
        Public ReadOnly Property TermLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermLT
            End Get
        End Property
        
        Public ReadOnly Property Term20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm20
            End Get
        End Property
        
        Public ReadOnly Property Term15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm15
            End Get
        End Property
        
        Public ReadOnly Property Term10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm10
            End Get
        End Property
        
        Public ReadOnly Property ColorLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorLT
            End Get
        End Property
        
        Public ReadOnly Property Color20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor20
            End Get
        End Property
        
        Public ReadOnly Property Color15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor15
            End Get
        End Property
        
        Public ReadOnly Property Color10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor10
            End Get
        End Property
        
        ''' <summary>
        ''' Adds ten columns, and their order sets their ordinals: InflationOption 0, Percent 1,
        ''' TermLT 2, Term20 3, Term15 4, Term10 5, ColorLT 6, Color20 7, Color15 8, Color10 9.
        ''' Premium orders the columns it shares with Summary differently, so an ordinal taken from
        ''' one table does not fit the other.
        ''' </summary>
        Private Sub InitClass()
            ' InflationOption is the only Integer column here; every other column, the colours
            ' included, holds text. MappingType.Element writes each column as a child element of
            ' its row in XML.
            Me.columnInflationOption = New Global.System.Data.DataColumn("InflationOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInflationOption)
            Me.columnPercent = New Global.System.Data.DataColumn("Percent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercent)
            ' The Term columns and the Color columns share the suffixes LT, 20, 15 and 10. The
            ' value for a term and its colour sit in the two columns with the same suffix.
            Me.columnTermLT = New Global.System.Data.DataColumn("TermLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermLT)
            Me.columnTerm20 = New Global.System.Data.DataColumn("Term20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm20)
            Me.columnTerm15 = New Global.System.Data.DataColumn("Term15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm15)
            Me.columnTerm10 = New Global.System.Data.DataColumn("Term10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm10)
            Me.columnColorLT = New Global.System.Data.DataColumn("ColorLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorLT)
            Me.columnColor20 = New Global.System.Data.DataColumn("Color20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor20)
            Me.columnColor15 = New Global.System.Data.DataColumn("Color15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor15)
            Me.columnColor10 = New Global.System.Data.DataColumn("Color10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor10)
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row in which every column is DBNull, since no column sets a
        ''' default value. The row joins the table only when passed to Rows.Add. Reading any typed
        ''' property before it is set throws StrongTypingException. The cast holds because NewRow
        ''' builds rows through NewRowFromBuilder below.
        ''' </summary>
        Public Function NewSummaryRow() As SummaryRow
            Return CType(Me.NewRow,SummaryRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it creates a row, whether through NewRow or while loading
        ''' data. Every row of this table is therefore a SummaryRow, which the cast in NewSummaryRow
        ''' depends on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SummaryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so the arrays of rows it builds are typed
        ''' as SummaryRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SummaryRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SummaryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed reference to the owning table, set in the constructor. Each property
        ''' reaches its DataColumn through it without casting Table on every access.
        ''' </summary>
        Private tableSummary As SummaryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the builder passed to MyBase.New, so the cast has to come
            ' after that call. It succeeds for rows created by SummaryDataTable.NewRowFromBuilder.
            Me.tableSummary = CType(Me.Table,SummaryDataTable)
        End Sub
        
        ''' <summary>
        ''' The Integer getter fails on DBNull: CType raises InvalidCastException, which is rethrown
        ''' as StrongTypingException naming the column and table, with the original exception kept
        ''' as the inner exception.
        ''' </summary>
        Public Property InflationOption() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSummary.InflationOptionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InflationOption' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the DataRow indexer. On a row already in the table,
                ' the change goes through the table's row versioning like any other edit.
                Me(Me.tableSummary.InflationOptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String getters fail on DBNull in the same way. An empty string is a stored value, so
        ''' it reads back as empty and raises no error.
        ''' </summary>
        Public Property Percent() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.PercentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percent' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.PercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text as it is. No parsing or range check is applied to it here.
        ''' </summary>
        Public Property TermLT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.TermLTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermLT' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.TermLTColumn) = value
            End Set
        End Property
        
        Public Property Term20() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.Term20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Term20' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.Term20Column) = value
            End Set
        End Property
        
        Public Property Term15() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.Term15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Term15' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.Term15Column) = value
            End Set
        End Property
        
        Public Property Term10() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.Term10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Term10' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.Term10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The colour properties are plain strings. This class does no conversion to a Color value,
        ''' so the text comes back exactly as it was stored.
        ''' </summary>
        Public Property ColorLT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.ColorLTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorLT' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.ColorLTColumn) = value
            End Set
        End Property
        
        Public Property Color20() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.Color20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color20' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.Color20Column) = value
            End Set
        End Property
        
        Public Property Color15() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.Color15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color15' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.Color15Column) = value
            End Set
        End Property
        
        Public Property Color10() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummary.Color10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color10' in table 'Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummary.Color10Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PremiumDataTable
        Inherits Global.System.Data.TypedTableBase(Of PremiumRow)
        
        ''' <summary>
        ''' Premium keeps its own DataColumn objects even for names that Summary also uses. A
        ''' DataColumn belongs to a single table, so one of Summary's columns cannot be used to
        ''' index a PremiumRow.
        ''' </summary>
        Private columnPercent As Global.System.Data.DataColumn
        
        Private columnInflationType As Global.System.Data.DataColumn
        
        Private columnInflationOption As Global.System.Data.DataColumn
        
        Private columnTermLT As Global.System.Data.DataColumn
        
        Private columnTerm20 As Global.System.Data.DataColumn
        
        Private columnTerm15 As Global.System.Data.DataColumn
        
        Private columnTerm10 As Global.System.Data.DataColumn
        
        Private columnErrorTermLT As Global.System.Data.DataColumn
        
        Private columnErrorTerm20 As Global.System.Data.DataColumn
        
        Private columnErrorTerm15 As Global.System.Data.DataColumn
        
        Private columnErrorTerm10 As Global.System.Data.DataColumn
        
        Private columnColorLT As Global.System.Data.DataColumn
        
        Private columnColor20 As Global.System.Data.DataColumn
        
        Private columnColor15 As Global.System.Data.DataColumn
        
        Private columnColor10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table Premium. That name is what Tables finds it by, and each row gets it as
        ''' its element name in XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Premium"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercent
            End Get
        End Property
        
        Public ReadOnly Property InflationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInflationType
            End Get
        End Property
        
        Public ReadOnly Property InflationOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInflationOption
            End Get
        End Property
        
        Public ReadOnly Property TermLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermLT
            End Get
        End Property
        
        Public ReadOnly Property Term20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm20
            End Get
        End Property
        
        Public ReadOnly Property Term15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm15
            End Get
        End Property
        
        Public ReadOnly Property Term10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm10
            End Get
        End Property
        
        Public ReadOnly Property ErrorTermLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorTermLT
            End Get
        End Property
        
        Public ReadOnly Property ErrorTerm20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorTerm20
            End Get
        End Property
        
        Public ReadOnly Property ErrorTerm15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorTerm15
            End Get
        End Property
        
        Public ReadOnly Property ErrorTerm10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorTerm10
            End Get
        End Property
        
        Public ReadOnly Property ColorLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorLT
            End Get
        End Property
        
        Public ReadOnly Property Color20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor20
            End Get
        End Property
        
        Public ReadOnly Property Color15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor15
            End Get
        End Property
        
        Public ReadOnly Property Color10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor10
            End Get
        End Property
        
        ''' <summary>
        ''' Adds fifteen columns, and their ordinals follow this order: Percent 0, InflationType 1,
        ''' InflationOption 2, TermLT to Term10 at 3 to 6, ErrorTermLT to ErrorTerm10 at 7 to 10,
        ''' and ColorLT to Color10 at 11 to 14.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPercent = New Global.System.Data.DataColumn("Percent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercent)
            ' InflationType and InflationOption are the two Integer columns in this table. Every
            ' other Premium column holds text, so the premiums are stored as strings here.
            Me.columnInflationType = New Global.System.Data.DataColumn("InflationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInflationType)
            Me.columnInflationOption = New Global.System.Data.DataColumn("InflationOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInflationOption)
            Me.columnTermLT = New Global.System.Data.DataColumn("TermLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermLT)
            Me.columnTerm20 = New Global.System.Data.DataColumn("Term20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm20)
            Me.columnTerm15 = New Global.System.Data.DataColumn("Term15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm15)
            Me.columnTerm10 = New Global.System.Data.DataColumn("Term10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm10)
            ' Each Term column has an ErrorTerm column with the same suffix. This gives every term
            ' its own text slot for error text beside its premium.
            Me.columnErrorTermLT = New Global.System.Data.DataColumn("ErrorTermLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorTermLT)
            Me.columnErrorTerm20 = New Global.System.Data.DataColumn("ErrorTerm20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorTerm20)
            Me.columnErrorTerm15 = New Global.System.Data.DataColumn("ErrorTerm15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorTerm15)
            Me.columnErrorTerm10 = New Global.System.Data.DataColumn("ErrorTerm10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorTerm10)
            Me.columnColorLT = New Global.System.Data.DataColumn("ColorLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorLT)
            Me.columnColor20 = New Global.System.Data.DataColumn("Color20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor20)
            Me.columnColor15 = New Global.System.Data.DataColumn("Color15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor15)
            Me.columnColor10 = New Global.System.Data.DataColumn("Color10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor10)
        End Sub
        
        ''' <summary>
        ''' Returns a detached new row in which every column is DBNull. Add it with Rows.Add.
        ''' Reading InflationType, InflationOption or Percent before setting them throws
        ''' StrongTypingException.
        ''' </summary>
        Public Function NewPremiumRow() As PremiumRow
            Return CType(Me.NewRow,PremiumRow)
        End Function
        
        ''' <summary>
        ''' Makes PremiumRow the class of every row this table creates, which the cast in
        ''' NewPremiumRow depends on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PremiumRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports PremiumRow as the row class, so the arrays of rows the base table builds are
        ''' typed as PremiumRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PremiumRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PremiumRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached by the constructor so the properties can reach its columns
        ''' directly.
        ''' </summary>
        Private tablePremium As PremiumDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table in MyBase.New, so Table can be
            ' cast here.
            Me.tablePremium = CType(Me.Table,PremiumDataTable)
        End Sub
        
        ''' <summary>
        ''' Percent is text in both tables. A missing value surfaces as StrongTypingException naming
        ''' the Premium table.
        ''' </summary>
        Public Property Percent() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremium.PercentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percent' in table 'Premium' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremium.PercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InflationType is an Integer. A DBNull value makes CType raise InvalidCastException,
        ''' which is rethrown as StrongTypingException with the original exception as its inner
        ''' exception.
        ''' </summary>
        Public Property InflationType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePremium.InflationTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InflationType' in table 'Premium' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremium.InflationTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This InflationOption has the same Integer type as Summary's column of that name, so code
        ''' can match rows of the two tables on it. InitClass adds no DataRelation between the
        ''' tables, though.
        ''' </summary>
        Public Property InflationOption() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePremium.InflationOptionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InflationOption' in table 'Premium' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning on a row already in the table fires that table's ColumnChanging and
                ' ColumnChanged events for this column.
                Me(Me.tablePremium.InflationOptionColumn) = value
            End Set
        End Property
    End Class
End Class
