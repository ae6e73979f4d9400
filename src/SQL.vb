''' <summary>
''' Each helper opens its own OLEDB connection from the given string, runs one statement and closes
''' it. SendSQL returns a scalar through Result_ or discards results, and SendSQLIDENTITY returns
''' the autonumber generated by its statement.
''' </summary>
Module SQL
    '------------------------------------------------------------------------------------------
    Sub SendSQL(ByVal connectionString, ByVal queryString, ByVal Tipo, ByRef Result_)
        Dim Resultado_temp

        Using connection As New System.Data.OleDb.OleDbConnection(connectionString)
            Dim command As New System.Data.OleDb.OleDbCommand(queryString, connection)

            connection.Open()

            ' Tipo 1 returns the first column of the first row, and Tipo 2 discards results. Any
            ' other value runs nothing and leaves Result_ unchanged.
            Select Case Tipo
                Case 1
                    Resultado_temp = command.ExecuteScalar
                    Result_ = Resultado_temp

                Case 2
                    command.ExecuteNonQuery()

            End Select
            connection.Close()
        End Using
    End Sub
    '------------------------------------------------------------------------------------------  
    Sub SendSQLIDENTITY(ByVal connectionString, ByVal queryString, ByRef Identity)

        Using connection As New System.Data.OleDb.OleDbConnection(connectionString)
            Dim command As New System.Data.OleDb.OleDbCommand(queryString, connection)

            connection.Open()
            command.ExecuteNonQuery()

            ' This runs on the same open connection because Jet reports the last autonumber per
            ' connection.
            Dim command2 As New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", connection)

            Identity = CInt(command2.ExecuteScalar)

            connection.Close()

        End Using

    End Sub
    '------------------------------------------------------------------------------------------
End Module
