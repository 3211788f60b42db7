Option Strict Off
Option Explicit On

Partial Public Class LTC13DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MiscDataTable
        Inherits Global.System.Data.TypedTableBase(Of MiscRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnElimDays0 = New Global.System.Data.DataColumn("ElimDays0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElimDays0)
            Me.columnElimDays30 = New Global.System.Data.DataColumn("ElimDays30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElimDays30)
            Me.columnElimDays60 = New Global.System.Data.DataColumn("ElimDays60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElimDays60)
            Me.columnElimDays90 = New Global.System.Data.DataColumn("ElimDays90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElimDays90)
            Me.columnElimDays180 = New Global.System.Data.DataColumn("ElimDays180", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElimDays180)
            Me.columnElimDays365 = New Global.System.Data.DataColumn("ElimDays365", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElimDays365)
            Me.columnHhcBasicHhcOptionPercent50 = New Global.System.Data.DataColumn("HhcBasicHhcOptionPercent50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcBasicHhcOptionPercent50)
            Me.columnHhcBasicHhcOptionPercent75 = New Global.System.Data.DataColumn("HhcBasicHhcOptionPercent75", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcBasicHhcOptionPercent75)
            Me.columnHhcBasicHhcOptionPercent100 = New Global.System.Data.DataColumn("HhcBasicHhcOptionPercent100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcBasicHhcOptionPercent100)
            Me.columnHhcProfessionalHhcOptionPercent50 = New Global.System.Data.DataColumn("HhcProfessionalHhcOptionPercent50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcProfessionalHhcOptionPercent50)
            Me.columnHhcProfessionalHhcOptionPercent75 = New Global.System.Data.DataColumn("HhcProfessionalHhcOptionPercent75", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcProfessionalHhcOptionPercent75)
            Me.columnHhcProfessionalHhcOptionPercent100 = New Global.System.Data.DataColumn("HhcProfessionalHhcOptionPercent100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcProfessionalHhcOptionPercent100)
            Me.columnHhcElimWaiverNone = New Global.System.Data.DataColumn("HhcElimWaiverNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcElimWaiverNone)
            Me.columnHhcElimWaiverYesElimDays0 = New Global.System.Data.DataColumn("HhcElimWaiverYesElimDays0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcElimWaiverYesElimDays0)
            Me.columnHhcElimWaiverYesElimDays30 = New Global.System.Data.DataColumn("HhcElimWaiverYesElimDays30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcElimWaiverYesElimDays30)
            Me.columnHhcElimWaiverYesElimDays60 = New Global.System.Data.DataColumn("HhcElimWaiverYesElimDays60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcElimWaiverYesElimDays60)
            Me.columnHhcElimWaiverYesElimDays90 = New Global.System.Data.DataColumn("HhcElimWaiverYesElimDays90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcElimWaiverYesElimDays90)
            Me.columnHhcElimWaiverYesElimDays180 = New Global.System.Data.DataColumn("HhcElimWaiverYesElimDays180", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcElimWaiverYesElimDays180)
            Me.columnHhcElimWaiverYesElimDays365 = New Global.System.Data.DataColumn("HhcElimWaiverYesElimDays365", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHhcElimWaiverYesElimDays365)
            Me.columnSharedCareNone = New Global.System.Data.DataColumn("SharedCareNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharedCareNone)
            Me.columnSharedCarePeriodDays720 = New Global.System.Data.DataColumn("SharedCarePeriodDays720", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharedCarePeriodDays720)
            Me.columnSharedCarePeriodDays1080 = New Global.System.Data.DataColumn("SharedCarePeriodDays1080", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharedCarePeriodDays1080)
            Me.columnSharedCarePeriodDays1440 = New Global.System.Data.DataColumn("SharedCarePeriodDays1440", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharedCarePeriodDays1440)
            Me.columnSharedCarePeriodDays1800 = New Global.System.Data.DataColumn("SharedCarePeriodDays1800", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharedCarePeriodDays1800)
            Me.columnSharedCarePeriodDays2160 = New Global.System.Data.DataColumn("SharedCarePeriodDays2160", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharedCarePeriodDays2160)
            Me.columnSharedCarePeriodDays2880 = New Global.System.Data.DataColumn("SharedCarePeriodDays2880", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharedCarePeriodDays2880)
            Me.columnSecurityNone = New Global.System.Data.DataColumn("SecurityNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityNone)
            Me.columnSecurityYes = New Global.System.Data.DataColumn("SecurityYes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityYes)
            Me.columnJointWopNone = New Global.System.Data.DataColumn("JointWopNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJointWopNone)
            Me.columnJointWopYes = New Global.System.Data.DataColumn("JointWopYes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJointWopYes)
            Me.columnCashNone = New Global.System.Data.DataColumn("CashNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashNone)
            Me.columnCashPercent30HhcOptionPercent50 = New Global.System.Data.DataColumn("CashPercent30HhcOptionPercent50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPercent30HhcOptionPercent50)
            Me.columnCashPercent30HhcOptionPercent75 = New Global.System.Data.DataColumn("CashPercent30HhcOptionPercent75", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPercent30HhcOptionPercent75)
            Me.columnCashPercent30HhcOptionPercent100 = New Global.System.Data.DataColumn("CashPercent30HhcOptionPercent100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPercent30HhcOptionPercent100)
            Me.columnCashPercent40HhcOptionPercent50 = New Global.System.Data.DataColumn("CashPercent40HhcOptionPercent50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPercent40HhcOptionPercent50)
            Me.columnCashPercent40HhcOptionPercent75 = New Global.System.Data.DataColumn("CashPercent40HhcOptionPercent75", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPercent40HhcOptionPercent75)
            Me.columnCashPercent40HhcOptionPercent100 = New Global.System.Data.DataColumn("CashPercent40HhcOptionPercent100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPercent40HhcOptionPercent100)
            Me.columnSurvivorshipNone = New Global.System.Data.DataColumn("SurvivorshipNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurvivorshipNone)
            Me.columnSurvivorshipDays2520 = New Global.System.Data.DataColumn("SurvivorshipDays2520", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurvivorshipDays2520)
            Me.columnSurvivorshipDays2880 = New Global.System.Data.DataColumn("SurvivorshipDays2880", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurvivorshipDays2880)
            Me.columnSurvivorshipDays3600 = New Global.System.Data.DataColumn("SurvivorshipDays3600", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurvivorshipDays3600)
            Me.columnAlfOptionPercent50 = New Global.System.Data.DataColumn("AlfOptionPercent50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfOptionPercent50)
            Me.columnAlfOptionPercent60 = New Global.System.Data.DataColumn("AlfOptionPercent60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfOptionPercent60)
            Me.columnAlfOptionPercent70 = New Global.System.Data.DataColumn("AlfOptionPercent70", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfOptionPercent70)
            Me.columnAlfOptionPercent75 = New Global.System.Data.DataColumn("AlfOptionPercent75", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfOptionPercent75)
            Me.columnAlfOptionPercent80 = New Global.System.Data.DataColumn("AlfOptionPercent80", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfOptionPercent80)
            Me.columnAlfOptionPercent100 = New Global.System.Data.DataColumn("AlfOptionPercent100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfOptionPercent100)
            Me.columnModeAnnual = New Global.System.Data.DataColumn("ModeAnnual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeAnnual)
            Me.columnModeSemiAnnual = New Global.System.Data.DataColumn("ModeSemiAnnual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeSemiAnnual)
            Me.columnModeQuarterly = New Global.System.Data.DataColumn("ModeQuarterly", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeQuarterly)
            Me.columnModeMonthly = New Global.System.Data.DataColumn("ModeMonthly", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeMonthly)
            Me.columnModeCreditCard = New Global.System.Data.DataColumn("ModeCreditCard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeCreditCard)
            Me.columnRateclassPreferred = New Global.System.Data.DataColumn("RateclassPreferred", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateclassPreferred)
            Me.columnRateclassSelect = New Global.System.Data.DataColumn("RateclassSelect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateclassSelect)
            Me.columnRateclassClassI = New Global.System.Data.DataColumn("RateclassClassI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateclassClassI)
            Me.columnRateclassClassII = New Global.System.Data.DataColumn("RateclassClassII", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateclassClassII)
            Me.columnProducerDiscountNone = New Global.System.Data.DataColumn("ProducerDiscountNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducerDiscountNone)
            Me.columnProducerDiscountPercent5 = New Global.System.Data.DataColumn("ProducerDiscountPercent5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducerDiscountPercent5)
            Me.columnAssociationDiscountNone = New Global.System.Data.DataColumn("AssociationDiscountNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssociationDiscountNone)
            Me.columnAssociationDiscountPercent5 = New Global.System.Data.DataColumn("AssociationDiscountPercent5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssociationDiscountPercent5)
            Me.columnCommonEmployerDiscountNone = New Global.System.Data.DataColumn("CommonEmployerDiscountNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommonEmployerDiscountNone)
            Me.columnCommonEmployerDiscountPercent5 = New Global.System.Data.DataColumn("CommonEmployerDiscountPercent5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommonEmployerDiscountPercent5)
            Me.columnPartnersBothInsured = New Global.System.Data.DataColumn("PartnersBothInsured", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnersBothInsured)
            Me.columnPartnersOneInsured = New Global.System.Data.DataColumn("PartnersOneInsured", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnersOneInsured)
            Me.columnPartnersNone = New Global.System.Data.DataColumn("PartnersNone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnersNone)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnId.MaxLength = 15
            Me.columnState.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMiscRow() As MiscRow
            Return CType(Me.NewRow,MiscRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MiscRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MiscRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MiscRowChangedEvent) Is Nothing) Then
                RaiseEvent MiscRowChanged(Me, New MiscRowChangeEvent(CType(e.Row,MiscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MiscRowChangingEvent) Is Nothing) Then
                RaiseEvent MiscRowChanging(Me, New MiscRowChangeEvent(CType(e.Row,MiscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MiscRowDeletedEvent) Is Nothing) Then
                RaiseEvent MiscRowDeleted(Me, New MiscRowChangeEvent(CType(e.Row,MiscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MiscRowDeletingEvent) Is Nothing) Then
                RaiseEvent MiscRowDeleting(Me, New MiscRowChangeEvent(CType(e.Row,MiscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMiscRow(ByVal row As MiscRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LTC13DataSet = New LTC13DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MiscDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of NfoRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        Private columnNfoNone As Global.System.Data.DataColumn
        
        Private columnNfoYes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nfo"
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
        Public ReadOnly Property AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NfoNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNfoNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NfoYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNfoYes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NfoRow
            Get
                Return CType(Me.Rows(index),NfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NfoRowChanging As NfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NfoRowChanged As NfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NfoRowDeleting As NfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NfoRowDeleted As NfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNfoRow(ByVal row As NfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNfoRow(ByVal Id As String, ByVal State As String, ByVal Age As String, ByVal NfoNone As Decimal, ByVal NfoYes As Decimal) As NfoRow
            Dim rowNfoRow As NfoRow = CType(Me.NewRow,NfoRow)
            Dim columnValuesArray() As Object = New Object() {Id, State, Age, NfoNone, NfoYes}
            rowNfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNfoRow)
            Return rowNfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal Id As String) As NfoRow
            Return CType(Me.Rows.Find(New Object() {Id}),NfoRow)
        End Function
        
    End Class
    
End Class
