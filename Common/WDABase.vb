''' <summary>
''' The data-access class that every screen of both programs goes through. It reaches the
''' program's database (MariaDB here, in place of the Access and SQL Server databases) with
''' MySqlConnector, using the connection settings in My.Settings. SQL names a stored procedure;
''' its parameters are bound by position, in the order they are added, as OLE DB binds them.
''' </summary>
Public Class WDABase
    Implements IDisposable

    Public SQL As String
    Public Command As MySqlCommand
    Public DataReader As MySqlDataReader
    Private objConnection As New MySqlConnection(ConnectionString)

    ''' <summary>
    ''' The one place the connection string is built from the program's settings.
    ''' </summary>
    Public Shared ReadOnly Property ConnectionString() As String
        Get
            Return "Server=" & My.Settings.DataSource & ";Database=" & My.Settings.InitialCatalog & _
                ";User ID=" & My.Settings.UserID & ";Password=" & My.Settings.Password
        End Get
    End Property

    Public Sub InitializeCommand()
        Command = New MySqlCommand("CALL " & SQL & "()", objConnection)
    End Sub

    ''' <summary>
    ''' Type and Size describe the OLE DB parameter; MySqlConnector takes the type from the value.
    ''' Each parameter adds one positional placeholder to the procedure call.
    ''' </summary>
    Public Sub AddParameter(ByVal Name As String, ByVal Type As OleDb.OleDbType, ByVal Size As Integer, ByVal Value As Object)
        Command.Parameters.Add(New MySqlParameter(Name, Value))
        Command.CommandText = "CALL " & SQL & "(" & String.Join(", ", Enumerable.Repeat("?", Command.Parameters.Count)) & ")"
    End Sub

    Public Sub OpenConnection()
        objConnection.Open()
    End Sub

    Public Sub CloseConnection()
        objConnection.Close()
    End Sub

    ''' <summary>
    ''' Runs the procedure named by SQL and fills its rows into a table of the given name.
    ''' </summary>
    Public Sub FillDataSet(ByVal objDataSet As DataSet, ByVal TableName As String)
        InitializeCommand()
        Using objAdapter As New MySqlDataAdapter(Command)
            objAdapter.Fill(objDataSet, TableName)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If DataReader IsNot Nothing Then DataReader.Dispose()
        If Command IsNot Nothing Then Command.Dispose()
        objConnection.Dispose()
    End Sub
End Class
