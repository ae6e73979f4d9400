''' <summary>
''' Configuración > Parámetros: the settings that the calculation and the listings read.
''' </summary>
Public Class F_parametros

    Private Sub F_parametros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = My.Settings.Autentificarse
        CheckBox2.Checked = My.Settings.IsAusencias
        CheckBox3.Checked = My.Settings.IsHorasReales
        NumericUpDown1.Value = My.Settings.ListadosColumnas
        AddHandler NumericUpDown1.Validating, AddressOf NumeroEscrito
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.Autentificarse = CheckBox1.Checked
        My.Settings.IsAusencias = CheckBox2.Checked
        My.Settings.IsHorasReales = CheckBox3.Checked
        My.Settings.ListadosColumnas = NumericUpDown1.Value
        My.Settings.Save()
        Me.Close()
    End Sub

End Class
