' Stand-in for System.Data.OleDb.OleDbParameter (the Access database engine is not available here):
' holds a positional parameter; its value is converted to the .NET type of its OleDbType when the command runs.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits Common.DbParameter

        ''' <summary>
        ''' OleDbType and DbType are separate properties in this stub: setting one leaves the other
        ''' unchanged, and neither is inferred from Value, unlike the real parameter, which keeps
        ''' the two in step.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, sourceColumn As String)
            ParameterName = name : OleDbType = dataType : Me.Size = size : Me.SourceColumn = sourceColumn
        End Sub

        ''' <summary>
        ''' This stub drops precision and scale because it has no Precision or Scale properties; the
        ''' real constructor stores both.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction : Me.SourceVersion = sourceVersion : Me.SourceColumnNullMapping = sourceColumnNullMapping : Me.Value = value
        End Sub

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub

        ' The value as the provider hands it on: converted (current culture) to the type the OleDbType stands for.
        Friend Function BoundValue() As Object
            If Value Is Nothing OrElse TypeOf Value Is DBNull Then Return DBNull.Value
            Dim t As Type = Nothing
            Select Case OleDbType
                Case OleDbType.WChar, OleDbType.VarWChar, OleDbType.LongVarWChar, OleDbType.Char, OleDbType.VarChar, OleDbType.LongVarChar, OleDbType.BSTR : t = GetType(String)
                Case OleDbType.Integer : t = GetType(Integer)
                Case OleDbType.SmallInt : t = GetType(Short)
                Case OleDbType.UnsignedTinyInt : t = GetType(Byte)
                Case OleDbType.BigInt : t = GetType(Long)
                Case OleDbType.Single : t = GetType(Single)
                Case OleDbType.Double : t = GetType(Double)
                Case OleDbType.Decimal, OleDbType.Numeric, OleDbType.Currency : t = GetType(Decimal)
                Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp : t = GetType(DateTime)
                Case OleDbType.Boolean : t = GetType(Boolean)
            End Select
            If t Is Nothing OrElse t Is Value.GetType() Then Return Value
            Return Convert.ChangeType(Value, t, Globalization.CultureInfo.CurrentCulture)
        End Function
    End Class
End Namespace
