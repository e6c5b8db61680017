Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters
    
    Partial Public Class tuboTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal serial As String, ByVal modelo As String, ByVal var_a As Global.System.Nullable(Of Single), ByVal var_b As Global.System.Nullable(Of Single), ByVal var_c As Global.System.Nullable(Of Single), ByVal kv As Global.System.Nullable(Of Single), ByVal mas As Global.System.Nullable(Of Single), ByVal ma As Global.System.Nullable(Of Single), ByVal bsf As Global.System.Nullable(Of Single), ByVal dpfc As Global.System.Nullable(Of Single), ByVal marca As String, ByVal equipo As String, ByVal fdd As Global.System.Nullable(Of Single), ByVal sid As Global.System.Nullable(Of Single), ByVal nombre As String, ByVal vara1 As Global.System.Nullable(Of Single), ByVal vara2 As Global.System.Nullable(Of Single), ByVal vara3 As Global.System.Nullable(Of Single), ByVal vara4 As Global.System.Nullable(Of Single), ByVal vara5 As Global.System.Nullable(Of Single), ByVal vara6 As Global.System.Nullable(Of Single), ByVal varb1 As Global.System.Nullable(Of Single), ByVal varb2 As Global.System.Nullable(Of Single), ByVal varb3 As Global.System.Nullable(Of Single), ByVal varb4 As Global.System.Nullable(Of Single), ByVal varb5 As Global.System.Nullable(Of Single), ByVal varb6 As Global.System.Nullable(Of Single), ByVal varc1 As Global.System.Nullable(Of Single), ByVal varc2 As Global.System.Nullable(Of Single), ByVal varc3 As Global.System.Nullable(Of Single), ByVal varc4 As Global.System.Nullable(Of Single), ByVal varc5 As Global.System.Nullable(Of Single), ByVal varc6 As Global.System.Nullable(Of Single), ByVal vard1 As Global.System.Nullable(Of Single), ByVal vard2 As Global.System.Nullable(Of Single), ByVal vard3 As Global.System.Nullable(Of Single), ByVal vard4 As Global.System.Nullable(Of Single), ByVal vard5 As Global.System.Nullable(Of Single), ByVal vard6 As Global.System.Nullable(Of Single), ByVal vare1 As Global.System.Nullable(Of Single), ByVal vare2 As Global.System.Nullable(Of Single), ByVal vare3 As Global.System.Nullable(Of Single), ByVal vare4 As Global.System.Nullable(Of Single), ByVal vare5 As Global.System.Nullable(Of Single), ByVal vare6 As Global.System.Nullable(Of Single)) As Integer
            If (serial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(serial,String)
            End If
            If (modelo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(modelo,String)
            End If
            If (var_a.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(var_a.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (var_b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(var_b.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (var_c.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(var_c.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (kv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(kv.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(mas.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ma.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ma.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (bsf.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(bsf.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (dpfc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(dpfc.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (marca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(marca,String)
            End If
            If (equipo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(equipo,String)
            End If
            If (fdd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(fdd.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (sid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(sid.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (nombre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(nombre,String)
            End If
            If (vara1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(vara1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (vara2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(vara2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (vara3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(vara3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (vara4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(vara4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (vara5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(vara5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (vara6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(vara6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (varb1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(varb1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (varb2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(varb2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (varb3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(varb3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (varb4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(varb4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (varb5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(varb5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (varb6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(varb6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (varc1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(varc1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (varc2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(varc2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (varc3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(varc3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (varc4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(varc4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (varc5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(varc5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (varc6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(varc6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (vard1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(vard1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (vard2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(vard2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (vard3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(vard3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (vard4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(vard4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (vard5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(vard5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (vard6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(vard6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (vare1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(vare1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (vare2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(vare2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (vare3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(vare3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (vare4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(vare4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (vare5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(vare5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (vare6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(vare6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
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
