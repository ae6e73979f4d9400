Imports ControlHorarioNet.My

''' <summary>
''' Employees (F_usuarios): records, the licence limit, cards, personal calendar, bulk programming and
''' punches; the database functions these jobs rest on.
''' </summary>
Public Class UsuariosTests

    ' F_usuarios shown on a fresh data folder holding the given employees (Apellido1 Nombre).
    Private Function Abrir(ParamArray Nombres() As String) As F_usuarios
        MyProject.Forms.F_usuarios = Nothing
        NuevaCarpeta()
        For Each Nombre In Nombres
            Dim Partes = Nombre.Split(" "c)
            Consulta("INSERT INTO usuarios (id_grupo, Nombre, Apellido1, nombre_completo) VALUES (1, ?, ?, ?)", Partes(1), Partes(0), Partes(0) & ", " & Partes(1))
        Next
        Dim Ficha = MyProject.Forms.F_usuarios
        Mensajes(Sub() Ficha.Show())
        Return Ficha
    End Function

    Private Sub Cerrar(ByVal Ficha As F_usuarios)
        Mensajes(Sub() Ficha.Close(), Respuesta:=DialogResult.No)
    End Sub

    ' What leaving a field does: Validating (the binding writes the field), then Validated.
    Private Function Salir(ByVal Campo As Control) As List(Of String)
        Return Mensajes(
            Sub()
                Dim Evento As New ComponentModel.CancelEventArgs
                Llamar(Campo, "OnValidating", Evento)
                If Not Evento.Cancel Then Llamar(Campo, "OnValidated", EventArgs.Empty)
            End Sub)
    End Function

    ' A cell typed in, then the user moves to the cell Salida of the same row.
    Private Sub Escribir(ByVal Rejilla As DataGridView, ByVal Fila As Integer, ByVal Columna As String, ByVal Texto As String, ByVal Salida As String)
        Rejilla.CurrentCell = Rejilla.Rows(Fila).Cells(Columna)
        Rejilla.BeginEdit(True)
        Rejilla.EditingControl.Text = Texto
        Rejilla.CurrentCell = Rejilla.Rows(Fila).Cells(Salida)
    End Sub

    <Fact>
    Public Sub AltaEdicionYGuardadoDeUnUsuario()
        NuevaCarpeta()
        Dim Principal = Arrancar()
        Mensajes(Sub() Principal.UsuariosToolStripMenuItem.PerformClick())
        Dim Ficha = MyProject.Forms.F_usuarios
        Mensajes(Sub() Ficha.BindingNavigatorAddNewItem.PerformClick())
        ' Saved at once, with the id the database gave it.
        Assert.Equal(CInt(Consulta("SELECT max(id) FROM usuarios")), Ficha.UsuariosBindingSource.Current("id"))
        Assert.Equal("Nombre", Ficha.NombreTextBox.Text)
        Ficha.NombreTextBox.Text = "Ana"
        Salir(Ficha.NombreTextBox)
        Ficha.Apellido1TextBox.Text = "García"
        Salir(Ficha.Apellido1TextBox)
        Ficha.NIFTextBox.Text = "12345678Z"
        Salir(Ficha.NIFTextBox)
        Mensajes(Sub() Ficha.UsuariosBindingNavigatorSaveItem.PerformClick())
        Assert.Equal("García , Ana", Consulta("SELECT nombre_completo FROM usuarios WHERE nif = '12345678Z'"))
        Cerrar(Ficha)
        Principal.Close()
    End Sub

    <Fact>
    Public Sub BusquedaPorNombreYPorDni()
        Dim Ficha = Abrir("García Ana", "López Luis")
        Ficha.UsuariosBindingSource.Position = 1
        Ficha.NIFTextBox.Text = "99887766X"
        Salir(Ficha.NIFTextBox)
        Dim Buscar = Function(Modo As Integer, Texto As String)
                         Ficha.ToolStripComboBox1.SelectedIndex = Modo
                         Ficha.ToolStripTextBox1.Text = Texto
                         Return Mensajes(Sub() Llamar(Ficha.ToolStripTextBox1, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Return))))
                     End Function
        Assert.Empty(Buscar(0, "garcía"))
        Assert.Equal("Ana", Ficha.NombreTextBox.Text)
        Assert.Empty(Buscar(1, "8776"))
        Assert.Equal("Luis", Ficha.NombreTextBox.Text)
        Assert.Equal({"El dato no se encuentra"}, Buscar(1, "zzz"))
        ' A deleted employee, not yet saved, is passed over.
        Buscar(0, "garcía")
        Mensajes(Sub() Ficha.BindingNavigatorDeleteItem.PerformClick(), Respuesta:=DialogResult.Yes)
        Assert.Empty(Buscar(0, "lópez"))
        Assert.Equal("Luis", Ficha.NombreTextBox.Text)
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub UnNombreVacioNoSeAdmiteYLaBajaSeGuardaAlCerrar()
        Dim Ficha = Abrir("García Ana", "López Luis")
        Ficha.NombreTextBox.Text = " "
        Assert.Equal({"El campo nombre no puede estar vacío"}, Salir(Ficha.NombreTextBox))
        Ficha.NombreTextBox.Text = "Ana"
        Assert.Equal({"¿Desea eliminar este registro?"}, Mensajes(Sub() Ficha.BindingNavigatorDeleteItem.PerformClick(), Respuesta:=DialogResult.Yes))
        Assert.Equal(2L, Consulta("SELECT count(*) FROM usuarios"))
        Assert.Single(Mensajes(Sub() Ficha.Close(), Respuesta:=DialogResult.Yes))
        Assert.Equal("Luis", Consulta("SELECT nombre FROM usuarios"))
        Assert.Equal(1L, Consulta("SELECT count(*) FROM usuarios"))
    End Sub

    <Fact>
    Public Sub SinClaveNoSeCreaElUsuario21()
        Dim Ficha = Abrir(Enumerable.Range(1, 20).Select(Function(i) "Apellido" & i & " Nombre").ToArray)
        M_variables.MAX_USUARIOS = 20
        Assert.Equal({"la versión actual del programa sólo permite la creación de 20 usuarios."}, Mensajes(Sub() Ficha.BindingNavigatorAddNewItem.PerformClick()))
        Assert.Equal(20L, Consulta("SELECT count(*) FROM usuarios"))
        Assert.Equal(20, Ficha.UsuariosBindingSource.Count)
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub AsignacionDeTarjetaYDesactivacionConFechaHasta()
        Dim Ficha = Abrir("García Ana")
        Ficha.DateTimePicker1.Value = #3/1/2026#
        Ficha.NumericUpDown1.Value = 7
        Assert.Equal({"¿Desea añadir la asignación de la tarjeta 7 a partir de la fecha 01/03/26 al usuario actual?"}, Mensajes(Sub() Ficha.Button3.PerformClick(), Respuesta:=DialogResult.Yes))
        Ficha.DateTimePicker1.Value = #3/1/2030#
        Ficha.NumericUpDown1.Value = 8
        Mensajes(Sub() Ficha.Button3.PerformClick(), Respuesta:=DialogResult.Yes)
        Assert.Equal(#3/1/2030#, Consulta("SELECT fecha_desde FROM tarjetas WHERE tarjeta = 8"))
        Dim Rejilla = Ficha.Temp_TarjetasDataGridView
        Assert.Equal(2, Rejilla.Rows.Count)
        Dim Desmarcar = Function(Fila As Integer) Mensajes(
            Sub()
                Rejilla.CurrentCell = Rejilla.Rows(Fila).Cells("DG1_activa")
                Llamar(Rejilla, "OnCellContentClick", New DataGridViewCellEventArgs(Rejilla.CurrentCell.ColumnIndex, Fila))
                Rejilla.EndEdit()
            End Sub, Respuesta:=DialogResult.Yes)
        Assert.Equal({"Para desactivar esta asignación es necesario especificar el valor en el campo fecha_hasta"}, Desmarcar(0))
        Escribir(Rejilla, 0, "DG1_fecha_hasta", "31/03/2026", "DG1_tarjeta")
        Assert.Equal({"¿Desea desactivar la tarjeta 7 y guardar en el histórico la información de la asignación durante el periodo del 01/03/26 al 31/03/26 ?"}, Desmarcar(0))
        Assert.Equal(False, Consulta("SELECT activa FROM tarjetas WHERE tarjeta = 7"))
        Assert.Equal(#3/31/2026#, Consulta("SELECT fecha_hasta FROM tarjetas WHERE tarjeta = 7"))
        Assert.Equal(True, Consulta("SELECT activa FROM tarjetas WHERE tarjeta = 8"))
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub UnUsuarioQueCambiaDePuestoEnLaListaSigueSiendoElActual()
        Dim Ficha = Abrir("Ruiz Ana", "Soto Juan")
        Ficha.ListBox1.SelectedIndex = 1
        Ficha.Apellido1TextBox.Text = "Alba"
        Salir(Ficha.Apellido1TextBox)
        Assert.Equal({"Alba , Juan", "Ruiz, Ana"}, Ficha.ListBox1.Items.Cast(Of Object).Select(Function(i) Ficha.ListBox1.GetItemText(i)))
        Assert.Equal(0, Ficha.ListBox1.SelectedIndex)
        ' A card assigned now is Juan's, and Filtrar lists his cards.
        Ficha.NumericUpDown1.Value = 7
        Mensajes(Sub() Ficha.Button3.PerformClick(), Respuesta:=DialogResult.Yes)
        Assert.Equal("Juan", Consulta("SELECT nombre FROM usuarios WHERE id = (SELECT id_usuario FROM tarjetas)"))
        Assert.Equal(1, Ficha.Temp_TarjetasDataGridView.Rows.Count)
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub UnDiaEditadoEnElCalendarioPersonalSeGrabaComoPersonal()
        Dim Ficha = Abrir("García Ana")
        Ficha.TabControl1.SelectedIndex = 1
        Ficha.fecha_calendario_desde.Value = #3/2/2026#
        Ficha.fecha_calendario_hasta.Value = #3/3/2026#
        Ficha.Button5.PerformClick()
        Dim Rejilla = Ficha.DataGridView1
        Assert.Equal("G", Rejilla.Rows(0).Cells("tipo_calendario").Value)
        Rejilla.CurrentCell = Rejilla.Rows(0).Cells("Vacaciones")
        Llamar(Rejilla, "OnCellContentClick", New DataGridViewCellEventArgs(Rejilla.CurrentCell.ColumnIndex, 0))
        Rejilla.EndEdit()
        Rejilla.CurrentCell = Rejilla.Rows(1).Cells("Vacaciones")
        Assert.Equal(True, Consulta("SELECT vacaciones FROM calendarios_dias WHERE tipo = 1 AND id_usuario = 1 AND id_calendario = 0"))
        Ficha.Button5.PerformClick()
        Assert.Equal({"P", "G"}, Rejilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("tipo_calendario").Value))
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub OtroUsuarioElegidoConDiasListadosNoTerminaElPrograma()
        Dim Ficha = Abrir("García Ana", "López Luis")
        Ficha.TabControl1.SelectedIndex = 1
        Ficha.Button5.PerformClick()
        Assert.NotEqual(0, Ficha.DataGridView1.Rows.Count)
        Ficha.ListBox1.SelectedIndex = 1
        Assert.Equal("Luis", Ficha.NombreTextBox.Text)
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub ProgramacionMultipleDelCalendarioDelUsuario()
        Dim Ficha = Abrir("García Ana")
        Ficha.TabControl1.SelectedIndex = 1
        Ficha.fecha_calendario_desde.Value = #3/2/2026#
        Ficha.fecha_calendario_hasta.Value = #3/6/2026#
        Dim Textos = Mensajes(Sub() Ficha.Button2.PerformClick(), Respuesta:=DialogResult.Yes, Dialogo:=
            Sub(Formulario)
                Dim Programacion As F_prog_multiple_usr = Formulario
                Programacion.Combo_TipoDia.SelectedIndex = 1
                Programacion.Fecha_Desde.Value = #3/2/2026#
                Programacion.Fecha_Hasta.Value = #3/6/2026#
                ' Typed and left, as the user does (Mono's box missed a typed number).
                Programacion.Numeric_Aplicar.Text = "2"
                Llamar(Programacion.Numeric_Aplicar, "OnValidating", New ComponentModel.CancelEventArgs)
                Programacion.Numeric_NoAplicar.Text = "1"
                Llamar(Programacion.Numeric_NoAplicar, "OnValidating", New ComponentModel.CancelEventArgs)
                Programacion.Button4.PerformClick()
                Programacion.Button1.PerformClick()
            End Sub)
        MyProject.Forms.F_prog_multiple_usr = Nothing
        Assert.Equal({"¿Desea aplicar la programación múltiple al calendario?"}, Textos)
        ' Two days applied, one skipped, two applied; the calendar tab shows them.
        Assert.Equal("P P G P P", String.Join(" ", Ficha.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("tipo_calendario").Value)))
        Assert.Equal(4L, Consulta("SELECT count(*) FROM calendarios_dias WHERE tipo = 1 AND id_usuario = 1 AND tipo_dia = 1"))
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub MarcajesManualesAñadirEditarYBorrar()
        Dim Ficha = Abrir("García Ana")
        ' An incidence deleted from the catalogue: the codes no longer follow the list positions.
        Consulta("DELETE FROM incidencias WHERE codigo = 5")
        Cerrar(Ficha)
        Ficha = MyProject.Forms.F_usuarios
        Mensajes(Sub() Ficha.Show())
        Ficha.TabControl1.SelectedIndex = 2
        Ficha.DateTimeMarcaje.Value = #3/2/2026 8:00:00 AM#
        Ficha.ComboBox4.SelectedIndex = 5
        Assert.Equal("Incid. 06", Ficha.ComboBox4.Text)
        Ficha.Button1.PerformClick()
        Ficha.DateTimeMarcaje.Value = #3/2/2026 2:00:00 PM#
        Ficha.ComboBox3.SelectedIndex = 1
        Ficha.ComboBox4.SelectedIndex = 0
        Ficha.Button1.PerformClick()
        Assert.Equal(6L, Consulta("SELECT codigo_incidencia FROM marcajes WHERE entrada_salida = 0"))
        Ficha.Fecha_marcajes_desde.Value = #3/2/2026#
        Ficha.Fecha_marcajes_hasta.Value = #3/2/2026#
        Ficha.Button7.PerformClick()
        Dim Rejilla = Ficha.DataGridView2
        Assert.Equal(2, Rejilla.Rows.Count)
        Escribir(Rejilla, 0, "SubCodigo", "12", "habilitado")
        Rejilla.CurrentCell = Rejilla.Rows(1).Cells("SubCodigo")
        Assert.Equal(12L, Consulta("SELECT subcodigo FROM marcajes WHERE entrada_salida = 0"))
        ' The Del key on the selected punch: No keeps it, Sí deletes it.
        Dim Suprimir = Function(Respuesta As DialogResult) Mensajes(
            Sub()
                Rejilla.Rows(1).Selected = True
                Llamar(Rejilla, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                Application.DoEvents()
            End Sub, Respuesta)
        Assert.Equal({"¿Desea eliminar este registro?"}, Suprimir(DialogResult.No))
        Assert.Equal(2L, Consulta("SELECT count(*) FROM marcajes"))
        Assert.Equal(2, Rejilla.Rows.Count)
        Assert.Equal({"¿Desea eliminar este registro?"}, Suprimir(DialogResult.Yes))
        Assert.Equal(0L, Consulta("SELECT count(*) FROM marcajes WHERE entrada_salida = 1"))
        Assert.Equal(1L, Consulta("SELECT count(*) FROM marcajes"))
        Assert.Equal(1, Rejilla.Rows.Count)
        Assert.False(Ficha.CH2DataSet.HasChanges)
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub LosContratosSonLosDelUsuarioActual()
        Dim Ficha = Abrir("García Ana", "López Luis")
        For Each Usuario In {1, 2, 2}
            Consulta("INSERT INTO usuarios_contratos (id_usuario, fecha_inicio, fecha_final, horas_mensuales) VALUES (?, #01/01/2026#, #12/31/2026#, 160)", Usuario)
        Next
        Ficha.UsuariosBindingSource.Position = 1
        Assert.Equal({2, 2}, Ficha.CH2DataSet.Usuarios_Contratos.Rows.Cast(Of DataRow).Select(Function(c) CInt(c("id_usuario"))))
        Ficha.UsuariosBindingSource.Position = 0
        Assert.Equal({1}, Ficha.CH2DataSet.Usuarios_Contratos.Rows.Cast(Of DataRow).Select(Function(c) CInt(c("id_usuario"))))
        Cerrar(Ficha)
    End Sub

    <Fact>
    Public Sub SendSQLIDENTITYDevuelveElIdDeLaFilaNueva()
        NuevaCarpeta()
        Dim Primero, Segundo As Object
        SQL.SendSQLIDENTITY(MySettings.Default.CH2ConnectionString, "INSERT INTO marcajes (FechaHora, tipo, id_usuario) VALUES (#03/02/2026 08:00#, 1, 1)", Primero)
        SQL.SendSQLIDENTITY(MySettings.Default.CH2ConnectionString, "INSERT INTO marcajes (FechaHora, tipo, id_usuario) VALUES (#03/02/2026 14:00#, 1, 1)", Segundo)
        Assert.Equal(Primero + 1, Segundo)
        Assert.Equal(#3/2/2026 2:00:00 PM#, Consulta("SELECT FechaHora FROM marcajes WHERE id = ?", Segundo))
    End Sub

    <Fact>
    Public Sub UnDiaGrabadoConLiteralSeLeeConParametroFechaYSeActualiza()
        NuevaCarpeta()
        Dim Leer = Function()
                       Dim Horario, Tipo, TipoDia, Vacaciones As Object
                       Using Conexion = New CH2DataSetTableAdapters.UsuariosTableAdapter().Connection
                           Conexion.Open()
                           M_resultados.DevuelveHorarioCalendario_(Conexion, #3/2/2026#, 1, Horario, Tipo, TipoDia, Vacaciones)
                       End Using
                       Return Tipo & TipoDia & Vacaciones
                   End Function
        Assert.Equal("G00", Leer())
        M_Funciones_Acceso_Datos.GrabarDiaCalendario(1, #3/2/2026#, 1, 1, False)
        Assert.Equal("P10", Leer())
        M_Funciones_Acceso_Datos.GrabarDiaCalendario(1, #3/2/2026#, 2, 1, True)
        Assert.Equal("P21", Leer())
        Assert.Equal(1L, Consulta("SELECT count(*) FROM calendarios_dias WHERE id_usuario = 1"))
    End Sub

    <Fact>
    Public Sub UnaTarjetaActivaOSinTerminarNoSeAsigna()
        NuevaCarpeta()
        Dim Conexion = MySettings.Default.CH2ConnectionString
        Dim Mensaje As String = ""
        M_asignaciones.Añadir_Asignacion(Conexion, 1, 7, #3/1/2026#, 0)
        Assert.False(M_asignaciones.Verificar_Asignacion(Conexion, 2, 7, #4/1/2026#, Mensaje))
        Assert.Equal("No se puede realizar la asignación, la tarjeta ya está activa.", Mensaje)
        ' Deactivated on 31/03: a start on that day still overlaps, the next day is free.
        M_asignaciones.Modificar_Asignacion(Conexion, CInt(Consulta("SELECT id FROM tarjetas")), 7, #3/1/2026#, #3/31/2026#, 0)
        Assert.False(M_asignaciones.Verificar_Asignacion(Conexion, 2, 7, #3/31/2026#, Mensaje))
        Assert.StartsWith("No se puede realizar, existen otras asignaciones", Mensaje)
        Assert.True(M_asignaciones.Verificar_Asignacion(Conexion, 2, 7, #4/1/2026#, Mensaje))
    End Sub

End Class
