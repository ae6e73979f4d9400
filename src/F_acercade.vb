''' <summary>
''' Acerca de: the version and the licence state. When the program is not validated it shows this
''' machine's identification code, which the supplier needs to give a key; the key entered is
''' saved to the setting Key and checked by Form1_Load at the next start.
''' </summary>
Public Class F_acercade

    Private Sub F_acercade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = M_variables.VERSION
        Dim validado = M_proteccion.ValidarSHA(My.Settings.Key)
        If validado = "OK" Then
            Label2.Text = "Versión validada."
        Else
            Label2.Text = M_variables.MSG_INICIO
            TextBox1.Text = validado
        End If
        TextBox2.Text = My.Settings.Key
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.Key = TextBox2.Text.Trim
        My.Settings.Save()
        MsgBox("La clave se comprobará al reiniciar el programa.", MsgBoxStyle.Information)
        Me.Close()
    End Sub

End Class
