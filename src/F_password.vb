''' <summary>
''' Login at start-up (setting Autentificarse): checks user and password against usuarios_sistema
''' and hands Usuario and Privilegio to Form1. Closing without a valid login leaves both empty, so
''' Form1_Load ends the program.
''' </summary>
Public Class F_password

    Private Sub F_password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Usuario = ""
        Form1.Privilegio = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using conn As New OleDb.OleDbConnection(M_resultados.CadenaConexionBD)
            Dim comando As New OleDb.OleDbCommand("SELECT privilegio FROM usuarios_sistema WHERE nombre = ? AND clave = ?", conn)
            comando.Parameters.AddWithValue("?", TextBox1.Text)
            comando.Parameters.AddWithValue("?", TextBox2.Text)
            conn.Open()
            Dim privilegio = comando.ExecuteScalar()
            If IsNothing(privilegio) Then
                MsgBox("El usuario o la contraseña no son correctos.", MsgBoxStyle.Exclamation)
                TextBox2.Focus()
                Exit Sub
            End If
            Form1.Usuario = TextBox1.Text
            Form1.Privilegio = privilegio
        End Using
        Me.Close()
    End Sub

End Class
