'''<summary>
'''The typed DataSet of the maximum monthly benefit picker (MmbPicker): MMBCashPremium holds one priced
'''row per monthly benefit and lifetime or years choice for the client and spouse, Summary the client,
'''spouse and combined totals of the picked choice.
'''</summary>
Partial Public Class MmbPickerDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Created once by InitClass and never replaced, so this field and the property below return
    ''' the same table that sits in the DataSet's Tables collection.
    ''' </summary>
    Private tableMMBCashPremium As MMBCashPremiumDataTable
    
    Private tableSummary As SummaryDataTable
    
    ''' <summary>
    ''' BeginInit and EndInit wrap the setup, so both tables and their columns are added as one
    ''' initialisation step before the DataSet can be used.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property MMBCashPremium() As MMBCashPremiumDataTable
        Get
            Return Me.tableMMBCashPremium
        End Get
    End Property
    
    Public ReadOnly Property Summary() As SummaryDataTable
        Get
            Return Me.tableSummary
        End Get
    End Property
    
    ''' <summary>
    ''' Each table is kept in its field and also added to Tables, so code can reach it by property
    ''' or by name, such as Tables("Summary").
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "MmbPickerDataSet"
        Me.Prefix = ""
        ' Prefix and Namespace only matter when the DataSet is written to or read from XML.
        Me.Namespace = "http://tempuri.org/MmbPickerDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tableMMBCashPremium = New MMBCashPremiumDataTable
        MyBase.Tables.Add(Me.tableMMBCashPremium)
        Me.tableSummary = New SummaryDataTable
        MyBase.Tables.Add(Me.tableSummary)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class MMBCashPremiumDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' TableName is set before InitClass, so the table already carries its name when the
        ''' DataSet adds it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "MMBCashPremium"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Columns are added in a fixed order, so ordinal access finds mmb at 0 and sErrorText at
        ''' 6. None has an expression or a default, so a cell that is never set holds DBNull.
        ''' Element mapping writes each value as a child element in XML.
        ''' </summary>
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("mmb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("mlb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("years", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("cPremium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("sPremium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("cErrorText", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("sErrorText", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SummaryDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Summary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The client text column tells which party a row belongs to. A single premium and
        ''' errorText column take the place of the c and s pairs in MMBCashPremium.
        ''' </summary>
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("client", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("mmb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("mlb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("premium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("errorText", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
