Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class AppointmentsTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Only a SELECT is prepared here; Fill runs it through index 0, while the write commands
        ''' are built in Update.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT ID, [Type], StartDate, EndDate, AllDay, Subject, Location, Description, Status, [Label], ResourceIDs, "& _
                            "RecurrenceInfo, ReminderInfo, TimeZoneId FROM Appointments")}
        End Function

        ''' <summary>
        ''' Loads the appointment rows with the command at index 0, the only one in
        ''' InitCommandCollection.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.AppointmentsDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.AppointmentsDataTable) As Integer
            ' The three write commands are created together on the first call, so checking
            ' InsertCommand alone is enough to build them once and reuse them afterwards.
            If (Me.Adapter.InsertCommand Is Nothing) Then
                ' OleDb binds ? placeholders by position, so the parameter list must follow the
                ' column order exactly. ID is among the inserted columns, so each new row must
                ' carry its own ID.
                Me.Adapter.InsertCommand = Me.Comando("INSERT INTO Appointments (ID, [Type], StartDate, EndDate, AllDay, Subject, Location, Description, Status, "& _
                            "[Label], ResourceIDs, RecurrenceInfo, ReminderInfo, TimeZoneId) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _
                            "?, ?)", _
                            Entero("ID"), Entero("Type"), Fecha("StartDate"), Fecha("EndDate"), Logico("AllDay"), _
                            Texto("Subject"), Texto("Location"), Texto("Description"), Entero("Status"), Entero("Label"), _
                            Entero("ResourceIDs"), Texto("RecurrenceInfo"), Texto("ReminderInfo"), Texto("TimeZoneId"))
                ' The key parameter comes last because its placeholder follows the thirteen SET
                ' values.
                Me.Adapter.UpdateCommand = Me.Comando("UPDATE Appointments SET [Type] = ?, StartDate = ?, EndDate = ?, AllDay = ?, Subject = ?, Location = ?, "& _
                            "Description = ?, Status = ?, [Label] = ?, ResourceIDs = ?, RecurrenceInfo = ?, ReminderInfo = ?, "& _
                            "TimeZoneId = ? WHERE (ID = ?)", _
                            Entero("Type"), Fecha("StartDate"), Fecha("EndDate"), Logico("AllDay"), Texto("Subject"), _
                            Texto("Location"), Texto("Description"), Entero("Status"), Entero("Label"), Entero("ResourceIDs"), _
                            Texto("RecurrenceInfo"), Texto("ReminderInfo"), Texto("TimeZoneId"), _
                            Original(Entero("ID")))
                Me.Adapter.DeleteCommand = Me.Comando("DELETE FROM Appointments WHERE (ID = ?)", Original(Entero("ID")))
            End If
            ' DbDataAdapter.Update runs the insert, update or delete command for each added,
            ' modified or deleted row and returns how many rows it changed.
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
