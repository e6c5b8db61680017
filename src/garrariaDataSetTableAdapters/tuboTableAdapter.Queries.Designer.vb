Namespace garrariaDataSetTableAdapters

    Partial Public Class tuboTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function ActualizarTubo(ByVal serial As String, ByVal modelo As String, ByVal var_a As Global.System.Nullable(Of Decimal), ByVal var_b As Global.System.Nullable(Of Decimal), ByVal var_c As Global.System.Nullable(Of Decimal), ByVal kv As Global.System.Nullable(Of Decimal), ByVal mas As Global.System.Nullable(Of Decimal), ByVal ma As Global.System.Nullable(Of Decimal), ByVal bsf As Global.System.Nullable(Of Decimal), ByVal dpfc As Global.System.Nullable(Of Decimal), ByVal marca As String, ByVal equipo As String, ByVal fdd As Global.System.Nullable(Of Decimal), ByVal sid As Global.System.Nullable(Of Decimal), ByVal nombre As String, ByVal vara1 As Global.System.Nullable(Of Decimal), ByVal vara2 As Global.System.Nullable(Of Decimal), ByVal vara3 As Global.System.Nullable(Of Decimal), ByVal vara4 As Global.System.Nullable(Of Decimal), ByVal vara5 As Global.System.Nullable(Of Decimal), ByVal vara6 As Global.System.Nullable(Of Decimal), ByVal varb1 As Global.System.Nullable(Of Decimal), ByVal varb2 As Global.System.Nullable(Of Decimal), ByVal varb3 As Global.System.Nullable(Of Decimal), ByVal varb4 As Global.System.Nullable(Of Decimal), ByVal varb5 As Global.System.Nullable(Of Decimal), ByVal varb6 As Global.System.Nullable(Of Decimal), ByVal varc1 As Global.System.Nullable(Of Decimal), ByVal varc2 As Global.System.Nullable(Of Decimal), ByVal varc3 As Global.System.Nullable(Of Decimal), ByVal varc4 As Global.System.Nullable(Of Decimal), ByVal varc5 As Global.System.Nullable(Of Decimal), ByVal varc6 As Global.System.Nullable(Of Decimal), ByVal vard1 As Global.System.Nullable(Of Decimal), ByVal vard2 As Global.System.Nullable(Of Decimal), ByVal vard3 As Global.System.Nullable(Of Decimal), ByVal vard4 As Global.System.Nullable(Of Decimal), ByVal vard5 As Global.System.Nullable(Of Decimal), ByVal vard6 As Global.System.Nullable(Of Decimal), ByVal vare1 As Global.System.Nullable(Of Decimal), ByVal vare2 As Global.System.Nullable(Of Decimal), ByVal vare3 As Global.System.Nullable(Of Decimal), ByVal vare4 As Global.System.Nullable(Of Decimal), ByVal vare5 As Global.System.Nullable(Of Decimal), ByVal vare6 As Global.System.Nullable(Of Decimal), ByVal Original_Id As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (serial Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(serial,String)
            End If
            If (modelo Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(modelo,String)
            End If
            If (var_a.HasValue = true) Then
                command.Parameters(2).Value = CType(var_a.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (var_b.HasValue = true) Then
                command.Parameters(3).Value = CType(var_b.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (var_c.HasValue = true) Then
                command.Parameters(4).Value = CType(var_c.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (kv.HasValue = true) Then
                command.Parameters(5).Value = CType(kv.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mas.HasValue = true) Then
                command.Parameters(6).Value = CType(mas.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ma.HasValue = true) Then
                command.Parameters(7).Value = CType(ma.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (bsf.HasValue = true) Then
                command.Parameters(8).Value = CType(bsf.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (dpfc.HasValue = true) Then
                command.Parameters(9).Value = CType(dpfc.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (marca Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(marca,String)
            End If
            If (equipo Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(equipo,String)
            End If
            If (fdd.HasValue = true) Then
                command.Parameters(12).Value = CType(fdd.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (sid.HasValue = true) Then
                command.Parameters(13).Value = CType(sid.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (nombre Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(nombre,String)
            End If
            If (vara1.HasValue = true) Then
                command.Parameters(15).Value = CType(vara1.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (vara2.HasValue = true) Then
                command.Parameters(16).Value = CType(vara2.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (vara3.HasValue = true) Then
                command.Parameters(17).Value = CType(vara3.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (vara4.HasValue = true) Then
                command.Parameters(18).Value = CType(vara4.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (vara5.HasValue = true) Then
                command.Parameters(19).Value = CType(vara5.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (vara6.HasValue = true) Then
                command.Parameters(20).Value = CType(vara6.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (varb1.HasValue = true) Then
                command.Parameters(21).Value = CType(varb1.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (varb2.HasValue = true) Then
                command.Parameters(22).Value = CType(varb2.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (varb3.HasValue = true) Then
                command.Parameters(23).Value = CType(varb3.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (varb4.HasValue = true) Then
                command.Parameters(24).Value = CType(varb4.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (varb5.HasValue = true) Then
                command.Parameters(25).Value = CType(varb5.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (varb6.HasValue = true) Then
                command.Parameters(26).Value = CType(varb6.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (varc1.HasValue = true) Then
                command.Parameters(27).Value = CType(varc1.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (varc2.HasValue = true) Then
                command.Parameters(28).Value = CType(varc2.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (varc3.HasValue = true) Then
                command.Parameters(29).Value = CType(varc3.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (varc4.HasValue = true) Then
                command.Parameters(30).Value = CType(varc4.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (varc5.HasValue = true) Then
                command.Parameters(31).Value = CType(varc5.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (varc6.HasValue = true) Then
                command.Parameters(32).Value = CType(varc6.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (vard1.HasValue = true) Then
                command.Parameters(33).Value = CType(vard1.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (vard2.HasValue = true) Then
                command.Parameters(34).Value = CType(vard2.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (vard3.HasValue = true) Then
                command.Parameters(35).Value = CType(vard3.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (vard4.HasValue = true) Then
                command.Parameters(36).Value = CType(vard4.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (vard5.HasValue = true) Then
                command.Parameters(37).Value = CType(vard5.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (vard6.HasValue = true) Then
                command.Parameters(38).Value = CType(vard6.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (vare1.HasValue = true) Then
                command.Parameters(39).Value = CType(vare1.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (vare2.HasValue = true) Then
                command.Parameters(40).Value = CType(vare2.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (vare3.HasValue = true) Then
                command.Parameters(41).Value = CType(vare3.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (vare4.HasValue = true) Then
                command.Parameters(42).Value = CType(vare4.Value,Decimal)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (vare5.HasValue = true) Then
                command.Parameters(43).Value = CType(vare5.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (vare6.HasValue = true) Then
                command.Parameters(44).Value = CType(vare6.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            command.Parameters(45).Value = CType(Original_Id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function AgregarTubo(ByVal serial As String, ByVal modelo As String, ByVal var_a As Global.System.Nullable(Of Decimal), ByVal var_b As Global.System.Nullable(Of Decimal), ByVal var_c As Global.System.Nullable(Of Decimal), ByVal kv As Global.System.Nullable(Of Decimal), ByVal mas As Global.System.Nullable(Of Decimal), ByVal ma As Global.System.Nullable(Of Decimal), ByVal fdd As Global.System.Nullable(Of Decimal), ByVal bsf As Global.System.Nullable(Of Decimal), ByVal dpfc As Global.System.Nullable(Of Decimal), ByVal marca As String, ByVal equipo As String, ByVal sid As Global.System.Nullable(Of Decimal), ByVal nombre As String, ByVal vara1 As Global.System.Nullable(Of Decimal), ByVal varb1 As Global.System.Nullable(Of Decimal), ByVal varc1 As Global.System.Nullable(Of Decimal), ByVal vara2 As Global.System.Nullable(Of Decimal), ByVal varb2 As Global.System.Nullable(Of Decimal), ByVal varc2 As Global.System.Nullable(Of Decimal), ByVal vara3 As Global.System.Nullable(Of Decimal), ByVal varb3 As Global.System.Nullable(Of Decimal), ByVal varc3 As Global.System.Nullable(Of Decimal), ByVal vara4 As Global.System.Nullable(Of Decimal), ByVal varb4 As Global.System.Nullable(Of Decimal), ByVal varc4 As Global.System.Nullable(Of Decimal), ByVal vara5 As Global.System.Nullable(Of Decimal), ByVal varb5 As Global.System.Nullable(Of Decimal), ByVal varc5 As Global.System.Nullable(Of Decimal), ByVal vara6 As Global.System.Nullable(Of Decimal), ByVal varb6 As Global.System.Nullable(Of Decimal), ByVal varc6 As Global.System.Nullable(Of Decimal), ByVal vard1 As Global.System.Nullable(Of Decimal), ByVal vare1 As Global.System.Nullable(Of Decimal), ByVal vard2 As Global.System.Nullable(Of Decimal), ByVal vare2 As Global.System.Nullable(Of Decimal), ByVal vard3 As Global.System.Nullable(Of Decimal), ByVal vare3 As Global.System.Nullable(Of Decimal), ByVal vard4 As Global.System.Nullable(Of Decimal), ByVal vare4 As Global.System.Nullable(Of Decimal), ByVal vard5 As Global.System.Nullable(Of Decimal), ByVal vare5 As Global.System.Nullable(Of Decimal), ByVal vard6 As Global.System.Nullable(Of Decimal), ByVal vare6 As Global.System.Nullable(Of Decimal)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            If (serial Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(serial,String)
            End If
            If (modelo Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(modelo,String)
            End If
            If (var_a.HasValue = true) Then
                command.Parameters(2).Value = CType(var_a.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (var_b.HasValue = true) Then
                command.Parameters(3).Value = CType(var_b.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (var_c.HasValue = true) Then
                command.Parameters(4).Value = CType(var_c.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (kv.HasValue = true) Then
                command.Parameters(5).Value = CType(kv.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mas.HasValue = true) Then
                command.Parameters(6).Value = CType(mas.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ma.HasValue = true) Then
                command.Parameters(7).Value = CType(ma.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (fdd.HasValue = true) Then
                command.Parameters(8).Value = CType(fdd.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (bsf.HasValue = true) Then
                command.Parameters(9).Value = CType(bsf.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (dpfc.HasValue = true) Then
                command.Parameters(10).Value = CType(dpfc.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (marca Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(marca,String)
            End If
            If (equipo Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(equipo,String)
            End If
            If (sid.HasValue = true) Then
                command.Parameters(13).Value = CType(sid.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (nombre Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(nombre,String)
            End If
            If (vara1.HasValue = true) Then
                command.Parameters(15).Value = CType(vara1.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (varb1.HasValue = true) Then
                command.Parameters(16).Value = CType(varb1.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (varc1.HasValue = true) Then
                command.Parameters(17).Value = CType(varc1.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (vara2.HasValue = true) Then
                command.Parameters(18).Value = CType(vara2.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (varb2.HasValue = true) Then
                command.Parameters(19).Value = CType(varb2.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (varc2.HasValue = true) Then
                command.Parameters(20).Value = CType(varc2.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (vara3.HasValue = true) Then
                command.Parameters(21).Value = CType(vara3.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (varb3.HasValue = true) Then
                command.Parameters(22).Value = CType(varb3.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (varc3.HasValue = true) Then
                command.Parameters(23).Value = CType(varc3.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (vara4.HasValue = true) Then
                command.Parameters(24).Value = CType(vara4.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (varb4.HasValue = true) Then
                command.Parameters(25).Value = CType(varb4.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (varc4.HasValue = true) Then
                command.Parameters(26).Value = CType(varc4.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (vara5.HasValue = true) Then
                command.Parameters(27).Value = CType(vara5.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (varb5.HasValue = true) Then
                command.Parameters(28).Value = CType(varb5.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (varc5.HasValue = true) Then
                command.Parameters(29).Value = CType(varc5.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (vara6.HasValue = true) Then
                command.Parameters(30).Value = CType(vara6.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (varb6.HasValue = true) Then
                command.Parameters(31).Value = CType(varb6.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (varc6.HasValue = true) Then
                command.Parameters(32).Value = CType(varc6.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (vard1.HasValue = true) Then
                command.Parameters(33).Value = CType(vard1.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (vare1.HasValue = true) Then
                command.Parameters(34).Value = CType(vare1.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (vard2.HasValue = true) Then
                command.Parameters(35).Value = CType(vard2.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (vare2.HasValue = true) Then
                command.Parameters(36).Value = CType(vare2.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (vard3.HasValue = true) Then
                command.Parameters(37).Value = CType(vard3.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (vare3.HasValue = true) Then
                command.Parameters(38).Value = CType(vare3.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (vard4.HasValue = true) Then
                command.Parameters(39).Value = CType(vard4.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (vare4.HasValue = true) Then
                command.Parameters(40).Value = CType(vare4.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (vard5.HasValue = true) Then
                command.Parameters(41).Value = CType(vard5.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (vare5.HasValue = true) Then
                command.Parameters(42).Value = CType(vare5.Value,Decimal)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (vard6.HasValue = true) Then
                command.Parameters(43).Value = CType(vard6.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (vare6.HasValue = true) Then
                command.Parameters(44).Value = CType(vare6.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function BorrarTubo(ByVal Id As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(Id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class

End Namespace
