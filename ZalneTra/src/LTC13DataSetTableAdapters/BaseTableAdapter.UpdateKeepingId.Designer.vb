Namespace LTC13DataSetTableAdapters
    
    Partial Public Class BaseTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal State As String,  _
                    ByVal Period As String,  _
                    ByVal Sex As String,  _
                    ByVal Age18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age36 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age37 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age38 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age39 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age40 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age41 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age42 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age43 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age44 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age45 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age46 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age47 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age48 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age49 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age51 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age52 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age53 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age54 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age55 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age56 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age57 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age58 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age59 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age60 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age61 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age62 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age63 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age64 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age65 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age66 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age67 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age68 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age69 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age70 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age71 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age72 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age73 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age74 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age75 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age76 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age77 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age78 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age79 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age80 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age81 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age82 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age83 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age84 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age85 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age86 As Global.System.Nullable(Of Decimal),  _
                    ByVal Age87 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Id As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Period As String,  _
                    ByVal Original_Sex As String,  _
                    ByVal Original_Age18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age36 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age37 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age38 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age39 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age40 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age41 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age42 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age43 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age44 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age45 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age46 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age47 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age48 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age49 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age51 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age52 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age53 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age54 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age55 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age56 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age57 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age58 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age59 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age60 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age61 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age62 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age63 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age64 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age65 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age66 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age67 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age68 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age69 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age70 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age71 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age72 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age73 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age74 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age75 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age76 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age77 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age78 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age79 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age80 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age81 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age82 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age83 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age84 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age85 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age86 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Age87 As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(Original_Id, State, Period, Sex, Age18, Age36, Age37, Age38, Age39, Age40, Age41, Age42, Age43, Age44, Age45, Age46, Age47, Age48, Age49, Age50, Age51, Age52, Age53, Age54, Age55, Age56, Age57, Age58, Age59, Age60, Age61, Age62, Age63, Age64, Age65, Age66, Age67, Age68, Age69, Age70, Age71, Age72, Age73, Age74, Age75, Age76, Age77, Age78, Age79, Age80, Age81, Age82, Age83, Age84, Age85, Age86, Age87, Original_Id, Original_State, Original_Period, Original_Sex, Original_Age18, Original_Age36, Original_Age37, Original_Age38, Original_Age39, Original_Age40, Original_Age41, Original_Age42, Original_Age43, Original_Age44, Original_Age45, Original_Age46, Original_Age47, Original_Age48, Original_Age49, Original_Age50, Original_Age51, Original_Age52, Original_Age53, Original_Age54, Original_Age55, Original_Age56, Original_Age57, Original_Age58, Original_Age59, Original_Age60, Original_Age61, Original_Age62, Original_Age63, Original_Age64, Original_Age65, Original_Age66, Original_Age67, Original_Age68, Original_Age69, Original_Age70, Original_Age71, Original_Age72, Original_Age73, Original_Age74, Original_Age75, Original_Age76, Original_Age77, Original_Age78, Original_Age79, Original_Age80, Original_Age81, Original_Age82, Original_Age83, Original_Age84, Original_Age85, Original_Age86, Original_Age87)
        End Function
        
    End Class
    
End Namespace
