Imports System.Reflection
Imports System.Drawing.Printing
Imports ControlHorarioNet.My

''' <summary>
''' Results engine, report definitions and listings: F_editar_listados, F_listados with its printers,
''' and the Resultados tab of F_usuarios.
''' </summary>
Public Class ListadosTests

    Private Sub Marcaje(ByVal IdUsuario As Integer, ByVal FechaHora As Date, ByVal Salida As Boolean, Optional ByVal Incidencia As Integer = 0)
        Consulta("INSERT INTO marcajes (FechaHora, entrada_salida, tipo, id_usuario, codigo_incidencia) VALUES (?, ?, 1, ?, ?)", FechaHora, If(Salida, 1, 0), IdUsuario, Incidencia)
    End Sub

    ''' <summary>
    ''' Ana (1) and Luis (2). On 04/03/2024 the base calendar gives the intensive 08:00-15:00
    ''' schedule, rounded to 15 minutes; on 05/03/2024 the base "Libre" schedule. Ana punches
    ''' 07:52-15:07 and 09:30-13:30. The formulas TOTAL = HT, EXTRA = HX and MAL = ZZZ.
    ''' </summary>
    Private Sub Datos()
        Consulta("INSERT INTO usuarios (id, id_grupo, Nombre, Apellido1, Apellido2, nombre_completo) VALUES (1, 1, 'Ana', 'García', 'López', 'García López, Ana'), (2, 1, 'Luis', 'Pérez', 'Ruiz', 'Pérez Ruiz, Luis')")
        Consulta("INSERT INTO horarios (id, Nombre, Tipo, Tipo1, E3, S3, Datos) VALUES (2, 'Intensivo', 1, 1, '08:00', '15:00', 'REDONDEOS=15,0,15,0')")
        Consulta("INSERT INTO calendarios_dias (id_calendario, tipo, id_usuario, tipo_dia, id_horario, FechaHora, vacaciones) VALUES (1, 0, 0, 0, 2, ?, 0)", #3/4/2024#)
        Marcaje(1, #3/4/2024 7:52:00 AM#, False)
        Marcaje(1, #3/4/2024 3:07:00 PM#, True)
        Marcaje(1, #3/5/2024 9:30:00 AM#, False)
        Marcaje(1, #3/5/2024 1:30:00 PM#, True)
        Consulta("INSERT INTO formulas (nombre_hora, formula, tipo) VALUES ('TOTAL', 'HT', 1), ('EXTRA', 'HX', 1), ('MAL', 'ZZZ', 1)")
    End Sub

    ''' <summary>A saved definition "Horas del mes" as the editor writes it; MAL is not visible.</summary>
    Private Sub Lista(ByVal Carpeta As String)
        Dim Archivo As New DataSet
        Dim Cabecera = Archivo.Tables.Add("Lista")
        For Each Columna In {"tituloMenu", "titulo", "Incluir", "PaginaPorRegistro", "RegistroMayor0"}
            Cabecera.Columns.Add(Columna)
        Next
        Cabecera.Rows.Add("Horas del mes", "Horas &periodo", 1, 0, 0)
        Dim Columnas = Archivo.Tables.Add("Formulas")
        Columnas.Columns.Add("Id", GetType(Integer))
        For Each Columna In {"nombre_hora", "formula", "tipo", "formula_cierre"}
            Columnas.Columns.Add(Columna)
        Next
        Columnas.Columns.Add("Visible", GetType(Boolean))
        Columnas.Rows.Add(0, "TOTAL", "HT", 1, "TOTAL+EXTRA", True)
        Columnas.Rows.Add(1, "EXTRA", "HX", 1, "", True)
        Columnas.Rows.Add(2, "MAL", "ZZZ", 1, "", False)
        Archivo.WriteXml(IO.Path.Combine(Carpeta, "horas.lsp"), XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>What the results engine gives for Ana on 04/03/2024.</summary>
    Private Function ResultadosDelLunes() As CH2DataSet
        Dim Usuarios As New DataTable
        Usuarios.Columns.Add("id", GetType(Integer))
        Usuarios.Rows.Add(1)
        ResultadosDelLunes = New CH2DataSet
        ResultadosDelLunes.temp_resultados.Columns.Add("Estado")
        GenerarResultados(#3/4/2024#, #3/4/2024#, Usuarios, ResultadosDelLunes.temp_resultados, ResultadosDelLunes.Temp_resultados_detalle, New DataTable, 0, Nothing)
    End Function

    ''' <summary>Listados > Listados > the first title, as the user picks it.</summary>
    Private Function AbrirListado(ByVal Principal As Form1) As F_listados
        Principal.ListadosGeneradosToolStripMenuItem1.DropDownItems(0).PerformClick()
        Return MyProject.Forms.F_listados
    End Function

    ''' <summary>The printer behind the print preview that the listing left open.</summary>
    Private Function Impresora() As Object
        Dim Vista = Application.OpenForms.OfType(Of PrintPreviewDialog)().Last()
        Dim Paginas As PrintPageEventHandler = GetType(PrintDocument).GetField("PrintPage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Vista.Document)
        ' The pages are drawn again, so a fault in the printer's page handler fails the test.
        Dim Controlador As New PreviewPrintController
        Vista.Document.PrintController = Controlador
        Vista.Document.Print()
        Assert.NotEmpty(Controlador.GetPreviewPageInfo())
        Vista.Close()
        Return Paginas.Target
    End Function

    <Fact>
    Public Sub UnListadoDisenadoSeGuardaEnLaCarpetaDeDatosYApareceEnElMenu()
        Dim Carpeta = NuevaCarpeta()
        Datos()
        Dim Principal = Arrancar()
        Dim Textos = Mensajes(Sub() Principal.EditarToolStripMenuItem.PerformClick(), Dialogo:=
            Sub(Formulario)
                If TypeOf Formulario Is F_editar_listados Then
                    Dim Editor As F_editar_listados = Formulario
                    Editor.ListBox3.SelectedIndex = Editor.ListBox3.FindStringExact("TOTAL")
                    Editor.Button2.PerformClick()
                    Editor.Button4.PerformClick()
                    Editor.ListBox4.SetItemChecked(0, True)
                    Editor.ListBox4.SelectedIndex = 0
                    Editor.TextBox3.Text = "ZZZ"
                    Editor.Button1.PerformClick()
                    Editor.TextBox3.Text = "TOTAL+EXTRA"
                    Editor.Button1.PerformClick()
                    Editor.TextBox2.Text = "Horas del mes"
                    Editor.GuardarToolStripMenuItem.PerformClick()
                    Editor.Close()
                Else
                    ' The save dialog: the user types the name and presses Enter.
                    Formulario.ActiveControl.Text = "horas"
                    CType(Formulario.AcceptButton, Button).PerformClick()
                End If
            End Sub)
        Assert.Equal({"Error, la fórmula no es correcta.", "OK, la fórmula es correcta."}, Textos)
        Assert.Equal({"Horas del mes"}, Principal.ListadosGeneradosToolStripMenuItem1.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Dim Guardado As New DataSet
        Guardado.ReadXml(IO.Path.Combine(Carpeta, "horas.lsp"))
        Dim Formulas = Guardado.Tables("Formulas")
        Assert.Equal({"TOTAL", "EXTRA", "MAL"}, Formulas.Select("", "Id").Select(Function(r) r("nombre_hora").ToString))
        Assert.Equal({"True", "False", "False"}, Formulas.Select("", "Id").Select(Function(r) r("Visible").ToString))
        Assert.Equal("TOTAL+EXTRA", Formulas.Select("", "Id")(0)("formula_cierre"))
        Principal.Close()
    End Sub

    <Fact>
    Public Sub LosTresListadosDeControlHorarioLlevanDiaFechaTipoYHorario()
        Dim Carpeta = NuevaCarpeta()
        Datos()
        Lista(Carpeta)
        MySettings.Default.ListadosColumnas = 70
        Dim Principal = Arrancar()
        For Each Tipo In {0, 1, 2}
            Dim Listado = AbrirListado(Principal)
            Assert.Equal("Horas del mes", Listado.Text)
            If Tipo = 0 Then Assert.Equal({"No hay usuarios seleccionados."}, Mensajes(Sub() Listado.Button1.PerformClick()))
            Listado.Button5.PerformClick()
            Listado.DateTimePicker1.Value = #3/4/2024#
            Listado.DateTimePicker2.Value = #3/5/2024#
            Listado.ComboBoxTipoListado.SelectedIndex = Tipo
            ' Monthly subtotals: the range ends mid-month, and its last day closes the month.
            Listado.ComboBox3.SelectedIndex = 2
            Listado.Button1.PerformClick()
            Dim Listada = Impresora()
            Assert.Equal(255.0F, Listada.TotalesMaestro(5))
            Assert.Equal(If(Tipo = 0, "PrinterMarcajes2", "Printer2n"), Listada.GetType.Name)
            Assert.Equal(Tipo <> 2, Listada.ImprimirDetalles)
            Assert.Equal("HORAS (04/03/24 - 05/03/24)", Listada.Titulo)
            Dim Campos = CType(Listada.Detalle.Campos, Array).Cast(Of Object).ToArray
            Assert.Equal({"dia", "fecha", "tipo_dia", "horario", "TOTAL", "EXTRA", "MAL"}, Campos.Select(Function(c) c.db_name.ToString))
            Assert.Equal({True, True, True, True, True, True, False}, Campos.Select(Function(c) CBool(c.Visible)))
            Assert.Equal(70, Campos(4).width)
            Dim Dias As DataTable = Listada.Detalle.DataTableRef
            Assert.Equal(4, Dias.Rows.Count)
            Dim Lunes = Dias.Select("id_usuario=1 AND Fecha=#03/04/2024#").Single
            Assert.Equal({"L", "Lab", "Intensivo", "007:00", "000:15", "ERROR"}, {"dia", "tipo_dia", "horario", "TOTAL", "EXTRA", "MAL"}.Select(Function(c) Lunes(c).ToString))
        Next
        Principal.Close()
    End Sub

    <Fact>
    Public Sub LaListaDeUsuariosDelListadoSeLimitaAMaxUsuarios()
        Dim Carpeta = NuevaCarpeta()
        Lista(Carpeta)
        For i = 1 To 21
            Consulta("INSERT INTO usuarios (Nombre, Apellido1, Apellido2) VALUES (?, 'A', 'B')", "N" & i.ToString("00"))
        Next
        Dim Principal = Arrancar()
        Dim Listado = AbrirListado(Principal)
        Assert.Equal(20, Listado.ListBox1.Items.Count)
        Listado.Close()
        Principal.Close()
    End Sub

    <Fact>
    Public Sub ElListadoDeProduccionImprimeLasTareasSeleccionadas()
        Dim Carpeta = NuevaCarpeta()
        Datos()
        Lista(Carpeta)
        Consulta("UPDATE incidencias SET descripcion = 'Corte', modo = 5 WHERE codigo = 7")
        Consulta("UPDATE incidencias SET descripcion = 'Montaje' WHERE codigo = 8")
        ' Montaje becomes a task as the user makes it one: its Modo picked by name in the grid.
        Dim Incidencias = MyProject.Forms.F_incidencias_ch
        Incidencias.Show()
        Dim Rejilla = Incidencias.IncidenciasDataGridView
        Rejilla.CurrentCell = Rejilla.Rows(8).Cells(Incidencias.DGmodo.Index)
        Assert.Equal("Sin efecto", Rejilla.CurrentCell.FormattedValue)
        Rejilla.BeginEdit(False)
        Dim Modos As ComboBox = Rejilla.EditingControl
        Modos.SelectedIndex = Modos.FindStringExact("Tarea computable")
        Rejilla.EndEdit()
        Assert.Equal(6L, Consulta("SELECT modo FROM incidencias WHERE codigo = 8"))
        Incidencias.Close()
        Marcaje(2, #3/4/2024 9:30:00 AM#, False, 7)
        Marcaje(2, #3/4/2024 11:00:00 AM#, True, 7)
        Marcaje(2, #3/4/2024 11:00:00 AM#, False, 8)
        Marcaje(2, #3/4/2024 1:30:00 PM#, True, 8)
        Dim Principal = Arrancar()
        Dim Listado = AbrirListado(Principal)
        Listado.CheckBox1.Checked = True
        Assert.Equal({"07 Corte", "08 Montaje"}, Listado.CheckedListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString))
        Listado.Button5.PerformClick()
        Listado.DateTimePicker1.Value = #3/4/2024#
        Listado.DateTimePicker2.Value = #3/4/2024#
        Assert.Equal({"No hay tareas seleccionadas."}, Mensajes(Sub() Listado.Button1.PerformClick()))
        Listado.CheckedListBox1.SetItemChecked(0, True)
        ' The button stays disabled while the listing is worked out, as in the other listings.
        Dim Estados As New List(Of Boolean)
        AddHandler Listado.Button1.EnabledChanged, Sub() Estados.Add(Listado.Button1.Enabled)
        Listado.Button1.PerformClick()
        Assert.Equal({False, True}, Estados)
        Dim Listada = Impresora()
        Assert.Equal("PrinterProduccion", Listada.GetType.Name)
        Dim Tareas As DataTable = Listada.MarcajesDataTableRef
        Assert.Equal({"09:30 11:00 001:30 07 - Corte"}, Tareas.Select().Select(Function(r) String.Join(" ", r("entrada"), r("salida"), r("tiempo"), r("descripcion"))))
        Principal.Close()
    End Sub

    <Fact>
    Public Sub LosResultadosDelUsuarioMuestranLasColumnasDelListadoYSuDetalle()
        Dim Carpeta = NuevaCarpeta()
        Datos()
        Lista(Carpeta)
        Dim Principal = Arrancar()
        Dim Ficha = MyProject.Forms.F_usuarios
        Ficha.Show()
        Ficha.UsuariosBindingSource.Position = Ficha.UsuariosBindingSource.Find("id", 1)
        Ficha.TabControl1.SelectedIndex = 3
        Ficha.Fecha_resultados_desde.Value = #3/4/2024#
        Ficha.Fecha_resultados_hasta.Value = #3/5/2024#
        Ficha.ComboBox1.SelectedIndex = 1
        Ficha.Button8.PerformClick()
        Dim Dias = Ficha.Temp_resultadosBindingSource
        Assert.Equal(2, Dias.Count)
        Assert.Equal({"007:00", "000:15", "ERROR"}, {"TOTAL", "EXTRA", "MAL"}.Select(Function(c) Dias(0)(c).ToString))
        Assert.Equal({"08:00 15:00 HND", "15:00 15:15 HXD"}, Ficha.Temp_resultados_detalleBindingSource.Cast(Of DataRowView).Select(Function(r) String.Join(" ", r("entrada"), r("salida"), r("descripcion"))))
        ' The base "Libre" schedule counts every punch as extra: HT, its jornada, is 0.
        Dias.Position = 1
        Assert.Equal({"000:00", "004:00"}, {"TOTAL", "EXTRA"}.Select(Function(c) Dias(1)(c).ToString))
        Assert.Equal({"09:30 13:30 HXD"}, Ficha.Temp_resultados_detalleBindingSource.Cast(Of DataRowView).Select(Function(r) String.Join(" ", r("entrada"), r("salida"), r("descripcion"))))
        Mensajes(Sub() Ficha.Close(), DialogResult.No)
        Principal.Close()
    End Sub

    <Fact>
    Public Sub CadaTipoDeDiaQueSeOfreceTieneNombreEnLosResultados()
        NuevaCarpeta()
        Datos()
        Dim Tipos As New CH2DataSet.tipo_diaDataTable
        Call New CH2DataSetTableAdapters.tipo_diaTableAdapter().Fill(Tipos)
        For Each Tipo In Tipos.Rows.Cast(Of CH2DataSet.tipo_diaRow)
            Consulta("UPDATE calendarios_dias SET tipo_dia = ?", Tipo.id)
            Dim Resultados = ResultadosDelLunes()
            Assert.Contains(Resultados.temp_resultados.Rows(0)("tipo_dia").ToString, {"Lab", "Fes"})
        Next
    End Sub

    <Fact>
    Public Sub ConHorasRealesElDetalleLlevaLasHorasDeLosMarcajes()
        NuevaCarpeta()
        Datos()
        ' Datos on two lines as the schedule's box keeps them (line feeds alone under Mono).
        Consulta("UPDATE horarios SET Datos = ? WHERE id = 2", "REDONDEOS=15,0,15,0" & vbLf & "NOPRODUCTIVO=20,0,20,30")
        For Each Reales In {False, True}
            MySettings.Default.IsHorasReales = Reales
            Dim Resultados = ResultadosDelLunes()
            Dim Franjas = Resultados.Temp_resultados_detalle.Select().Select(Function(r) String.Join(" ", r("entrada"), r("salida"), r("descripcion")))
            Assert.Equal(If(Reales, {"07:52 15:00 HND", "15:00 15:07 HXD", "20:00 20:30 TNP"}, {"08:00 15:00 HND", "15:00 15:15 HXD", "20:00 20:30 TNP"}), Franjas)
        Next
    End Sub

End Class
