' Stand-in for the ADO COM library (ADODB): Command with positional ? parameters.
Imports Mono.Data.Sqlite

Namespace ADODB
    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New Parameters

        Public Function CreateParameter(Name As String, Type As DataTypeEnum, Direction As ParameterDirectionEnum, Size As Integer, Value As Object) As Parameter
            ' Only Value is kept; the name, type, direction and size that ADO's CreateParameter
            ' sets on the Parameter are ignored here.
            Return New Parameter With {.Value = Value}
        End Function

        Public Sub Execute()
            Using c As SqliteCommand = MakeCommand()
                c.ExecuteNonQuery()
            End Using
        End Sub

        Friend Function MakeCommand(Optional sql As String = Nothing) As SqliteCommand
            Dim c As SqliteCommand = ActiveConnection.NewCommand(If(sql, CommandText))
            For Each p As Parameter In Parameters.Items
                c.Parameters.Add(New SqliteParameter With {.Value = Recordset.ToStorage(p.Value)})
            Next
            Return c
        End Function
    End Class

    Public Class Parameters
        Friend ReadOnly Items As New List(Of Parameter)

        Public Sub Append(Parameter As Parameter)
            Items.Add(Parameter)
        End Sub
    End Class

    Public Class Parameter
        Public Property Value As Object
    End Class
End Namespace
