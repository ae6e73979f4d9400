''' <summary>
''' Builds the Jet OLEDB connection string for CH3.mdb in the configured data folder, stores it in
''' the saved settings and in M_resultados.CadenaConexionBD, then checks it by querying the usuarios
''' table. Returns True on success, or shows a critical message box and returns False on any
''' exception.
''' </summary>
Module Provider
    '------------------------------------------------------------------------------------------
    Function IniciarProveedor() As Boolean
        Try
            Dim oConnectionStringDataBasePassword
            oConnectionStringDataBasePassword = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & My.Settings.Carpeta_Datos & "\CH3.mdb;" & _
            "Persist Security Info=False;" & _
            "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            ' Settings are saved before the check, so a string that fails to connect is still
            ' kept.
            My.Settings("CH2ConnectionString") = oConnectionStringDataBasePassword
            M_resultados.CadenaConexionBD = oConnectionStringDataBasePassword
            My.Settings.Save()

            'comprobamos que esta todo bien
            Using conn As New System.Data.OleDb.OleDbConnection(M_resultados.CadenaConexionBD)
                Dim comando As New System.Data.OleDb.OleDbCommand("SELECT count(*) FROM usuarios", conn)
                conn.Open()
                ' The count is discarded; this call only makes a missing table or an unopenable
                ' file throw into the Catch.
                comando.ExecuteNonQuery()
            End Using

            Return True
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Return False
        End Try

    End Function

    '------------------------------------------------------------------------------------------
End Module
