''' <summary>
''' Test helper: one parameterised statement against the program's database (its ? marks take
''' the values in order); returns the first value of the result.
''' </summary>
Public Module Database
    Public Function Scalar(ByVal strSQL As String, ByVal ParamArray Values() As Object) As Object
        Using objConnection As New MySqlConnection(WDABase.ConnectionString), objCommand As New MySqlCommand(strSQL, objConnection)
            For Each objValue As Object In Values
                objCommand.Parameters.Add(New MySqlParameter() With {.Value = objValue})
            Next
            objConnection.Open()
            Return objCommand.ExecuteScalar()
        End Using
    End Function
End Module
