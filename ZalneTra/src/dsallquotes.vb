'''<summary>
'''The typed DataSet behind the combined illustration (report_all_quotes): its table quotes holds one
'''row per quote, numbered by quote_id, so the combined report gets one data record for each quote.
'''</summary>
Partial Public Class dsallquotes
    Inherits Global.System.Data.DataSet
    
    Private tablequotes As quotesDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsallquotes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsallquotes.xsd"
        Me.EnforceConstraints = true
        Me.tablequotes = New quotesDataTable
        MyBase.Tables.Add(Me.tablequotes)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class quotesDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "quotes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("quote_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
