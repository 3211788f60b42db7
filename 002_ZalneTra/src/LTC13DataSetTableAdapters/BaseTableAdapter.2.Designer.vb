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
    End Class
    
End Namespace
