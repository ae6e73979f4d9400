''' <summary>
''' Configuración > Datos: the data folder (Carpeta_Datos) that holds CH3.mdb and the *.lsp
''' listings. Form1_Load opens it, so a new folder is used from the next start.
''' </summary>
Public Class F_configuracion

    Private Sub F_configuracion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.Carpeta_Datos
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FolderBrowserDialog1.SelectedPath = TextBox1.Text
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text <> My.Settings.Carpeta_Datos Then
            My.Settings.Carpeta_Datos = TextBox1.Text
            My.Settings.Save()
            MsgBox("La nueva carpeta de datos se usará al reiniciar el programa.", MsgBoxStyle.Information)
        End If
        Me.Close()
    End Sub

End Class
