Option Strict Off
Option Explicit On

Partial Public Class LTC13DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MiscRow
        Inherits Global.System.Data.DataRow
        
        Private tableMisc As MiscDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcProfessionalHhcOptionPercent100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcProfessionalHhcOptionPercent100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcProfessionalHhcOptionPercent100' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcProfessionalHhcOptionPercent100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcElimWaiverNone() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcElimWaiverNoneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcElimWaiverNone' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcElimWaiverNoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcElimWaiverYesElimDays0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcElimWaiverYesElimDays0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcElimWaiverYesElimDays0' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcElimWaiverYesElimDays0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcElimWaiverYesElimDays30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcElimWaiverYesElimDays30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcElimWaiverYesElimDays30' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcElimWaiverYesElimDays30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcElimWaiverYesElimDays60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcElimWaiverYesElimDays60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcElimWaiverYesElimDays60' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcElimWaiverYesElimDays60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcElimWaiverYesElimDays90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcElimWaiverYesElimDays90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcElimWaiverYesElimDays90' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcElimWaiverYesElimDays90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcElimWaiverYesElimDays180() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcElimWaiverYesElimDays180Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcElimWaiverYesElimDays180' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcElimWaiverYesElimDays180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HhcElimWaiverYesElimDays365() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.HhcElimWaiverYesElimDays365Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HhcElimWaiverYesElimDays365' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.HhcElimWaiverYesElimDays365Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SharedCareNone() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SharedCareNoneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SharedCareNone' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SharedCareNoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SharedCarePeriodDays720() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SharedCarePeriodDays720Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SharedCarePeriodDays720' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SharedCarePeriodDays720Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SharedCarePeriodDays1080() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SharedCarePeriodDays1080Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SharedCarePeriodDays1080' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SharedCarePeriodDays1080Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SharedCarePeriodDays1440() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SharedCarePeriodDays1440Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SharedCarePeriodDays1440' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SharedCarePeriodDays1440Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SharedCarePeriodDays1800() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SharedCarePeriodDays1800Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SharedCarePeriodDays1800' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SharedCarePeriodDays1800Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SharedCarePeriodDays2160() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SharedCarePeriodDays2160Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SharedCarePeriodDays2160' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SharedCarePeriodDays2160Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SharedCarePeriodDays2880() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SharedCarePeriodDays2880Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SharedCarePeriodDays2880' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SharedCarePeriodDays2880Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecurityNone() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SecurityNoneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecurityNone' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SecurityNoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecurityYes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SecurityYesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecurityYes' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SecurityYesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JointWopNone() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.JointWopNoneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JointWopNone' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.JointWopNoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JointWopYes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.JointWopYesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JointWopYes' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.JointWopYesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashNone() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.CashNoneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashNone' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.CashNoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashPercent30HhcOptionPercent50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.CashPercent30HhcOptionPercent50Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPercent30HhcOptionPercent50' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.CashPercent30HhcOptionPercent50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashPercent30HhcOptionPercent75() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.CashPercent30HhcOptionPercent75Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPercent30HhcOptionPercent75' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.CashPercent30HhcOptionPercent75Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashPercent30HhcOptionPercent100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.CashPercent30HhcOptionPercent100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPercent30HhcOptionPercent100' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.CashPercent30HhcOptionPercent100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashPercent40HhcOptionPercent50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.CashPercent40HhcOptionPercent50Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPercent40HhcOptionPercent50' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.CashPercent40HhcOptionPercent50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashPercent40HhcOptionPercent75() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.CashPercent40HhcOptionPercent75Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPercent40HhcOptionPercent75' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.CashPercent40HhcOptionPercent75Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashPercent40HhcOptionPercent100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.CashPercent40HhcOptionPercent100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPercent40HhcOptionPercent100' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.CashPercent40HhcOptionPercent100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SurvivorshipNone() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SurvivorshipNoneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurvivorshipNone' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SurvivorshipNoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SurvivorshipDays2520() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SurvivorshipDays2520Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurvivorshipDays2520' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SurvivorshipDays2520Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SurvivorshipDays2880() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SurvivorshipDays2880Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurvivorshipDays2880' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SurvivorshipDays2880Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SurvivorshipDays3600() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.SurvivorshipDays3600Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurvivorshipDays3600' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.SurvivorshipDays3600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlfOptionPercent50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.AlfOptionPercent50Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlfOptionPercent50' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.AlfOptionPercent50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlfOptionPercent60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.AlfOptionPercent60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlfOptionPercent60' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.AlfOptionPercent60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlfOptionPercent70() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.AlfOptionPercent70Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlfOptionPercent70' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.AlfOptionPercent70Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlfOptionPercent75() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.AlfOptionPercent75Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlfOptionPercent75' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.AlfOptionPercent75Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlfOptionPercent80() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.AlfOptionPercent80Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlfOptionPercent80' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.AlfOptionPercent80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlfOptionPercent100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMisc.AlfOptionPercent100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlfOptionPercent100' in table 'Misc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMisc.AlfOptionPercent100Column) = value
            End Set
        End Property
        
    End Class
    
End Class
