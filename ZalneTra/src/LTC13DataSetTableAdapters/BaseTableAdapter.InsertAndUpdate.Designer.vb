Option Strict Off
Option Explicit On

Namespace LTC13DataSetTableAdapters
    
    Partial Public Class BaseTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Id As String,  _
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
                    ByVal Age87 As Global.System.Nullable(Of Decimal)) As Integer
            If (Id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Id")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Id,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(State,String)
            End If
            If (Period Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Period,String)
            End If
            If (Sex Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Sex,String)
            End If
            If (Age18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Age18.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Age36.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Age36.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Age37.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Age37.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Age38.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Age38.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Age39.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Age39.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Age40.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Age40.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Age41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Age41.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Age42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Age42.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Age43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Age43.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Age44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Age44.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Age45.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Age45.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Age46.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Age46.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Age47.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Age47.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Age48.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Age48.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Age49.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Age49.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Age50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Age50.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Age51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Age51.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Age52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Age52.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Age53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Age53.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Age54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Age54.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Age55.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Age55.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Age56.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Age56.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Age57.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Age57.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Age58.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Age58.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Age59.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Age59.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Age60.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Age60.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Age61.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Age61.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Age62.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Age62.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Age63.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Age63.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Age64.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Age64.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Age65.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Age65.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Age66.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Age66.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Age67.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Age67.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Age68.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Age68.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Age69.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Age69.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Age70.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Age70.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Age71.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Age71.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Age72.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Age72.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Age73.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Age73.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Age74.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Age74.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Age75.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Age75.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Age76.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Age76.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Age77.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Age77.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Age78.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Age78.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Age79.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Age79.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Age80.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Age80.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Age81.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Age81.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Age82.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Age82.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Age83.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Age83.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Age84.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Age84.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Age85.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Age85.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Age86.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Age86.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Age87.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Age87.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Id As String,  _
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
            If (Id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Id")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Id,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(State,String)
            End If
            If (Period Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Period,String)
            End If
            If (Sex Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Sex,String)
            End If
            If (Age18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Age18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Age36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Age36.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Age37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Age37.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Age38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Age38.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Age39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Age39.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Age40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Age40.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Age41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Age41.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Age42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Age42.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Age43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Age43.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Age44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Age44.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Age45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Age45.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Age46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Age46.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Age47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Age47.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Age48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Age48.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Age49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Age49.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Age50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Age50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Age51.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Age51.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Age52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Age52.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Age53.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Age53.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Age54.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Age54.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Age55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Age55.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Age56.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Age56.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Age57.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Age57.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Age58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Age58.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Age59.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Age59.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Age60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Age60.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Age61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Age61.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Age62.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Age62.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Age63.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Age63.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Age64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Age64.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Age65.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Age65.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Age66.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Age66.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Age67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Age67.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Age68.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Age68.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Age69.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Age69.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Age70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Age70.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Age71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Age71.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Age72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Age72.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Age73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Age73.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Age74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Age74.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Age75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Age75.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Age76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Age76.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Age77.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Age77.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Age78.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Age78.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Age79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Age79.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Age80.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Age80.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Age81.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Age81.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Age82.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Age82.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Age83.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Age83.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Age84.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Age84.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Age85.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Age85.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Age86.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Age86.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Age87.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Age87.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_Id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Id")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Id,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_State,String)
            End If
            If (Original_Period Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Period,String)
            End If
            If (Original_Sex Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Sex,String)
            End If
            If (Original_Age18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Age18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_Age36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Age36.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_Age37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Age37.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_Age38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Age38.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_Age39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Age39.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_Age40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Age40.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_Age41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Age41.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_Age42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Age42.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_Age43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Age43.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_Age44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Age44.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_Age45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Age45.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_Age46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Age46.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_Age47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Age47.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_Age48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Age48.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_Age49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Age49.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_Age50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Age50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_Age51.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Age51.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_Age52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Age52.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_Age53.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Age53.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_Age54.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Age54.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_Age55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Age55.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_Age56.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Age56.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_Age57.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Age57.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_Age58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Age58.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_Age59.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Age59.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_Age60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Age60.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_Age61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Age61.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_Age62.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Age62.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_Age63.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Age63.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_Age64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Age64.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_Age65.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Age65.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_Age66.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Age66.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_Age67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Age67.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_Age68.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Age68.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_Age69.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Age69.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_Age70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Age70.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_Age71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Age71.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_Age72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Age72.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_Age73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Age73.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_Age74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Age74.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_Age75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Age75.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_Age76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Age76.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_Age77.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Age77.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_Age78.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Age78.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_Age79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Age79.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_Age80.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Age80.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_Age81.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Age81.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_Age82.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Age82.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_Age83.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Age83.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_Age84.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Age84.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_Age85.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Age85.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_Age86.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Age86.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_Age87.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Age87.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
