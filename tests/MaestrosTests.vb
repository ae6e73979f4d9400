Imports ControlHorarioNet.My

''' <summary>
''' Master data: schedules, generic calendars (days, bulk programming, printing), groups,
''' categories, incidences, formulas, system users and cards.
''' </summary>
Public Class MaestrosTests

    ' What the user does in a box: types into it and leaves it. Leaving raises Validating, which runs the
    ' form's checks and hands the value to the binding.
    Private Sub Escribir(ByVal Caja As Control, ByVal Texto As String)
        Caja.Text = Texto
        Caja.GetType.GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Caja, {New ComponentModel.CancelEventArgs})
    End Sub

    Private Function Leer(Of T As {DataTable, New})(ByVal Adaptador As CH2DataSetTableAdapters.TableAdapterBase) As T
        Leer = New T
        Adaptador.Fill(Leer)
    End Function

    Private Function Dias() As CH2DataSet.Calendarios_diasDataTable
        Return Leer(Of CH2DataSet.Calendarios_diasDataTable)(New CH2DataSetTableAdapters.Calendarios_diasTableAdapter)
    End Function

    Private Function NuevoHorario(ByVal Nombre As String) As Integer
        Dim Tabla As New CH2DataSet.HorariosDataTable
        Dim Fila = Tabla.NewHorariosRow
        Fila.Nombre = Nombre
        Tabla.AddHorariosRow(Fila)
        Call New CH2DataSetTableAdapters.HorariosTableAdapter().Update(Tabla)
        Return Fila.id
    End Function

    Private Function NuevoCalendario() As F_calendarios
        Dim Calendarios = MyProject.Forms.F_calendarios
        Calendarios.Show()
        Calendarios.BindingNavigatorAddNewItem.PerformClick()
        Return Calendarios
    End Function

    Private Sub Cerrar(ByVal Formulario As Form)
        Mensajes(Sub() Formulario.Close(), DialogResult.No)
    End Sub

    <Fact>
    Public Sub Issue7_CadaFormularioCreaSusControlesSinErrorDeRecursos()
        For Each Clase In {GetType(Form1), GetType(F_calendarios), GetType(F_Grupos), GetType(F_categorias), GetType(F_editar_listados), GetType(F_formulas), GetType(F_horarios), GetType(F_tarjetas), GetType(F_usuarios), GetType(F_usuarios_sistema), GetType(m_Grupos)}
            Using Formulario As Form = Activator.CreateInstance(Clase)
                Assert.NotEmpty(Formulario.Controls)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub Issue4_UnHorarioNuevoTomaSuIdYSeEditaYGuardaOtraVez()
        NuevaCarpeta()
        Dim Formulario = MyProject.Forms.F_horarios
        Formulario.Show()
        Formulario.BindingNavigatorAddNewItem.PerformClick()
        Dim Fila As DataRowView = Formulario.HorariosBindingSource.Current
        Assert.Equal("Horario sin nombre", Fila("Nombre"))
        For Each Nombre In {"Mañana", "Tarde"}
            Escribir(Formulario.TextBox1, Nombre)
            Formulario.HorariosBindingNavigatorSaveItem.PerformClick()
            Dim Guardados = Leer(Of CH2DataSet.HorariosDataTable)(New CH2DataSetTableAdapters.HorariosTableAdapter)
            Assert.Equal(2, Guardados.Count)
            Assert.Equal(Nombre, Guardados.FindByid(Fila("id")).Nombre)
        Next
        Cerrar(Formulario)
    End Sub

    <Fact>
    Public Sub HorarioLibreSeMuestraAlVolverAEl()
        NuevaCarpeta()
        Dim Formulario = MyProject.Forms.F_horarios
        Formulario.Show()
        Formulario.BindingNavigatorAddNewItem.PerformClick()
        Escribir(Formulario.ComboBox2, "Jornada de horas fijas")
        Formulario.HorariosBindingSource.MoveFirst()
        Formulario.HorariosBindingSource.MoveLast()
        Assert.Equal("Jornada de horas fijas", Formulario.ComboBox2.Text)
        Assert.True(Formulario.MaskedTextBox19.Visible)
        Cerrar(Formulario)
    End Sub

    <Fact>
    Public Sub HorariosGuardas_Libre_HoraIncorrecta_YAsignadoAUnCalendario()
        NuevaCarpeta()
        Dim Formulario = MyProject.Forms.F_horarios
        Formulario.Show()
        Assert.False(Formulario.ToolStripButton1.Visible)
        Assert.False(Formulario.TextBox1.Enabled)
        Formulario.BindingNavigatorAddNewItem.PerformClick()
        Assert.True(Formulario.ToolStripButton1.Visible)
        Dim Id As Integer = Formulario.HorariosBindingSource.Current("id")
        Dim Textos = Mensajes(Sub() Escribir(Formulario.MaskedTextBox19, "25:00"))
        Assert.Equal({"Formato incorrecto en la hora. Ejemplo: 15:59"}, Textos)
        Escribir(Formulario.MaskedTextBox19, "0905")
        Assert.Equal("09:05", Formulario.HorariosBindingSource.Current("HT"))

        MyProject.Forms.F_calendarios.GrabarDiaCalendarioGenerico(1, Today, 0, Id, False)
        Textos = Mensajes(Sub() Formulario.ToolStripButton1.PerformClick(), DialogResult.Yes)
        Assert.Equal({"¿Desea eliminar este registro?", "Este horario no se puede eliminar, está asignado a un calendario."}, Textos)
        Assert.NotNull(Leer(Of CH2DataSet.HorariosDataTable)(New CH2DataSetTableAdapters.HorariosTableAdapter).FindByid(Id))
        Cerrar(Formulario)
    End Sub

End Class
