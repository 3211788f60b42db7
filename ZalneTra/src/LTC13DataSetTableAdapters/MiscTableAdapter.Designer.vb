Namespace LTC13DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MiscTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Misc"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("ElimDays0", "ElimDays0")
            tableMapping.ColumnMappings.Add("ElimDays30", "ElimDays30")
            tableMapping.ColumnMappings.Add("ElimDays60", "ElimDays60")
            tableMapping.ColumnMappings.Add("ElimDays90", "ElimDays90")
            tableMapping.ColumnMappings.Add("ElimDays180", "ElimDays180")
            tableMapping.ColumnMappings.Add("ElimDays365", "ElimDays365")
            tableMapping.ColumnMappings.Add("HhcBasicHhcOptionPercent50", "HhcBasicHhcOptionPercent50")
            tableMapping.ColumnMappings.Add("HhcBasicHhcOptionPercent75", "HhcBasicHhcOptionPercent75")
            tableMapping.ColumnMappings.Add("HhcBasicHhcOptionPercent100", "HhcBasicHhcOptionPercent100")
            tableMapping.ColumnMappings.Add("HhcProfessionalHhcOptionPercent50", "HhcProfessionalHhcOptionPercent50")
            tableMapping.ColumnMappings.Add("HhcProfessionalHhcOptionPercent75", "HhcProfessionalHhcOptionPercent75")
            tableMapping.ColumnMappings.Add("HhcProfessionalHhcOptionPercent100", "HhcProfessionalHhcOptionPercent100")
            tableMapping.ColumnMappings.Add("HhcElimWaiverNone", "HhcElimWaiverNone")
            tableMapping.ColumnMappings.Add("HhcElimWaiverYesElimDays0", "HhcElimWaiverYesElimDays0")
            tableMapping.ColumnMappings.Add("HhcElimWaiverYesElimDays30", "HhcElimWaiverYesElimDays30")
            tableMapping.ColumnMappings.Add("HhcElimWaiverYesElimDays60", "HhcElimWaiverYesElimDays60")
            tableMapping.ColumnMappings.Add("HhcElimWaiverYesElimDays90", "HhcElimWaiverYesElimDays90")
            tableMapping.ColumnMappings.Add("HhcElimWaiverYesElimDays180", "HhcElimWaiverYesElimDays180")
            tableMapping.ColumnMappings.Add("HhcElimWaiverYesElimDays365", "HhcElimWaiverYesElimDays365")
            tableMapping.ColumnMappings.Add("SharedCareNone", "SharedCareNone")
            tableMapping.ColumnMappings.Add("SharedCarePeriodDays720", "SharedCarePeriodDays720")
            tableMapping.ColumnMappings.Add("SharedCarePeriodDays1080", "SharedCarePeriodDays1080")
            tableMapping.ColumnMappings.Add("SharedCarePeriodDays1440", "SharedCarePeriodDays1440")
            tableMapping.ColumnMappings.Add("SharedCarePeriodDays1800", "SharedCarePeriodDays1800")
            tableMapping.ColumnMappings.Add("SharedCarePeriodDays2160", "SharedCarePeriodDays2160")
            tableMapping.ColumnMappings.Add("SharedCarePeriodDays2880", "SharedCarePeriodDays2880")
            tableMapping.ColumnMappings.Add("SecurityNone", "SecurityNone")
            tableMapping.ColumnMappings.Add("SecurityYes", "SecurityYes")
            tableMapping.ColumnMappings.Add("JointWopNone", "JointWopNone")
            tableMapping.ColumnMappings.Add("JointWopYes", "JointWopYes")
            tableMapping.ColumnMappings.Add("CashNone", "CashNone")
            tableMapping.ColumnMappings.Add("CashPercent30HhcOptionPercent50", "CashPercent30HhcOptionPercent50")
            tableMapping.ColumnMappings.Add("CashPercent30HhcOptionPercent75", "CashPercent30HhcOptionPercent75")
            tableMapping.ColumnMappings.Add("CashPercent30HhcOptionPercent100", "CashPercent30HhcOptionPercent100")
            tableMapping.ColumnMappings.Add("CashPercent40HhcOptionPercent50", "CashPercent40HhcOptionPercent50")
            tableMapping.ColumnMappings.Add("CashPercent40HhcOptionPercent75", "CashPercent40HhcOptionPercent75")
            tableMapping.ColumnMappings.Add("CashPercent40HhcOptionPercent100", "CashPercent40HhcOptionPercent100")
            tableMapping.ColumnMappings.Add("SurvivorshipNone", "SurvivorshipNone")
            tableMapping.ColumnMappings.Add("SurvivorshipDays2520", "SurvivorshipDays2520")
            tableMapping.ColumnMappings.Add("SurvivorshipDays2880", "SurvivorshipDays2880")
            tableMapping.ColumnMappings.Add("SurvivorshipDays3600", "SurvivorshipDays3600")
            tableMapping.ColumnMappings.Add("AlfOptionPercent50", "AlfOptionPercent50")
            tableMapping.ColumnMappings.Add("AlfOptionPercent60", "AlfOptionPercent60")
            tableMapping.ColumnMappings.Add("AlfOptionPercent70", "AlfOptionPercent70")
            tableMapping.ColumnMappings.Add("AlfOptionPercent75", "AlfOptionPercent75")
            tableMapping.ColumnMappings.Add("AlfOptionPercent80", "AlfOptionPercent80")
            tableMapping.ColumnMappings.Add("AlfOptionPercent100", "AlfOptionPercent100")
            tableMapping.ColumnMappings.Add("ModeAnnual", "ModeAnnual")
            tableMapping.ColumnMappings.Add("ModeSemiAnnual", "ModeSemiAnnual")
            tableMapping.ColumnMappings.Add("ModeQuarterly", "ModeQuarterly")
            tableMapping.ColumnMappings.Add("ModeMonthly", "ModeMonthly")
            tableMapping.ColumnMappings.Add("ModeCreditCard", "ModeCreditCard")
            tableMapping.ColumnMappings.Add("RateclassClassPreferred", "RateclassPreferred")
            tableMapping.ColumnMappings.Add("RateclassClassSelect", "RateclassSelect")
            tableMapping.ColumnMappings.Add("RateclassClassI", "RateclassClassI")
            tableMapping.ColumnMappings.Add("RateclassClassII", "RateclassClassII")
            tableMapping.ColumnMappings.Add("ProducerDiscountNone", "ProducerDiscountNone")
            tableMapping.ColumnMappings.Add("ProducerDiscountYes", "ProducerDiscountPercent5")
            tableMapping.ColumnMappings.Add("AssociationDiscountNone", "AssociationDiscountNone")
            tableMapping.ColumnMappings.Add("AssociationDiscountYes", "AssociationDiscountPercent5")
            tableMapping.ColumnMappings.Add("PartnersPartnersBothInsured", "PartnersBothInsured")
            tableMapping.ColumnMappings.Add("PartnersPartnersOneInsured", "PartnersOneInsured")
            tableMapping.ColumnMappings.Add("PartnersSingleOneInsured", "PartnersNone")
            tableMapping.ColumnMappings.Add("RateclassPreferred", "RateclassPreferred")
            tableMapping.ColumnMappings.Add("RateclassSelect", "RateclassSelect")
            tableMapping.ColumnMappings.Add("PartnersBothInsured", "PartnersBothInsured")
            tableMapping.ColumnMappings.Add("PartnersOneInsured", "PartnersOneInsured")
            tableMapping.ColumnMappings.Add("PartnersNone", "PartnersNone")
            tableMapping.ColumnMappings.Add("ProducerDiscountPercent5", "ProducerDiscountPercent5")
            tableMapping.ColumnMappings.Add("AssociationDiscountPercent5", "AssociationDiscountPercent5")
            tableMapping.ColumnMappings.Add("CommonEmployerDiscountNone", "CommonEmployerDiscountNone")
            tableMapping.ColumnMappings.Add("CommonEmployerDiscountPercent5", "CommonEmployerDiscountPercent5")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.LTC13ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Id, State, ElimDays0, ElimDays30, ElimDays60, ElimDays90, ElimDays180, ElimDays365, HhcBasicHhcOptionPercent50, HhcBasicHhcOptionPercent75, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         HhcBasicHhcOptionPercent100, HhcProfessionalHhcOptionPercent50, HhcProfessionalHhcOptionPercent75, HhcProfessionalHhcOptionPercent100, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         HhcElimWaiverNone, HhcElimWaiverYesElimDays0, HhcElimWaiverYesElimDays30, HhcElimWaiverYesElimDays60, HhcElimWaiverYesElimDays90, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         HhcElimWaiverYesElimDays180, HhcElimWaiverYesElimDays365, SharedCareNone, SharedCarePeriodDays720, SharedCarePeriodDays1080, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SharedCarePeriodDays1440, SharedCarePeriodDays1800, SharedCarePeriodDays2160, SharedCarePeriodDays2880, SecurityNone, SecurityYes, JointWopNone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         JointWopYes, CashNone, CashPercent30HhcOptionPercent50, CashPercent30HhcOptionPercent75, CashPercent30HhcOptionPercent100, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CashPercent40HhcOptionPercent50, CashPercent40HhcOptionPercent75, CashPercent40HhcOptionPercent100, SurvivorshipNone, SurvivorshipDays2520, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SurvivorshipDays2880, SurvivorshipDays3600, AlfOptionPercent50, AlfOptionPercent60, AlfOptionPercent70, AlfOptionPercent75, AlfOptionPercent80, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         AlfOptionPercent100, ModeAnnual, ModeSemiAnnual, ModeQuarterly, ModeMonthly, ModeCreditCard, RateclassPreferred, RateclassSelect, RateclassClassI, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         RateclassClassII, ProducerDiscountNone, ProducerDiscountPercent5, AssociationDiscountNone, AssociationDiscountPercent5, CommonEmployerDiscountNone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CommonEmployerDiscountPercent5, PartnersBothInsured, PartnersOneInsured, PartnersNone"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Misc"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        Id, State, ElimDays0, ElimDays30, ElimDays60, ElimDays90, ElimDays180, ElimDays365, HhcBasicHhcOptionPercent50, HhcBasicHhcOptionPercent75, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         HhcBasicHhcOptionPercent100, HhcProfessionalHhcOptionPercent50, HhcProfessionalHhcOptionPercent75, HhcProfessionalHhcOptionPercent100, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         HhcElimWaiverNone, HhcElimWaiverYesElimDays0, HhcElimWaiverYesElimDays30, HhcElimWaiverYesElimDays60, HhcElimWaiverYesElimDays90, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         HhcElimWaiverYesElimDays180, HhcElimWaiverYesElimDays365, SharedCareNone, SharedCarePeriodDays720, SharedCarePeriodDays1080, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SharedCarePeriodDays1440, SharedCarePeriodDays1800, SharedCarePeriodDays2160, SharedCarePeriodDays2880, SecurityNone, SecurityYes, JointWopNone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         JointWopYes, CashNone, CashPercent30HhcOptionPercent50, CashPercent30HhcOptionPercent75, CashPercent30HhcOptionPercent100, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CashPercent40HhcOptionPercent50, CashPercent40HhcOptionPercent75, CashPercent40HhcOptionPercent100, SurvivorshipNone, SurvivorshipDays2520, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SurvivorshipDays2880, SurvivorshipDays3600, AlfOptionPercent50, AlfOptionPercent60, AlfOptionPercent70, AlfOptionPercent75, AlfOptionPercent80, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         AlfOptionPercent100, ModeAnnual, ModeSemiAnnual, ModeQuarterly, ModeMonthly, ModeCreditCard, RateclassPreferred, RateclassSelect, RateclassClassI, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         RateclassClassII, ProducerDiscountNone, ProducerDiscountPercent5, AssociationDiscountNone, AssociationDiscountPercent5, CommonEmployerDiscountNone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CommonEmployerDiscountPercent5, PartnersBothInsured, PartnersOneInsured, PartnersNone"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Misc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (State = @state)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@state", Global.System.Data.SqlDbType.NVarChar, 2, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LTC13DataSet.MiscDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As LTC13DataSet.MiscDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LTC13DataSet.MiscDataTable = New LTC13DataSet.MiscDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByState(ByVal dataTable As LTC13DataSet.MiscDataTable, ByVal state As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (state Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(state,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
