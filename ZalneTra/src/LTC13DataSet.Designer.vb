Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class LTC13DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBase As BaseDataTable
    
    Private tableRop As RopDataTable
    
    Private tableInflation As InflationDataTable
    
    Private tableLpo As LpoDataTable
    
    Private tableMisc As MiscDataTable
    
    Private tableNfo As NfoDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Base() As BaseDataTable
        Get
            Return Me.tableBase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rop() As RopDataTable
        Get
            Return Me.tableRop
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inflation() As InflationDataTable
        Get
            Return Me.tableInflation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lpo() As LpoDataTable
        Get
            Return Me.tableLpo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Misc() As MiscDataTable
        Get
            Return Me.tableMisc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nfo() As NfoDataTable
        Get
            Return Me.tableNfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "LTC13DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LTC13DataSet.xsd"
        Me.EnforceConstraints = true
        Me.tableBase = New BaseDataTable()
        MyBase.Tables.Add(Me.tableBase)
        Me.tableRop = New RopDataTable()
        MyBase.Tables.Add(Me.tableRop)
        Me.tableInflation = New InflationDataTable()
        MyBase.Tables.Add(Me.tableInflation)
        Me.tableLpo = New LpoDataTable()
        MyBase.Tables.Add(Me.tableLpo)
        Me.tableMisc = New MiscDataTable()
        MyBase.Tables.Add(Me.tableMisc)
        Me.tableNfo = New NfoDataTable()
        MyBase.Tables.Add(Me.tableNfo)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BaseRowChangeEventHandler(ByVal sender As Object, ByVal e As BaseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RopRowChangeEventHandler(ByVal sender As Object, ByVal e As RopRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InflationRowChangeEventHandler(ByVal sender As Object, ByVal e As InflationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LpoRowChangeEventHandler(ByVal sender As Object, ByVal e As LpoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MiscRowChangeEventHandler(ByVal sender As Object, ByVal e As MiscRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NfoRowChangeEventHandler(ByVal sender As Object, ByVal e As NfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of BaseRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPeriod As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnAge18 As Global.System.Data.DataColumn
        
        Private columnAge36 As Global.System.Data.DataColumn
        
        Private columnAge37 As Global.System.Data.DataColumn
        
        Private columnAge38 As Global.System.Data.DataColumn
        
        Private columnAge39 As Global.System.Data.DataColumn
        
        Private columnAge40 As Global.System.Data.DataColumn
        
        Private columnAge41 As Global.System.Data.DataColumn
        
        Private columnAge42 As Global.System.Data.DataColumn
        
        Private columnAge43 As Global.System.Data.DataColumn
        
        Private columnAge44 As Global.System.Data.DataColumn
        
        Private columnAge45 As Global.System.Data.DataColumn
        
        Private columnAge46 As Global.System.Data.DataColumn
        
        Private columnAge47 As Global.System.Data.DataColumn
        
        Private columnAge48 As Global.System.Data.DataColumn
        
        Private columnAge49 As Global.System.Data.DataColumn
        
        Private columnAge50 As Global.System.Data.DataColumn
        
        Private columnAge51 As Global.System.Data.DataColumn
        
        Private columnAge52 As Global.System.Data.DataColumn
        
        Private columnAge53 As Global.System.Data.DataColumn
        
        Private columnAge54 As Global.System.Data.DataColumn
        
        Private columnAge55 As Global.System.Data.DataColumn
        
        Private columnAge56 As Global.System.Data.DataColumn
        
        Private columnAge57 As Global.System.Data.DataColumn
        
        Private columnAge58 As Global.System.Data.DataColumn
        
        Private columnAge59 As Global.System.Data.DataColumn
        
        Private columnAge60 As Global.System.Data.DataColumn
        
        Private columnAge61 As Global.System.Data.DataColumn
        
        Private columnAge62 As Global.System.Data.DataColumn
        
        Private columnAge63 As Global.System.Data.DataColumn
        
        Private columnAge64 As Global.System.Data.DataColumn
        
        Private columnAge65 As Global.System.Data.DataColumn
        
        Private columnAge66 As Global.System.Data.DataColumn
        
        Private columnAge67 As Global.System.Data.DataColumn
        
        Private columnAge68 As Global.System.Data.DataColumn
        
        Private columnAge69 As Global.System.Data.DataColumn
        
        Private columnAge70 As Global.System.Data.DataColumn
        
        Private columnAge71 As Global.System.Data.DataColumn
        
        Private columnAge72 As Global.System.Data.DataColumn
        
        Private columnAge73 As Global.System.Data.DataColumn
        
        Private columnAge74 As Global.System.Data.DataColumn
        
        Private columnAge75 As Global.System.Data.DataColumn
        
        Private columnAge76 As Global.System.Data.DataColumn
        
        Private columnAge77 As Global.System.Data.DataColumn
        
        Private columnAge78 As Global.System.Data.DataColumn
        
        Private columnAge79 As Global.System.Data.DataColumn
        
        Private columnAge80 As Global.System.Data.DataColumn
        
        Private columnAge81 As Global.System.Data.DataColumn
        
        Private columnAge82 As Global.System.Data.DataColumn
        
        Private columnAge83 As Global.System.Data.DataColumn
        
        Private columnAge84 As Global.System.Data.DataColumn
        
        Private columnAge85 As Global.System.Data.DataColumn
        
        Private columnAge86 As Global.System.Data.DataColumn
        
        Private columnAge87 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Base"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge55
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age56Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge56
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age57Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge57
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age58Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge58
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age59Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge59
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age61Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge61
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age62Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge62
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age63Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge63
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge65
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge66
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age67Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge67
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age68Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge68
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age69Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge69
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age70Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge70
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age71Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge71
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age72Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge72
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age73Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge73
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age74Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge74
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age75Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge75
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age76Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge76
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age77Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge77
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age78Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge78
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age79Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge79
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age81Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge81
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age82Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge82
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age83Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge83
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age84Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge84
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age85Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge85
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age86Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge86
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Age87Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge87
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BaseRow
            Get
                Return CType(Me.Rows(index),BaseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowChanging As BaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowChanged As BaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowDeleting As BaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowDeleted As BaseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBaseRow(ByVal row As BaseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBaseRow( _
                    ByVal Id As String,  _
                    ByVal State As String,  _
                    ByVal Period As String,  _
                    ByVal Sex As String,  _
                    ByVal Age18 As Decimal,  _
                    ByVal Age36 As Decimal,  _
                    ByVal Age37 As Decimal,  _
                    ByVal Age38 As Decimal,  _
                    ByVal Age39 As Decimal,  _
                    ByVal Age40 As Decimal,  _
                    ByVal Age41 As Decimal,  _
                    ByVal Age42 As Decimal,  _
                    ByVal Age43 As Decimal,  _
                    ByVal Age44 As Decimal,  _
                    ByVal Age45 As Decimal,  _
                    ByVal Age46 As Decimal,  _
                    ByVal Age47 As Decimal,  _
                    ByVal Age48 As Decimal,  _
                    ByVal Age49 As Decimal,  _
                    ByVal Age50 As Decimal,  _
                    ByVal Age51 As Decimal,  _
                    ByVal Age52 As Decimal,  _
                    ByVal Age53 As Decimal,  _
                    ByVal Age54 As Decimal,  _
                    ByVal Age55 As Decimal,  _
                    ByVal Age56 As Decimal,  _
                    ByVal Age57 As Decimal,  _
                    ByVal Age58 As Decimal,  _
                    ByVal Age59 As Decimal,  _
                    ByVal Age60 As Decimal,  _
                    ByVal Age61 As Decimal,  _
                    ByVal Age62 As Decimal,  _
                    ByVal Age63 As Decimal,  _
                    ByVal Age64 As Decimal,  _
                    ByVal Age65 As Decimal,  _
                    ByVal Age66 As Decimal,  _
                    ByVal Age67 As Decimal,  _
                    ByVal Age68 As Decimal,  _
                    ByVal Age69 As Decimal,  _
                    ByVal Age70 As Decimal,  _
                    ByVal Age71 As Decimal,  _
                    ByVal Age72 As Decimal,  _
                    ByVal Age73 As Decimal,  _
                    ByVal Age74 As Decimal,  _
                    ByVal Age75 As Decimal,  _
                    ByVal Age76 As Decimal,  _
                    ByVal Age77 As Decimal,  _
                    ByVal Age78 As Decimal,  _
                    ByVal Age79 As Decimal,  _
                    ByVal Age80 As Decimal,  _
                    ByVal Age81 As Decimal,  _
                    ByVal Age82 As Decimal,  _
                    ByVal Age83 As Decimal,  _
                    ByVal Age84 As Decimal,  _
                    ByVal Age85 As Decimal,  _
                    ByVal Age86 As Decimal,  _
                    ByVal Age87 As Decimal) As BaseRow
            Dim rowBaseRow As BaseRow = CType(Me.NewRow,BaseRow)
            Dim columnValuesArray() As Object = New Object() {Id, State, Period, Sex, Age18, Age36, Age37, Age38, Age39, Age40, Age41, Age42, Age43, Age44, Age45, Age46, Age47, Age48, Age49, Age50, Age51, Age52, Age53, Age54, Age55, Age56, Age57, Age58, Age59, Age60, Age61, Age62, Age63, Age64, Age65, Age66, Age67, Age68, Age69, Age70, Age71, Age72, Age73, Age74, Age75, Age76, Age77, Age78, Age79, Age80, Age81, Age82, Age83, Age84, Age85, Age86, Age87}
            rowBaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBaseRow)
            Return rowBaseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal Id As String) As BaseRow
            Return CType(Me.Rows.Find(New Object() {Id}),BaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BaseDataTable = CType(MyBase.Clone,BaseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BaseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnState = MyBase.Columns("State")
            Me.columnPeriod = MyBase.Columns("Period")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnAge18 = MyBase.Columns("Age18")
            Me.columnAge36 = MyBase.Columns("Age36")
            Me.columnAge37 = MyBase.Columns("Age37")
            Me.columnAge38 = MyBase.Columns("Age38")
            Me.columnAge39 = MyBase.Columns("Age39")
            Me.columnAge40 = MyBase.Columns("Age40")
            Me.columnAge41 = MyBase.Columns("Age41")
            Me.columnAge42 = MyBase.Columns("Age42")
            Me.columnAge43 = MyBase.Columns("Age43")
            Me.columnAge44 = MyBase.Columns("Age44")
            Me.columnAge45 = MyBase.Columns("Age45")
            Me.columnAge46 = MyBase.Columns("Age46")
            Me.columnAge47 = MyBase.Columns("Age47")
            Me.columnAge48 = MyBase.Columns("Age48")
            Me.columnAge49 = MyBase.Columns("Age49")
            Me.columnAge50 = MyBase.Columns("Age50")
            Me.columnAge51 = MyBase.Columns("Age51")
            Me.columnAge52 = MyBase.Columns("Age52")
            Me.columnAge53 = MyBase.Columns("Age53")
            Me.columnAge54 = MyBase.Columns("Age54")
            Me.columnAge55 = MyBase.Columns("Age55")
            Me.columnAge56 = MyBase.Columns("Age56")
            Me.columnAge57 = MyBase.Columns("Age57")
            Me.columnAge58 = MyBase.Columns("Age58")
            Me.columnAge59 = MyBase.Columns("Age59")
            Me.columnAge60 = MyBase.Columns("Age60")
            Me.columnAge61 = MyBase.Columns("Age61")
            Me.columnAge62 = MyBase.Columns("Age62")
            Me.columnAge63 = MyBase.Columns("Age63")
            Me.columnAge64 = MyBase.Columns("Age64")
            Me.columnAge65 = MyBase.Columns("Age65")
            Me.columnAge66 = MyBase.Columns("Age66")
            Me.columnAge67 = MyBase.Columns("Age67")
            Me.columnAge68 = MyBase.Columns("Age68")
            Me.columnAge69 = MyBase.Columns("Age69")
            Me.columnAge70 = MyBase.Columns("Age70")
            Me.columnAge71 = MyBase.Columns("Age71")
            Me.columnAge72 = MyBase.Columns("Age72")
            Me.columnAge73 = MyBase.Columns("Age73")
            Me.columnAge74 = MyBase.Columns("Age74")
            Me.columnAge75 = MyBase.Columns("Age75")
            Me.columnAge76 = MyBase.Columns("Age76")
            Me.columnAge77 = MyBase.Columns("Age77")
            Me.columnAge78 = MyBase.Columns("Age78")
            Me.columnAge79 = MyBase.Columns("Age79")
            Me.columnAge80 = MyBase.Columns("Age80")
            Me.columnAge81 = MyBase.Columns("Age81")
            Me.columnAge82 = MyBase.Columns("Age82")
            Me.columnAge83 = MyBase.Columns("Age83")
            Me.columnAge84 = MyBase.Columns("Age84")
            Me.columnAge85 = MyBase.Columns("Age85")
            Me.columnAge86 = MyBase.Columns("Age86")
            Me.columnAge87 = MyBase.Columns("Age87")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnPeriod = New Global.System.Data.DataColumn("Period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnAge18 = New Global.System.Data.DataColumn("Age18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge18)
            Me.columnAge36 = New Global.System.Data.DataColumn("Age36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge36)
            Me.columnAge37 = New Global.System.Data.DataColumn("Age37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge37)
            Me.columnAge38 = New Global.System.Data.DataColumn("Age38", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge38)
            Me.columnAge39 = New Global.System.Data.DataColumn("Age39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge39)
            Me.columnAge40 = New Global.System.Data.DataColumn("Age40", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge40)
            Me.columnAge41 = New Global.System.Data.DataColumn("Age41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge41)
            Me.columnAge42 = New Global.System.Data.DataColumn("Age42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge42)
            Me.columnAge43 = New Global.System.Data.DataColumn("Age43", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge43)
            Me.columnAge44 = New Global.System.Data.DataColumn("Age44", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge44)
            Me.columnAge45 = New Global.System.Data.DataColumn("Age45", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge45)
            Me.columnAge46 = New Global.System.Data.DataColumn("Age46", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge46)
            Me.columnAge47 = New Global.System.Data.DataColumn("Age47", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge47)
            Me.columnAge48 = New Global.System.Data.DataColumn("Age48", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge48)
            Me.columnAge49 = New Global.System.Data.DataColumn("Age49", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge49)
            Me.columnAge50 = New Global.System.Data.DataColumn("Age50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge50)
            Me.columnAge51 = New Global.System.Data.DataColumn("Age51", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge51)
            Me.columnAge52 = New Global.System.Data.DataColumn("Age52", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge52)
            Me.columnAge53 = New Global.System.Data.DataColumn("Age53", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge53)
            Me.columnAge54 = New Global.System.Data.DataColumn("Age54", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge54)
            Me.columnAge55 = New Global.System.Data.DataColumn("Age55", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge55)
            Me.columnAge56 = New Global.System.Data.DataColumn("Age56", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge56)
            Me.columnAge57 = New Global.System.Data.DataColumn("Age57", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge57)
            Me.columnAge58 = New Global.System.Data.DataColumn("Age58", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge58)
            Me.columnAge59 = New Global.System.Data.DataColumn("Age59", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge59)
            Me.columnAge60 = New Global.System.Data.DataColumn("Age60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge60)
            Me.columnAge61 = New Global.System.Data.DataColumn("Age61", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge61)
            Me.columnAge62 = New Global.System.Data.DataColumn("Age62", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge62)
            Me.columnAge63 = New Global.System.Data.DataColumn("Age63", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge63)
            Me.columnAge64 = New Global.System.Data.DataColumn("Age64", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge64)
            Me.columnAge65 = New Global.System.Data.DataColumn("Age65", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge65)
            Me.columnAge66 = New Global.System.Data.DataColumn("Age66", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge66)
            Me.columnAge67 = New Global.System.Data.DataColumn("Age67", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge67)
            Me.columnAge68 = New Global.System.Data.DataColumn("Age68", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge68)
            Me.columnAge69 = New Global.System.Data.DataColumn("Age69", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge69)
            Me.columnAge70 = New Global.System.Data.DataColumn("Age70", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge70)
            Me.columnAge71 = New Global.System.Data.DataColumn("Age71", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge71)
            Me.columnAge72 = New Global.System.Data.DataColumn("Age72", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge72)
            Me.columnAge73 = New Global.System.Data.DataColumn("Age73", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge73)
            Me.columnAge74 = New Global.System.Data.DataColumn("Age74", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge74)
            Me.columnAge75 = New Global.System.Data.DataColumn("Age75", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge75)
            Me.columnAge76 = New Global.System.Data.DataColumn("Age76", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge76)
            Me.columnAge77 = New Global.System.Data.DataColumn("Age77", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge77)
            Me.columnAge78 = New Global.System.Data.DataColumn("Age78", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge78)
            Me.columnAge79 = New Global.System.Data.DataColumn("Age79", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge79)
            Me.columnAge80 = New Global.System.Data.DataColumn("Age80", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge80)
            Me.columnAge81 = New Global.System.Data.DataColumn("Age81", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge81)
            Me.columnAge82 = New Global.System.Data.DataColumn("Age82", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge82)
            Me.columnAge83 = New Global.System.Data.DataColumn("Age83", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge83)
            Me.columnAge84 = New Global.System.Data.DataColumn("Age84", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge84)
            Me.columnAge85 = New Global.System.Data.DataColumn("Age85", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge85)
            Me.columnAge86 = New Global.System.Data.DataColumn("Age86", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge86)
            Me.columnAge87 = New Global.System.Data.DataColumn("Age87", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge87)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnId.MaxLength = 15
            Me.columnState.MaxLength = 2
            Me.columnPeriod.MaxLength = 4
            Me.columnSex.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBaseRow() As BaseRow
            Return CType(Me.NewRow,BaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BaseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BaseRowChangedEvent) Is Nothing) Then
                RaiseEvent BaseRowChanged(Me, New BaseRowChangeEvent(CType(e.Row,BaseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BaseRowChangingEvent) Is Nothing) Then
                RaiseEvent BaseRowChanging(Me, New BaseRowChangeEvent(CType(e.Row,BaseRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
