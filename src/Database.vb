''' <summary>
''' The connections and adapters the forms share, under the names each form uses. Every connection
''' opens the database that the Connection_string resource names.
''' </summary>
Public Module Database

    Public StatementConnection As New OleDb.OleDbConnection(LocalizedResources.GetConnectionString())
    Public StatementAdapter As OleDb.OleDbDataAdapter

    Public pripojeniedatabazy As New OleDb.OleDbConnection(LocalizedResources.GetConnectionString())
    Public AdapterProgramDatabaza As OleDb.OleDbDataAdapter

    Public Connection As New OleDb.OleDbConnection(LocalizedResources.GetConnectionString())
    Public Adapter As OleDb.OleDbDataAdapter

    Public MyDBconnection As New OleDb.OleDbConnection(LocalizedResources.GetConnectionString())

    Public conAccess As New OleDb.OleDbConnection(LocalizedResources.GetConnectionString())
    Public dap As OleDb.OleDbDataAdapter

    ''' <summary>
    ''' Gives the value as an SQL string literal, its quotes doubled. The callers pass kind 2, text.
    ''' </summary>
    Public Function dbnorm(ByVal value As String, ByVal kind As Integer) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function

End Module
