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

    ' Mensajes with the modal form that Accion opens handed to Manejo; a failure there closes the form
    ' and fails the test instead of leaving the dialog open.
    Private Function Dialogo(Of T As Form)(ByVal Accion As Action, ByVal Manejo As Action(Of T), Optional ByVal Respuesta As DialogResult = DialogResult.OK) As List(Of String)
        Dim Fallo As Exception = Nothing
        Dialogo = Mensajes(Accion, Respuesta,
            Sub(Formulario)
                Try
                    Manejo(Formulario)
                Catch ex As Exception
                    Fallo = ex
                    Formulario.Close()
                End Try
            End Sub)
        If Fallo IsNot Nothing Then Throw New Exception("En el diálogo", Fallo)
    End Function

    Private Sub Pulsar(ByVal Etiqueta As Control)
        Etiqueta.GetType.GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Etiqueta, {EventArgs.Empty})
    End Sub

    Private Function Leer(Of T As {DataTable, New})(ByVal Adaptador As CH2DataSetTableAdapters.TableAdapterBase) As T
        Leer = New T
        Adaptador.Fill(Leer)
    End Function

    Private Function Dias() As IEnumerable(Of CH2DataSet.Calendarios_diasRow)
        Return Leer(Of CH2DataSet.Calendarios_diasDataTable)(New CH2DataSetTableAdapters.Calendarios_diasTableAdapter).Rows.Cast(Of CH2DataSet.Calendarios_diasRow)
    End Function

    Private Function Temporales(ByVal Tabla As CH2DataSet.Temp_calendarioDataTable) As IEnumerable(Of CH2DataSet.Temp_calendarioRow)
        Return Tabla.Rows.Cast(Of CH2DataSet.Temp_calendarioRow)
    End Function

    Private Function NuevoHorario() As Integer
        Dim Formulario = MyProject.Forms.F_horarios
        Formulario.Show()
        Formulario.BindingNavigatorAddNewItem.PerformClick()
        NuevoHorario = Formulario.HorariosBindingSource.Current("id")
        Cerrar(Formulario)
    End Function

    ' The program started and Calendarios opened from its label in the main window, with a new calendar.
    Private Function NuevoCalendario() As F_calendarios
        MyProject.Forms.Form1.Show()
        Pulsar(MyProject.Forms.Form1.Label3)
        Dim Calendarios = MyProject.Forms.F_calendarios
        Calendarios.BindingNavigatorAddNewItem.PerformClick()
        Return Calendarios
    End Function

    Private Sub Cerrar(ByVal Calendarios As F_calendarios)
        Cerrar(CType(Calendarios, Form))
        MyProject.Forms.Form1.Close()
    End Sub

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
        MyProject.Forms.F_calendarios.Dispose()
        Textos = Mensajes(Sub() Formulario.ToolStripButton1.PerformClick(), DialogResult.Yes)
        Assert.Equal({"¿Desea eliminar este registro?", "Este horario no se puede eliminar, está asignado a un calendario."}, Textos)
        Assert.NotNull(Leer(Of CH2DataSet.HorariosDataTable)(New CH2DataSetTableAdapters.HorariosTableAdapter).FindByid(Id))
        Cerrar(Formulario)
    End Sub

    <Fact>
    Public Sub CalendarioNuevo_SeGuardaYSusDiasSeFiltranYEditan()
        NuevaCarpeta()
        Dim Calendarios = NuevoCalendario()
        Dim Id As Integer = Calendarios.CalendariosBindingSource.Current("id")
        Escribir(Calendarios.NombreTextBox, "Turno A")
        Calendarios.CalendariosBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Turno A", Leer(Of CH2DataSet.CalendariosDataTable)(New CH2DataSetTableAdapters.CalendariosTableAdapter).FindByid(Id).Nombre)

        Calendarios.Calendario_desde.Value = #3/2/2026#
        Calendarios.Calendario_hasta.Value = #3/4/2026#
        Calendarios.Button5.PerformClick()
        Assert.Equal({"L", "M", "X"}, Temporales(Calendarios.CH2DataSet.Temp_calendario).Select(Function(d) d.dia))
        ' Ticks Vacaciones on Tuesday and leaves the row.
        Dim Rejilla = Calendarios.Temp_calendarioDataGridView
        Rejilla.CurrentCell = Rejilla.Rows(1).Cells(Calendarios.DataGridViewCheckBoxColumn1.Index)
        Rejilla.BeginEdit(False)
        CType(Rejilla.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = True
        Rejilla.NotifyCurrentCellDirty(True)
        Rejilla.CurrentCell = Rejilla.Rows(2).Cells(Calendarios.DataGridViewCheckBoxColumn1.Index)
        Dim Dia = Dias().Single
        Assert.Equal({Id, 1}, {Dia.id_calendario, Dia.id_horario})
        Assert.Equal(#3/3/2026#, Dia.FechaHora)
        Assert.True(Dia.vacaciones)
        Cerrar(Calendarios)
    End Sub

    <Fact>
    Public Sub CalendariosGuardas_BaseBloqueado_YAsignadoAUnGrupo()
        NuevaCarpeta()
        Dim Calendarios = NuevoCalendario()
        Dim Id As Integer = Calendarios.CalendariosBindingSource.Current("id")
        Assert.True(Calendarios.Button4.Enabled)
        Dim Grupo As New CH2DataSet.GruposDataTable
        Grupo.AddGruposRow("Turnos", Id)
        Call New CH2DataSetTableAdapters.GruposTableAdapter().Update(Grupo)
        Dim Textos = Mensajes(Sub() Calendarios.ToolStripButton1.PerformClick(), DialogResult.Yes)
        Assert.Equal({"¿Desea eliminar este registro?", "Este calendario no se puede eliminar, está asignado a un grupo."}, Textos)
        Assert.NotNull(Leer(Of CH2DataSet.CalendariosDataTable)(New CH2DataSetTableAdapters.CalendariosTableAdapter).FindByid(Id))

        Calendarios.CalendariosBindingSource.MoveFirst()
        Assert.False(Calendarios.Button4.Enabled)
        Assert.False(Calendarios.NombreTextBox.Enabled)
        Assert.True(Calendarios.Temp_calendarioDataGridView.ReadOnly)
        Cerrar(Calendarios)
    End Sub

    <Fact>
    Public Sub Issue5_ProgramacionMultipleEscribeLosDiasAplicadosYSaltaLosDemas()
        NuevaCarpeta()
        Dim Horario = NuevoHorario()
        Dim Calendarios = NuevoCalendario()
        Dim Id As Integer = Calendarios.CalendariosBindingSource.Current("id")
        Calendarios.Calendario_desde.Value = #3/2/2026#
        Calendarios.Calendario_hasta.Value = #3/8/2026#
        Dim Textos = Dialogo(Of F_prog_multiple)(Sub() Calendarios.Button4.PerformClick(),
            Sub(Programacion)
                Programacion.Fecha_Desde.Value = #3/2/2026#
                Programacion.Fecha_Hasta.Value = #3/7/2026#
                Programacion.Combo_TipoDia.SelectedIndex = 1
                Programacion.Combo_Horario.SelectedIndex = 1
                Programacion.Numeric_Aplicar.Value = 2
                Programacion.Numeric_NoAplicar.Value = 1
                Programacion.Button4.PerformClick()
                Programacion.Button1.PerformClick()
            End Sub, DialogResult.Yes)
        Assert.Equal({"¿Desea aplicar la programación múltiple al calendario?"}, Textos)
        Dim Escritos = Dias().Where(Function(d) d.id_calendario = Id AndAlso d.id_horario = Horario AndAlso d.tipo_dia = 1)
        Assert.Equal({#3/2/2026#, #3/3/2026#, #3/5/2026#, #3/6/2026#}, Escritos.Select(Function(d) d.FechaHora).OrderBy(Function(f) f))
        Assert.Equal(4, Dias().Count)
        ' The calendar's grid shows them.
        Assert.Equal({Horario, Horario, 1, Horario, Horario, 1, 1}, Temporales(Calendarios.CH2DataSet.Temp_calendario).Select(Function(d) d.id_horario))
        Cerrar(Calendarios)
    End Sub

    <Fact>
    Public Sub Issue9_LaTablaDeDiasQueVaALaImpresora()
        NuevaCarpeta()
        Dim Horario = NuevoHorario()
        Dim Calendarios = NuevoCalendario()
        Dim Id As Integer = Calendarios.CalendariosBindingSource.Current("id")
        Calendarios.GrabarDiaCalendarioGenerico(Id, #3/3/2026#, 1, Horario, False)
        Calendarios.GrabarDiaCalendarioGenerico(Id, #3/5/2026#, 2, Horario, True)
        Dim Impresos As CH2DataSet.Temp_calendarioDataTable = Nothing
        Dialogo(Of f_calendarios_printer)(Sub() Calendarios.ToolStripButton2.PerformClick(),
            Sub(Impresion)
                Impresion.ListBox1.SetItemChecked(Array.FindIndex(Impresion.Calen, Function(c) c.id = Id), True)
                Impresion.DateTimePicker1.Value = #3/2/2026#
                Impresion.DateTimePicker2.Value = #3/6/2026#
                Impresion.Button1.PerformClick()
                Impresos = Impresion.CH2DataSet.Temp_calendario
                Impresion.Close()
            End Sub)
        Dim Vista = Application.OpenForms.OfType(Of PrintPreviewDialog).Single
        Vista.Close()
        Assert.Equal({Id}, Temporales(Impresos).Select(Function(d) d.id_calendario).Distinct)
        Assert.Equal({#3/2/2026#, #3/3/2026#, #3/4/2026#, #3/5/2026#, #3/6/2026#}, Temporales(Impresos).Select(Function(d) d.fecha))
        Assert.Equal({1, Horario, 1, Horario, 1}, Temporales(Impresos).Select(Function(d) d.id_horario))
        Assert.Equal({0, 1, 0, 2, 0}, Temporales(Impresos).Select(Function(d) d.tipo_dia))
        Assert.Equal({False, False, False, True, False}, Temporales(Impresos).Select(Function(d) CBool(d.vacaciones)))
        Cerrar(Calendarios)
    End Sub

End Class
