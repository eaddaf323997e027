''' <summary>
''' Database access shared by the topic handlers of Mdi and the cells of the Hanuman screens. The
''' connection string is the application setting HanumaanJyotishConnectionString.
''' </summary>
Module Database
    ''' <summary>
    ''' The reader of the last query, left open for the caller to read.
    ''' </summary>
    Public MyReader As SqlDataReader

    ''' <summary>
    ''' Runs one query on SQL Server and leaves its open reader in MyReader. No caller closes the
    ''' reader, so the previous reader and its connection are closed here first.
    ''' </summary>
    Public Sub executereader(ByVal sql As String)
        If MyReader IsNot Nothing Then MyReader.Close()
        Dim con As New SqlConnection(My.Settings.HanumaanJyotishConnectionString)
        Try
            con.Open()
            MyReader = New SqlCommand(sql, con).ExecuteReader(CommandBehavior.CloseConnection)
        Catch
            con.Close()
            Throw
        End Try
    End Sub
End Module
