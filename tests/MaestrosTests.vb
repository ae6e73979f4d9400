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
        Llamar(Caja, "OnValidating", New ComponentModel.CancelEventArgs)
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

    ' The pages the preview draws for a document.
    Private Function Paginar(ByVal Documento As Drawing.Printing.PrintDocument) As Integer
        Dim Previa As New Drawing.Printing.PreviewPrintController
        Documento.PrintController = Previa
        Documento.Print()
        Return Previa.GetPreviewPageInfo.Length
    End Function

    Private Sub Pulsar(ByVal Etiqueta As Control)
        Llamar(Etiqueta, "OnClick", EventArgs.Empty)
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

    ' A user of the group and category given, straight into the database.
    Private Function NuevoUsuario(ByVal Grupo As Integer, ByVal Categoria As Integer) As CH2DataSet.UsuariosRow
        Dim Tabla As New CH2DataSet.UsuariosDataTable
        NuevoUsuario = Tabla.NewUsuariosRow
        NuevoUsuario.nombre_completo = "Pérez, Ana"
        NuevoUsuario.id_grupo = Grupo
        NuevoUsuario.id_categoria = Categoria
        Tabla.AddUsuariosRow(NuevoUsuario)
        Call New CH2DataSetTableAdapters.UsuariosTableAdapter().Update(Tabla)
    End Function

    ' The program started and Calendarios opened from its label in the main window, with a new calendar.
    Private Function NuevoCalendario() As F_calendarios
        Pulsar(Arrancar().Label3)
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
    Public Sub CadaFormularioCreaSusControlesSinErrorDeRecursos()
        For Each Clase In {GetType(Form1), GetType(F_calendarios), GetType(F_Grupos), GetType(F_categorias), GetType(F_editar_listados), GetType(F_formulas), GetType(F_horarios), GetType(F_tarjetas), GetType(F_usuarios), GetType(F_usuarios_sistema), GetType(m_Grupos)}
            Using Formulario As Form = Activator.CreateInstance(Clase)
                Assert.NotEmpty(Formulario.Controls)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub UnHorarioNuevoTomaSuIdYSeEditaYGuardaOtraVez()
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
    Public Sub ProgramacionMultipleEscribeLosDiasAplicadosYSaltaLosDemas()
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
    Public Sub LaTablaDeDiasQueVaALaImpresora()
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
        Assert.Equal(1, Paginar(Vista.Document))
        Vista.Close()
        Assert.Equal({Id}, Temporales(Impresos).Select(Function(d) d.id_calendario).Distinct)
        Assert.Equal({#3/2/2026#, #3/3/2026#, #3/4/2026#, #3/5/2026#, #3/6/2026#}, Temporales(Impresos).Select(Function(d) d.fecha))
        Assert.Equal({1, Horario, 1, Horario, 1}, Temporales(Impresos).Select(Function(d) d.id_horario))
        Assert.Equal({0, 1, 0, 2, 0}, Temporales(Impresos).Select(Function(d) d.tipo_dia))
        Assert.Equal({False, False, False, True, False}, Temporales(Impresos).Select(Function(d) CBool(d.vacaciones)))
        Cerrar(Calendarios)
    End Sub

    <Fact>
    Public Sub GrupoNuevoSeGuarda_YConUsuariosNoSeElimina()
        NuevaCarpeta()
        Dim Grupos = MyProject.Forms.F_Grupos
        Grupos.Show()
        Assert.False(Grupos.Boton_eliminar.Visible)
        Assert.False(Grupos.NombreTextBox.Enabled)
        Grupos.BindingNavigatorAddNewItem.PerformClick()
        Grupos.BindingNavigatorMoveLastItem.PerformClick()
        Escribir(Grupos.NombreTextBox, "Noche")
        Grupos.Boton_Guardar.PerformClick()
        Dim Guardado = Leer(Of CH2DataSet.GruposDataTable)(New CH2DataSetTableAdapters.GruposTableAdapter).Rows.Cast(Of CH2DataSet.GruposRow).Single(Function(g) g.Nombre = "Noche")
        Assert.Equal(1, Guardado.id_calendario)
        NuevoUsuario(Guardado.id, 0)
        Dim Textos = Mensajes(Sub() Grupos.Boton_eliminar.PerformClick(), DialogResult.Yes)
        Assert.Equal({"¿Desea eliminar este registro?", "Este grupo no se puede eliminar, está asignado a uno/varios usuarios."}, Textos)
        Assert.NotNull(Leer(Of CH2DataSet.GruposDataTable)(New CH2DataSetTableAdapters.GruposTableAdapter).FindByid(Guardado.id))
        Cerrar(Grupos)
    End Sub

    <Fact>
    Public Sub CategoriaNuevaSeGuarda_YConUsuariosNoSeElimina()
        NuevaCarpeta()
        Dim Categorias = MyProject.Forms.F_categorias
        Categorias.Show()
        Categorias.BindingNavigatorAddNewItem.PerformClick()
        Escribir(Categorias.NombreTextBox, "Oficial")
        ' Under Mono the navigator's Agregar nuevo stays on the current record: the user moves to the new one.
        Categorias.BindingNavigatorAddNewItem.PerformClick()
        Categorias.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Categoría sin nombre", Categorias.NombreTextBox.Text)
        Escribir(Categorias.PrecioATextBox, "12,5")
        Assert.Empty(Mensajes(Sub() Categorias.ToolStripButton1.PerformClick()))
        Dim Guardadas = Leer(Of CH2DataSet.CategoriasDataTable)(New CH2DataSetTableAdapters.CategoriasTableAdapter).Rows.Cast(Of CH2DataSet.CategoriasRow)
        Assert.Equal({"Oficial", "Categoría sin nombre"}, Guardadas.Select(Function(c) c.Nombre))
        Dim Guardada = Guardadas.Last
        Assert.Equal({12.5F, 0F}, {Guardada.precioA, Guardada.precioD})
        NuevoUsuario(1, Guardada.id)
        Dim Textos = Mensajes(Sub() Categorias.Boton_eliminar.PerformClick(), DialogResult.Yes)
        Assert.Equal({"¿Desea eliminar este registro?", "Este registro no se puede eliminar, está relacionado a uno/varios usuarios."}, Textos)
        Assert.Equal(2, Leer(Of CH2DataSet.CategoriasDataTable)(New CH2DataSetTableAdapters.CategoriasTableAdapter).Count)
        Cerrar(Categorias)
    End Sub

    <Fact>
    Public Sub IncidenciaEditadaSeGuardaAlMomento_YLasDeSistemaNoSeEditan()
        NuevaCarpeta()
        Dim Incidencias = MyProject.Forms.F_incidencias_ch
        Incidencias.Show()
        Dim Rejilla = Incidencias.IncidenciasDataGridView
        Rejilla.CurrentCell = Rejilla.Rows(1).Cells(Incidencias.DataGridViewTextBoxColumn2.Index)
        Rejilla.BeginEdit(False)
        Rejilla.EditingControl.Text = "Médico"
        Rejilla.CurrentCell = Rejilla.Rows(2).Cells(Incidencias.DataGridViewTextBoxColumn2.Index)
        Dim Guardadas = Leer(Of CH2DataSet.IncidenciasDataTable)(New CH2DataSetTableAdapters.IncidenciasTableAdapter)
        Assert.Equal("Médico", Guardadas.FindBycodigo(1).descripcion)
        Dim Bloqueadas = Rejilla.Rows.Cast(Of DataGridViewRow).Where(Function(f) f.Cells(0).FormattedValue IsNot Nothing AndAlso f.ReadOnly)
        Assert.Equal({"13", "14", "15", "16"}, Bloqueadas.Select(Function(f) f.Cells(Incidencias.DGcodigo.Index).Value.ToString))
        Incidencias.Close()
    End Sub

    <Fact>
    Public Sub FormulaNuevaSeValidaYSeGuardaConSuId()
        NuevaCarpeta()
        Dim Formulas = MyProject.Forms.F_formulas
        Formulas.Show()
        Formulas.BindingNavigatorAddNewItem.PerformClick()
        Escribir(Formulas.Nombre_horaTextBox, "EXTRA")
        Escribir(Formulas.FormulaTextBox, "HX * 2")
        Assert.Equal({"OK, la fórmula es correcta."}, Mensajes(Sub() Formulas.Button1.PerformClick()))
        Formulas.FormulasBindingNavigatorSaveItem.PerformClick()
        Dim Guardada = Leer(Of CH2DataSet.formulasDataTable)(New CH2DataSetTableAdapters.formulasTableAdapter).Rows.Cast(Of CH2DataSet.formulasRow).Single
        Assert.Equal({"EXTRA", "HX * 2"}, {Guardada.nombre_hora, Guardada.formula})
        Assert.Equal(Guardada.id, Formulas.FormulasBindingSource.Current("id"))
        Cerrar(Formulas)
    End Sub

    <Fact>
    Public Sub UnaPalabraAñadidaConDobleClicSeGuardaEnLaFormula()
        NuevaCarpeta()
        Dim Formulas = MyProject.Forms.F_formulas
        Formulas.Show()
        Formulas.BindingNavigatorAddNewItem.PerformClick()
        Escribir(Formulas.Nombre_horaTextBox, "EXTRA")
        Escribir(Formulas.FormulaTextBox, "2 * ")
        Formulas.ListBox1.SelectedIndex = Formulas.ListBox1.FindStringExact("HX")
        Llamar(Formulas.ListBox1, "OnDoubleClick", EventArgs.Empty)
        Formulas.FormulasBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("2 * HX", Leer(Of CH2DataSet.formulasDataTable)(New CH2DataSetTableAdapters.formulasTableAdapter).Rows.Cast(Of CH2DataSet.formulasRow).Single.formula)
        Cerrar(Formulas)
    End Sub

    <Fact>
    Public Sub AbiertosDesdeSuEtiqueta_ElMenuLosTraeDelante()
        NuevaCarpeta()
        Dim Principal = Arrancar()
        Pulsar(Principal.Label3)
        Principal.CalendariosToolStripMenuItem.PerformClick()
        Pulsar(Principal.Label9)
        Principal.FórmulasToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.F_calendarios.Visible AndAlso MyProject.Forms.F_formulas.Visible)
        Cerrar(MyProject.Forms.F_formulas)
        Cerrar(MyProject.Forms.F_calendarios)
    End Sub

    <Fact>
    Public Sub FormulasGuardas_NombreVacioReservadoODuplicado_YFormulaIncorrecta()
        NuevaCarpeta()
        Dim Existentes As New CH2DataSet.formulasDataTable
        Existentes.AddformulasRow("EXTRA", "HX", 1, "")
        Existentes.AddformulasRow("NOCHE", "HNN", 1, "")
        Call New CH2DataSetTableAdapters.formulasTableAdapter().Update(Existentes)
        Dim Formulas = MyProject.Forms.F_formulas
        Formulas.Show()
        Dim Textos = Mensajes(
            Sub()
                For Each Nombre In {" ", "i05", "HT", "noche"}
                    Escribir(Formulas.Nombre_horaTextBox, Nombre)
                Next
                Formulas.FormulaTextBox.Text = "ZZZ"
                Formulas.Button1.PerformClick()
            End Sub)
        Assert.Equal({"Es necesario especificar un nombre.",
                      "Esta palabra no se puede emplear, forma parte de las palabras reservadas",
                      "Esta palabra no se puede emplear, forma parte de las palabras reservadas",
                      "El nombre no puede estar duplicado.",
                      "Error, la fórmula no es correcta."}, Textos)
        Cerrar(Formulas)
    End Sub

    <Fact>
    Public Sub UnNombreQueCambiaDePuestoEnLaListaNoSeEscribeEnOtroRegistro()
        NuevaCarpeta()
        Consulta("INSERT INTO usuarios_sistema (nombre, clave, privilegio) VALUES ('ana', 'clave1', 0), ('luis', 'clave2', 0)")
        Dim Sistema = MyProject.Forms.F_usuarios_sistema
        Sistema.Show()
        Sistema.ListBox1.SelectedIndex = 1
        Escribir(Sistema.NombreTextBox, "alberto")
        Assert.Single(Mensajes(Sub() Sistema.Close(), DialogResult.Yes))
        Dim Guardados = Leer(Of CH2DataSet.Usuarios_sistemaDataTable)(New CH2DataSetTableAdapters.Usuarios_sistemaTableAdapter).Rows.Cast(Of CH2DataSet.Usuarios_sistemaRow)
        Assert.Equal({"ana clave1", "alberto clave2"}, Guardados.Select(Function(u) u.nombre & " " & u.clave))
    End Sub

    <Fact>
    Public Sub UsuarioDelSistemaNuevoSeGuarda_YSinNombreSeAvisa()
        NuevaCarpeta()
        Dim Sistema = MyProject.Forms.F_usuarios_sistema
        Sistema.Show()
        Sistema.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal({"El campo usuario no puede estar vacío"}, Mensajes(Sub() Escribir(Sistema.NombreTextBox, "")))
        Escribir(Sistema.NombreTextBox, "ana")
        Escribir(Sistema.ClaveTextBox, "secreta")
        Sistema.Usuarios_sistemaBindingNavigatorSaveItem.PerformClick()
        Dim Guardado = Leer(Of CH2DataSet.Usuarios_sistemaDataTable)(New CH2DataSetTableAdapters.Usuarios_sistemaTableAdapter).Rows.Cast(Of CH2DataSet.Usuarios_sistemaRow).Single
        Assert.Equal({"ana", "secreta", "1"}, {Guardado.nombre, Guardado.clave, Guardado.privilegio.ToString})
        Cerrar(Sistema)
    End Sub

    <Fact>
    Public Sub TarjetasSeFiltranYSeImprimen()
        NuevaCarpeta()
        Dim Usuario = NuevoUsuario(1, 0)
        Dim Tarjetas = Leer(Of CH2DataSet.TarjetasDataTable)(New CH2DataSetTableAdapters.TarjetasTableAdapter)
        Tarjetas.AddTarjetasRow(Nothing, #1/1/2026#, #1/31/2026#, 7, False, 1).id_usuario = Usuario.id
        Tarjetas.AddTarjetasRow(Nothing, #2/1/2026#, #2/28/2026#, 7, True, 1).id_usuario = Usuario.id
        Tarjetas.AddTarjetasRow(Nothing, #2/1/2026#, #2/28/2026#, 8, True, 1).id_usuario = Usuario.id
        Call New CH2DataSetTableAdapters.TarjetasTableAdapter().Update(Tarjetas)
        Dim Control = MyProject.Forms.F_tarjetas
        Control.Show()
        Control.TextBox1.Text = "7"
        Control.Button1.PerformClick()
        Assert.Equal(2, Control.TarjetasBindingSource.Count)
        Assert.Equal("Pérez, Ana", Control.TarjetasDataGridView.Rows(0).Cells(Control.DataGridViewTextBoxColumn2.Index).FormattedValue)
        Control.CheckBox1.Checked = True
        Control.Button1.PerformClick()
        Assert.Equal(1, Control.TarjetasBindingSource.Count)
        Control.TextBox1.Text = "abc"
        Control.Button1.PerformClick()
        Assert.Equal(2, Control.TarjetasBindingSource.Count)
        Dim Paginas = 0
        Dialogo(Of PrintPreviewDialog)(Sub() Control.ToolStripButton1.PerformClick(),
            Sub(Vista)
                Paginas = Paginar(Vista.Document)
                Vista.Close()
            End Sub)
        Assert.Equal(1, Paginas)
        Control.Close()
    End Sub

    <Fact>
    Public Sub FormulasYUsuariosDelSistemaVacios_AlActivarseNoAvisanDelNombre()
        NuevaCarpeta()
        For Each Formulario As Form In {MyProject.Forms.F_formulas, MyProject.Forms.F_usuarios_sistema}
            Formulario.Show()
            ' What the window manager's activation makes Mono do: the form selects its ActiveControl again.
            Dim Activar = GetType(Form).GetMethod("SelectActiveControl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Assert.Empty(Mensajes(Sub() Activar.Invoke(Formulario, Nothing)))
            Cerrar(Formulario)
        Next
    End Sub

End Class
