''' <summary>
''' One shared connection for the forms: callers open it with connect, run any number of
''' parameterised commands through the exec functions, and close it with disconnect. Each exec
''' builds a fresh SqlCommand on that connection.
''' </summary>
Module SQLKonek
    Public conn As New SqlConnection(My.Settings.Database1ConnectionString)

    Public Sub connect()
        conn.Open()
    End Sub

    Public Sub disconnect()
        conn.Close()
    End Sub

    Private Function command(ByVal sql As String, ByVal params() As SqlParameter) As SqlCommand
        Dim cmd As New SqlCommand(sql, conn)
        cmd.Parameters.AddRange(params)
        Return cmd
    End Function

    Public Function execQueryFillTable(ByVal sql As String, ByVal ParamArray params() As SqlParameter) As DataTable
        Dim table As New DataTable
        Dim adapter As New SqlDataAdapter(command(sql, params))
        adapter.Fill(table)
        Return table
    End Function

    Public Function execGetValue(ByVal sql As String, ByVal ParamArray params() As SqlParameter) As String
        ' Convert.ToString turns an absent row or a NULL into an empty string.
        Return Convert.ToString(command(sql, params).ExecuteScalar())
    End Function

    Public Function execNonQuery(ByVal sql As String, ByVal ParamArray params() As SqlParameter) As Integer
        Return command(sql, params).ExecuteNonQuery()
    End Function
End Module
