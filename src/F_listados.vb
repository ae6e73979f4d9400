''' <summary>
''' Dialog where the user picks a date range, a set of users (all users or one group) and a listing
''' type, then gets a master-detail print preview built from in-memory DataTables. Load restores the
''' last dates and combo choices from My.Settings, fills the typed dataset, lists users through the
''' DW view with FiltrarUsuarios, and reads the listing definition (titles, paging values and
''' formula columns) from the XML file chosen in Form1 into Dset. Button1 checks the selection and
''' calls one of four print routines. Each routine copies the checked users and Dset's formulas into
''' new tables, runs a results generator, configures a printer object and shows it, after which
''' Button1 closes the form. Every routine reads user data from DW by the checked item's position,
''' so ListBox1's item index must always match the row index in DW. Closing the form saves the dates
''' and combo choices back to My.Settings for the next Load.
''' </summary>
Public Class F_listados
    ''' <summary>
    ''' View over the Usuarios table, filtered by group and sorted by surname in FiltrarUsuarios;
    ''' its row i is the user shown as ListBox1 item i.
    ''' </summary>
    Dim DW As New DataView
    Dim DW1 As New DataView
    ''' <summary>
    ''' Holds the listing definition read from XML by LeerLista; the code reads its "Lista" table
    ''' (first row) and its "formulas" table.
    ''' </summary>
    Dim Dset As New DataSet
    Dim formulas As New DataTable
    Dim Lista As New DataTable
    ''' <summary>
    ''' Report title; any "&amp;PERIODO" token in it is replaced by the selected date range when
    ''' printing.
    ''' </summary>
    Dim Titulo As String
    Dim TituloMenu As String
    ''' <summary>
    ''' Read from the listing XML and passed to the printer as Maestro.RegistroPorPagina.
    ''' </summary>
    Dim PaginaPorRegistro As Integer
    ''' <summary>
    ''' Read from the listing XML and passed to the printer as RegistroMayorCero.
    ''' </summary>
    Dim RegistroMayor0 As Integer

    ''' <summary>
    ''' Parameters are late bound, so FechaDesde and FechaHasta must be objects that expose a Value
    ''' property holding a date. Checks every listed user whose DW id equals id_usuario, using the
    ''' shared ListBox/DW index, so it only works after Load has filled DW. It never unchecks
    ''' anything, so repeated calls add to the selection.
    ''' </summary>
    Public Sub SeleccionarUsuario(ByVal id_usuario, ByVal FechaDesde, ByVal FechaHasta)
        DateTimePicker1.Value = FechaDesde.value
        DateTimePicker2.Value = FechaHasta.value
        For i = 0 To ListBox1.Items.Count - 1
            If DW.Item(i)("id") = id_usuario Then
                ListBox1.SetItemChecked(i, True)
            End If
        Next
    End Sub

    Private Sub F_listados_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the date part is stored, so times are dropped; Load reads these four settings back.
        My.Settings.F_listados_desde = DateTimePicker1.Value.Date
        My.Settings.F_listados_hasta = DateTimePicker2.Value.Date
        My.Settings.TipoCierre = ComboBox3.SelectedIndex
        My.Settings.TipoListado = ComboBoxTipoListado.SelectedIndex

        ' The form is disposed once it closes, so a new instance is needed to show it again.
        Me.Dispose()
    End Sub

    Private Sub F_listados_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is the Escape key; closing this way still runs FormClosing and saves the
        ' settings.
        If e.KeyChar = Chr(27) Then Me.Close()
    End Sub

    Private Sub F_listados_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Gives the combo a valid index before the restore below runs.
        ComboBox3.SelectedIndex = 0
        Try
            ' If any saved value can't be applied (for example an index out of range for its
            ' combo), the Catch resets all four controls to today's date and index 0, even the
            ' ones already set.
            DateTimePicker1.Value = My.Settings.F_listados_desde
            DateTimePicker2.Value = My.Settings.F_listados_hasta
            ComboBox3.SelectedIndex = My.Settings.TipoCierre
            ComboBoxTipoListado.SelectedIndex = My.Settings.TipoListado
        Catch ex As Exception
            DateTimePicker1.Value = My.Computer.Clock.LocalTime.Date
            DateTimePicker2.Value = My.Computer.Clock.LocalTime.Date
            ComboBox3.SelectedIndex = 0
            ComboBoxTipoListado.SelectedIndex = 0
        End Try
        ' Usuarios must be filled before FiltrarUsuarios builds DW and ListBox1 from it.
        Me.UsuariosTableAdapter.Fill(Me.CH2DataSet.Usuarios)
        Me.Tipo_diaTableAdapter.Fill(Me.CH2DataSet.tipo_dia)
        Me.HorariosTableAdapter.Fill(Me.CH2DataSet.Horarios)
        Me.GruposTableAdapter.Fill(Me.CH2DataSet.Grupos)


        FiltrarUsuarios()
        ' Loads the definition file of the listing chosen in Form1; this sets Titulo, the paging
        ' values, the formulas table and the form caption.
        LeerLista(Form1.Listados(Form1.ListadoSeleccionado).FileName)
        Me.IncidenciasTableAdapter.Fill(Me.CH2DataSet.Incidencias)
        CheckedListBox1.Items.Clear()
        ' Only incidences with modo 5 or 6 go into CheckedListBox1; these are the tasks the
        ' production listing offers.
        For i = 0 To IncidenciasBindingSource.Count - 1
            If IncidenciasBindingSource.Item(i)("modo") = 5 Or IncidenciasBindingSource.Item(i)("modo") = 6 Then
                Dim dato As New C_list_incidencias
                dato.Codigo = IncidenciasBindingSource.Item(i)("Codigo")
                dato.Modo = IncidenciasBindingSource.Item(i)("modo")
                ' Format with "00" pads the code to two digits, so code 7 with description "X"
                ' shows as "07 X"; ImprimirResultadosProduccion later copies this prefixed text as
                ' the task description.
                dato.Descripcion = Format(IncidenciasBindingSource.Item(i)("codigo"), "00") + " " + IncidenciasBindingSource.Item(i)("descripcion")
                CheckedListBox1.Items.Add(dato)
            End If
        Next
    End Sub

    Private Sub LeerLista(ByVal Archivo)
        ' Clear removes the rows but keeps the tables, so rows from an earlier file don't mix with
        ' the new one.
        Dset.Clear()

        Dset.ReadXml(Archivo)

        ' Only the first row of the "Lista" table is used; it must exist and have the titulo,
        ' tituloMenu, PaginaPorRegistro and RegistroMayor0 columns, or Load fails here.
        Me.Titulo = Dset.Tables("Lista").Rows(0)("titulo")
        Me.TituloMenu = Dset.Tables("Lista").Rows(0)("tituloMenu")
        Me.PaginaPorRegistro = Dset.Tables("Lista").Rows(0)("PaginaPorRegistro")
        Me.RegistroMayor0 = Dset.Tables("Lista").Rows(0)("RegistroMayor0")
        Me.Text = Me.TituloMenu
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Users are checked first, so the production path also needs at least one user.
        If ListBox1.CheckedItems.Count = 0 Then
            MsgBox("No hay usuarios seleccionados.", vbExclamation)
            Exit Sub
        End If
        ' With CheckBox1 checked the production listing runs and ComboBoxTipoListado is ignored;
        ' CheckBox1_CheckedChanged disables that combo to match.
        If CheckBox1.Checked Then
            If CheckedListBox1.CheckedItems.Count = 0 Then
                MsgBox("No hay tareas seleccionadas.", vbExclamation)
                Exit Sub
            End If
            ' The button is disabled and a wait cursor shown while the preview is built, then both
            ' are restored before the form closes.
            Button1.Enabled = False
            Me.Cursor = Cursors.WaitCursor
            ImprimirResultadosProduccion()
            Button1.Enabled = True
            Me.Cursor = Cursors.Default
            Me.Close()
            Exit Sub

        End If
        Me.Cursor = Cursors.WaitCursor
        Button1.Enabled = False
        ' Index 0 prints punches, 1 the detailed results, 2 the closing totals; any other index
        ' prints nothing, yet the form still closes.
        Select Case ComboBoxTipoListado.SelectedIndex
            Case 0
                ImprimirResultadosMarcajes2()
            Case 1
                ImprimirResultados()
            Case 2
                ImprimirResultadosCierre()
        End Select

        Button1.Enabled = True
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub FiltrarUsuarios()
        ' Rebinds DW to Usuarios on every call, so the filter and sort below always apply to the
        ' latest table rows.
        DW.Table = Me.CH2DataSet.Usuarios
        ' RadioButton1 means all users; otherwise the group in ComboBox1 filters the view, e.g. a
        ' SelectedValue of 3 gives the filter "id_grupo=3". Without a selected value, no filter is
        ' applied.
        If RadioButton1.Checked Then
            DW.RowFilter = ""
        Else
            If IsNothing(ComboBox1.SelectedValue) = False Then
                DW.RowFilter = "id_grupo=" + ComboBox1.SelectedValue.ToString
            Else
                DW.RowFilter = ""
            End If
        End If
        ' Sorting by Apellido1, Apellido2, Nombre fixes the row order that ListBox1 mirrors.
        DW.Sort = "Apellido1,Apellido2,Nombre"

        ' Clearing the list drops all check marks, so changing the group or mode resets the
        ' selection.
        ListBox1.Items.Clear()
        Dim dato
        For i = 0 To DW.Count - 1
            ' At most MAX_USUARIOS users are listed; rows past that are left out. Items are added
            ' from row 0 without gaps, so ListBox1 item i stays DW row i.
            If i <= MAX_USUARIOS - 1 Then
                ' Shown text is "Apellido1 Apellido2, Nombre".
                dato = DW.Item(i)("Apellido1") + " " + DW.Item(i)("Apellido2") + ", " + DW.Item(i)("Nombre")
                ListBox1.Items.Add(dato)
            Else
                Exit For
            End If
        Next
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Fires on both check and uncheck, so the list is rebuilt whenever the mode switches.
        If RadioButton1.Checked Then
            ComboBox1.Enabled = False

        Else
            ComboBox1.Enabled = True

        End If
        FiltrarUsuarios()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Only sets whether ComboBox1 is enabled; this handler does not call FiltrarUsuarios
        ' itself.
        If RadioButton2.Checked = False Then

            ComboBox1.Enabled = False
        Else
            ComboBox1.Enabled = True

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Rebuilds the user list for the newly chosen group; any checked users are cleared.
        FiltrarUsuarios()
    End Sub

    Private Sub SeleccionarTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodosToolStripMenuItem.Click
        For i = 0 To ListBox1.Items.Count - 1
            ListBox1.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub DesactivarTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesactivarTodosToolStripMenuItem.Click
        For i = 0 To ListBox1.Items.Count - 1
            ListBox1.SetItemChecked(i, False)
        Next
    End Sub

    ''' <summary>
    ''' Detailed listing: one master block per checked user with a row per day and one column per
    ''' formula, previewed through Printer2n with details shown.
    ''' </summary>
    Private Sub ImprimirResultados()
        ' Despite its name, this table holds the checked users and becomes the printer's master
        ' table.
        Dim tabIncidencias As New DataTable
        tabIncidencias.Columns.Add("Id", GetType(Integer))
        tabIncidencias.Columns.Add("id_grupo", GetType(Integer))
        tabIncidencias.Columns.Add("Categoria", GetType(String))
        tabIncidencias.Columns.Add("Nombre", GetType(String))
        tabIncidencias.Columns.Add("Apellido1", GetType(String))
        tabIncidencias.Columns.Add("Apellido2", GetType(String))
        ' The id column is the primary key, so adding two rows with the same user id would throw;
        ' each DW row is a different user.
        tabIncidencias.Columns("id").AutoIncrement = True
        Dim columns(0) As DataColumn
        columns(0) = tabIncidencias.Columns("id")
        tabIncidencias.PrimaryKey = columns
        ' Reads DW by the checked item's position, which is valid only because FiltrarUsuarios
        ' keeps ListBox1 and DW in the same order.
        For j = 0 To ListBox1.Items.Count - 1
            If ListBox1.GetItemCheckState(j) = CheckState.Checked Then
                Dim r As DataRow
                r = tabIncidencias.NewRow
                r("id") = DW.Item(j)("id")
                r("id_grupo") = DW.Item(j)("id_grupo")
                r("categoria") = DW.Item(j)("categoria")
                r("nombre") = DW.Item(j)("nombre")
                r("apellido1") = DW.Item(j)("apellido1")
                r("apellido2") = DW.Item(j)("apellido2")
                tabIncidencias.Rows.Add(r)
            End If
        Next

        Dim TabFormulas As New DataTable
        TabFormulas.Columns.Add("Id", GetType(Integer))
        TabFormulas.Columns.Add("nombre_hora", GetType(String))
        TabFormulas.Columns.Add("formula", GetType(String))
        TabFormulas.Columns.Add("tipo", GetType(Integer))
        TabFormulas.Columns.Add("formula_cierre", GetType(String))
        TabFormulas.Columns.Add("visible", GetType(Boolean))
        ' Copies every formula row from the listing XML into a table with a fixed set of columns.
        For j = 0 To Dset.Tables("formulas").Rows.Count - 1
            Dim r As DataRow
            r = TabFormulas.NewRow
            r("id") = Dset.Tables("formulas").Rows(j)("id")
            r("nombre_hora") = Dset.Tables("formulas").Rows(j)("nombre_hora")
            r("formula") = Dset.Tables("formulas").Rows(j)("formula")
            r("tipo") = Dset.Tables("formulas").Rows(j)("tipo")
            r("formula_cierre") = Dset.Tables("formulas").Rows(j)("formula_cierre")
            Try
                ' Reading a column the XML did not define throws, so the Catch makes such formulas
                ' visible by default.
                r("visible") = Dset.Tables("formulas").Rows(j)("visible")  'Puede llegar a no existir en la linea de lista.
            Catch ex As Exception
                r("visible") = True
            End Try

            TabFormulas.Rows.Add(r)

        Next

        Dim DT_Delegaciones As New DataTable
        DT_Delegaciones.Columns.Add("Id", GetType(Integer))
        DT_Delegaciones.Columns.Add("id_usuario", GetType(Integer))
        DT_Delegaciones.Columns.Add("Fecha", GetType(Date))
        DT_Delegaciones.Columns.Add("horario", GetType(String))
        DT_Delegaciones.Columns.Add("dia", GetType(String))
        DT_Delegaciones.Columns.Add("tipo_dia", GetType(String))
        ' Adds one string column per formula with a non-empty nombre_hora, in the file's order;
        ' two formulas with the same name would make Columns.Add throw.
        For i = 0 To TabFormulas.Rows.Count - 1
            Dim dato = TabFormulas.Rows(i)("nombre_hora")
            If dato > "" Then
                DT_Delegaciones.Columns.Add(dato, GetType(String))
            End If
        Next
        ' Estado is added after the formula columns, so it comes last in the detail table.
        DT_Delegaciones.Columns.Add("Estado", GetType(String))
        DT_Delegaciones.Columns("id").AutoIncrement = True
        Dim Delegaciones_columns(0) As DataColumn
        Delegaciones_columns(0) = DT_Delegaciones.Columns("id")
        DT_Delegaciones.PrimaryKey = Delegaciones_columns

        '''Generamos resultados/Marcajes/Delegaciones
        Dim TabResultados As New DataTable
        TabResultados.Columns.Add("Id", GetType(Integer))
        TabResultados.Columns.Add("Id_resultados", GetType(Integer))
        TabResultados.Columns.Add("entrada", GetType(String))
        TabResultados.Columns.Add("salida", GetType(String))
        TabResultados.Columns.Add("tiempo", GetType(String))
        TabResultados.Columns.Add("tipo", GetType(Integer))
        TabResultados.Columns.Add("descripcion", GetType(String))
        TabResultados.Columns.Add("Fentrada", GetType(Date))
        TabResultados.Columns.Add("SubCodigo", GetType(Integer))
        ' Val reads the leading number of the text, so "12a" gives 12 and an empty box gives 0.
        Dim SubCodigo As Integer = Val(TextBox1.Text)
        ' The date-only range, the users, the empty detail and results tables, the formulas and
        ' the sub-code go to GenerarResultados; the printer then reads DT_Delegaciones.
        GenerarResultados(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, tabIncidencias, DT_Delegaciones, TabResultados, TabFormulas, SubCodigo, ProgressBar1)
        Dim printer2n As New Printer2n
        printer2n.ImprimirDetalles = True
        printer2n.Fecha_desde = DateTimePicker1.Value.Date
        printer2n.Fecha_hasta = DateTimePicker2.Value.Date
        printer2n.pageSettings = Form1.pageSettings
        printer2n.printerSettings = Form1.printerSettings
        printer2n.TituloFormulario = "Documento a imprimir en " + printer2n.printerSettings.PrinterName



        ' The title is uppercased first, so the "&PERIODO" token matches in any case; "Horas
        ' &periodo" becomes "HORAS (dd/MM/yy - dd/MM/yy)" with the two selected dates.
        printer2n.Titulo = Replace(UCase(Titulo), "&PERIODO", "(" + Format(DateTimePicker1.Value.Date, "dd/MM/yy") + " - " + Format(DateTimePicker2.Value.Date, "dd/MM/yy") + ")")
        printer2n.Titulo1 = ""
        printer2n.m_Titulo = 100
        ' SelectedIndex is -1 when nothing is selected; that case sends 0.
        If ComboBox3.SelectedIndex >= 0 Then
            printer2n.TipoCierre = ComboBox3.SelectedIndex
        Else
            printer2n.TipoCierre = 0
        End If

        printer2n.RegistroMayorCero = RegistroMayor0


        printer2n.Maestro.m_InicioCabecera = 0
        printer2n.Maestro.DataTableRef = tabIncidencias
        printer2n.Maestro.Sort = ""
        printer2n.Maestro.add_campo("Nombre", "Nombre", 100)
        printer2n.Maestro.add_campo("Apellido1", "Apellido1", 100)
        printer2n.Maestro.add_campo("Apellido2", "Apellido2", 100)

        ' Master rows (users) are linked to detail rows through id in the master and id_usuario in
        ' the detail.
        printer2n.Maestro.NombreCampoRelacionMaestro = "id"
        printer2n.Maestro.NombreCampoRelacionDetalle = "id_usuario"
        printer2n.Maestro.RegistroPorPagina = (PaginaPorRegistro)

        printer2n.Detalle.DataTableRef = DT_Delegaciones
        ' Detail rows print in date order within each user.
        printer2n.Detalle.Sort = "Fecha"
        printer2n.Detalle.add_campo("dia", "T", 20)
        printer2n.Detalle.add_campo("fecha", "Fecha", 58, "date")
        printer2n.Detalle.add_campo("tipo_dia", "Tipo", 30)
        printer2n.Detalle.add_campo("horario", "Horario", 120, , , , , True)
        For i = 0 To TabFormulas.Rows.Count - 1
            Dim NombreCampo = TabFormulas.Rows(i)("nombre_hora")
            If NombreCampo > "" Then
                Dim tipo As String = ""
                ' Formula type 1 prints as time, 2 as currency, any other value as a number.
                Select Case (TabFormulas.Rows(i)("tipo"))
                    Case 1
                        tipo = "text_tiempo"
                    Case 2
                        tipo = "text_euro"
                    Case Else
                        tipo = "text_numerico"
                End Select
                ' Column width comes from the ListadosColumnas setting through Val, so a
                ' non-numeric setting gives width 0. The closing formula and visible flag from the
                ' listing file go along with it.
                printer2n.Detalle.add_campo(NombreCampo, NombreCampo, Val(My.Settings.ListadosColumnas), tipo, 0, True, TabFormulas.Rows(i)("formula_cierre"), TabFormulas.Rows(i)("visible"))
            End If
        Next

        printer2n.Maestro.m_FinalCabecera = 40
        ' Any non-empty text returned by VisualizarDocumento is shown as a critical message box.
        Dim str As Object = printer2n.VisualizarDocumento
        If str > "" Then
            MsgBox(str, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Same steps as ImprimirResultados, except that ImprimirDetalles is False.
    ''' </summary>
    Private Sub ImprimirResultadosCierre()
        Dim tabIncidencias As New DataTable
        tabIncidencias.Columns.Add("Id", GetType(Integer))
        tabIncidencias.Columns.Add("id_grupo", GetType(Integer))
        tabIncidencias.Columns.Add("Categoria", GetType(String))
        tabIncidencias.Columns.Add("Nombre", GetType(String))
        tabIncidencias.Columns.Add("Apellido1", GetType(String))
        tabIncidencias.Columns.Add("Apellido2", GetType(String))
        tabIncidencias.Columns("id").AutoIncrement = True
        Dim columns(0) As DataColumn
        columns(0) = tabIncidencias.Columns("id")
        tabIncidencias.PrimaryKey = columns
        ' Same index rule as ImprimirResultados: ListBox1 item j is DW row j.
        For j = 0 To ListBox1.Items.Count - 1
            If ListBox1.GetItemCheckState(j) = CheckState.Checked Then
                Dim r As DataRow
                r = tabIncidencias.NewRow
                r("id") = DW.Item(j)("id")
                r("id_grupo") = DW.Item(j)("id_grupo")
                r("categoria") = DW.Item(j)("categoria")
                r("nombre") = DW.Item(j)("nombre")
                r("apellido1") = DW.Item(j)("apellido1")
                r("apellido2") = DW.Item(j)("apellido2")
                tabIncidencias.Rows.Add(r)
            End If
        Next

        Dim TabFormulas As New DataTable
        TabFormulas.Columns.Add("Id", GetType(Integer))
        TabFormulas.Columns.Add("nombre_hora", GetType(String))
        TabFormulas.Columns.Add("formula", GetType(String))
        TabFormulas.Columns.Add("tipo", GetType(Integer))
        TabFormulas.Columns.Add("formula_cierre", GetType(String))
        TabFormulas.Columns.Add("visible", GetType(Boolean))
        For j = 0 To Dset.Tables("formulas").Rows.Count - 1
            Dim r As DataRow
            r = TabFormulas.NewRow
            r("id") = Dset.Tables("formulas").Rows(j)("id")
            r("nombre_hora") = Dset.Tables("formulas").Rows(j)("nombre_hora")
            r("formula") = Dset.Tables("formulas").Rows(j)("formula")
            r("tipo") = Dset.Tables("formulas").Rows(j)("tipo")
            r("formula_cierre") = Dset.Tables("formulas").Rows(j)("formula_cierre")
            Try
                r("visible") = Dset.Tables("formulas").Rows(j)("visible")  'Puede llegar a no existir en la linea de lista.
            Catch ex As Exception
                r("visible") = True
            End Try

            TabFormulas.Rows.Add(r)

        Next

        Dim DT_Delegaciones As New DataTable
        DT_Delegaciones.Columns.Add("Id", GetType(Integer))
        DT_Delegaciones.Columns.Add("id_usuario", GetType(Integer))
        DT_Delegaciones.Columns.Add("Fecha", GetType(Date))
        DT_Delegaciones.Columns.Add("horario", GetType(String))
        DT_Delegaciones.Columns.Add("dia", GetType(String))
        DT_Delegaciones.Columns.Add("tipo_dia", GetType(String))
        For i = 0 To TabFormulas.Rows.Count - 1
            Dim dato = TabFormulas.Rows(i)("nombre_hora")
            If dato > "" Then
                DT_Delegaciones.Columns.Add(dato, GetType(String))
            End If
        Next
        DT_Delegaciones.Columns.Add("Estado", GetType(String))
        DT_Delegaciones.Columns("id").AutoIncrement = True
        Dim Delegaciones_columns(0) As DataColumn
        Delegaciones_columns(0) = DT_Delegaciones.Columns("id")
        DT_Delegaciones.PrimaryKey = Delegaciones_columns
        Dim ColDetalle As Integer

        '''Generamos resultados/Marcajes/Delegaciones
        Dim TabResultados As New DataTable
        TabResultados.Columns.Add("Id", GetType(Integer))
        TabResultados.Columns.Add("Id_resultados", GetType(Integer))
        TabResultados.Columns.Add("entrada", GetType(String))
        TabResultados.Columns.Add("salida", GetType(String))
        TabResultados.Columns.Add("tiempo", GetType(String))
        TabResultados.Columns.Add("tipo", GetType(Integer))
        TabResultados.Columns.Add("descripcion", GetType(String))
        TabResultados.Columns.Add("Fentrada", GetType(Date))
        TabResultados.Columns.Add("SubCodigo", GetType(Integer))
        Dim SubCodigo As Integer = Val(TextBox1.Text)
        GenerarResultados(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, tabIncidencias, DT_Delegaciones, TabResultados, TabFormulas, SubCodigo, ProgressBar1)
        Dim printer2n As New Printer2n
        printer2n.ImprimirDetalles = False
        printer2n.Fecha_desde = DateTimePicker1.Value.Date
        printer2n.Fecha_hasta = DateTimePicker2.Value.Date
        printer2n.pageSettings = Form1.pageSettings
        printer2n.printerSettings = Form1.printerSettings
        printer2n.TituloFormulario = "Documento a imprimir en " + printer2n.printerSettings.PrinterName


        printer2n.Titulo = Replace(UCase(Titulo), "&PERIODO", "(" + Format(DateTimePicker1.Value.Date, "dd/MM/yy") + " - " + Format(DateTimePicker2.Value.Date, "dd/MM/yy") + ")")
        printer2n.Titulo1 = ""
        printer2n.m_Titulo = 100
        If ComboBox3.SelectedIndex >= 0 Then
            printer2n.TipoCierre = ComboBox3.SelectedIndex
        Else
            printer2n.TipoCierre = 0
        End If

        printer2n.RegistroMayorCero = RegistroMayor0


        printer2n.Maestro.m_InicioCabecera = 0
        printer2n.Maestro.DataTableRef = tabIncidencias
        printer2n.Maestro.Sort = ""
        printer2n.Maestro.add_campo("Nombre", "Nombre", 100)
        printer2n.Maestro.add_campo("Apellido1", "Apellido1", 100)
        printer2n.Maestro.add_campo("Apellido2", "Apellido2", 100)

        printer2n.Maestro.NombreCampoRelacionMaestro = "id"
        printer2n.Maestro.NombreCampoRelacionDetalle = "id_usuario"
        printer2n.Maestro.RegistroPorPagina = (PaginaPorRegistro)

        printer2n.Detalle.DataTableRef = DT_Delegaciones
        printer2n.Detalle.Sort = "Fecha"
        printer2n.Detalle.add_campo("dia", "T", 20)
        printer2n.Detalle.add_campo("fecha", "Fecha", 58, "date")
        printer2n.Detalle.add_campo("tipo_dia", "Tipo", 30)
        printer2n.Detalle.add_campo("horario", "Horario", 120, , , , , True)
        For i = 0 To TabFormulas.Rows.Count - 1
            Dim NombreCampo = TabFormulas.Rows(i)("nombre_hora")
            If NombreCampo > "" Then
                Dim tipo As String = ""
                Select Case (TabFormulas.Rows(i)("tipo"))
                    Case 1
                        tipo = "text_tiempo"
                    Case 2
                        tipo = "text_euro"
                    Case Else
                        tipo = "text_numerico"
                End Select
                ' Width for each formula column, re-read from settings on each pass.
                ColDetalle = Val(My.Settings.ListadosColumnas)
                printer2n.Detalle.add_campo(NombreCampo, NombreCampo, ColDetalle, tipo, 0, True, TabFormulas.Rows(i)("formula_cierre"), TabFormulas.Rows(i)("visible"))
            End If
        Next

        printer2n.Maestro.m_FinalCabecera = 40
        Dim str As Object = printer2n.VisualizarDocumento
        If str > "" Then
            MsgBox(str, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Punch listing: like the detailed listing, but it uses PrinterMarcajes2, gives it the results
    ''' table as well, and prints a single full-name field per user.
    ''' </summary>
    Private Sub ImprimirResultadosMarcajes2()
        Dim tabIncidencias As New DataTable
        tabIncidencias.Columns.Add("Id", GetType(Integer))
        tabIncidencias.Columns.Add("id_grupo", GetType(Integer))
        tabIncidencias.Columns.Add("Categoria", GetType(String))
        tabIncidencias.Columns.Add("Nombre", GetType(String))
        tabIncidencias.Columns.Add("Apellido1", GetType(String))
        tabIncidencias.Columns.Add("Apellido2", GetType(String))
        ' NombreCompleto gives the master block a single printable name field.
        tabIncidencias.Columns.Add("NombreCompleto", GetType(String))

        tabIncidencias.Columns("id").AutoIncrement = True
        Dim columns(0) As DataColumn
        columns(0) = tabIncidencias.Columns("id")
        tabIncidencias.PrimaryKey = columns
        For j = 0 To ListBox1.Items.Count - 1
            If ListBox1.GetItemCheckState(j) = CheckState.Checked Then
                Dim r As DataRow
                r = tabIncidencias.NewRow
                r("id") = DW.Item(j)("id")
                r("id_grupo") = DW.Item(j)("id_grupo")
                r("categoria") = DW.Item(j)("categoria")
                r("nombre") = DW.Item(j)("nombre")
                r("apellido1") = DW.Item(j)("apellido1")
                r("apellido2") = DW.Item(j)("apellido2")
                ' Same "Apellido1 Apellido2, Nombre" text as the user list.
                r("NombreCompleto") = DW.Item(j)("apellido1") + " " + DW.Item(j)("apellido2") + ", " + DW.Item(j)("nombre")
                tabIncidencias.Rows.Add(r)
            End If
        Next

        Dim TabFormulas As New DataTable
        TabFormulas.Columns.Add("Id", GetType(Integer))
        TabFormulas.Columns.Add("nombre_hora", GetType(String))
        TabFormulas.Columns.Add("formula", GetType(String))
        TabFormulas.Columns.Add("tipo", GetType(Integer))
        TabFormulas.Columns.Add("formula_cierre", GetType(String))
        ' Declared as "Visible" but written as "visible" below; DataTable column lookup falls back
        ' to a case-insensitive match, so both refer to this column.
        TabFormulas.Columns.Add("Visible", GetType(Boolean))
        For j = 0 To Dset.Tables("formulas").Rows.Count - 1
            Dim r As DataRow
            r = TabFormulas.NewRow
            r("id") = Dset.Tables("formulas").Rows(j)("id")
            r("nombre_hora") = Dset.Tables("formulas").Rows(j)("nombre_hora")
            r("formula") = Dset.Tables("formulas").Rows(j)("formula")
            r("tipo") = Dset.Tables("formulas").Rows(j)("tipo")
            r("formula_cierre") = Dset.Tables("formulas").Rows(j)("formula_cierre")
            Try
                r("visible") = Dset.Tables("formulas").Rows(j)("visible")  'Puede llegar a no existir en la linea de lista.
            Catch ex As Exception
                r("visible") = True
            End Try
            TabFormulas.Rows.Add(r)

        Next

        Dim DT_Delegaciones As New DataTable
        DT_Delegaciones.Columns.Add("Id", GetType(Integer))
        DT_Delegaciones.Columns.Add("id_usuario", GetType(Integer))
        DT_Delegaciones.Columns.Add("Fecha", GetType(Date))
        DT_Delegaciones.Columns.Add("horario", GetType(String))
        DT_Delegaciones.Columns.Add("dia", GetType(String))
        DT_Delegaciones.Columns.Add("tipo_dia", GetType(String))
        For i = 0 To TabFormulas.Rows.Count - 1
            Dim dato = TabFormulas.Rows(i)("nombre_hora")
            If dato > "" Then
                DT_Delegaciones.Columns.Add(dato, GetType(String))
            End If
        Next
        DT_Delegaciones.Columns.Add("Estado", GetType(String))
        DT_Delegaciones.Columns("id").AutoIncrement = True
        Dim Delegaciones_columns(0) As DataColumn
        Delegaciones_columns(0) = DT_Delegaciones.Columns("id")
        DT_Delegaciones.PrimaryKey = Delegaciones_columns
        Dim ColDetalle As Integer

        '''Generamos resultados/Marcajes/Delegaciones
        Dim TabResultados As New DataTable
        TabResultados.Columns.Add("Id", GetType(Integer))
        TabResultados.Columns.Add("Id_resultados", GetType(Integer))
        TabResultados.Columns.Add("entrada", GetType(String))
        TabResultados.Columns.Add("salida", GetType(String))
        TabResultados.Columns.Add("tiempo", GetType(String))
        TabResultados.Columns.Add("tipo", GetType(Integer))
        TabResultados.Columns.Add("descripcion", GetType(String))
        TabResultados.Columns.Add("Fentrada", GetType(Date))
        TabResultados.Columns.Add("SubCodigo", GetType(Integer))
        Dim SubCodigo As Integer = Val(TextBox1.Text)

        ' Fills the detail and results tables; both are handed to the printer below.
        GenerarResultados(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, tabIncidencias, DT_Delegaciones, TabResultados, TabFormulas, SubCodigo, ProgressBar1)

        Dim printer2n As New PrinterMarcajes2
        ' Unlike Printer2n in the other listings, this printer also gets the results table filled
        ' by GenerarResultados.
        printer2n.MarcajesDataTableRef = TabResultados
        printer2n.ImprimirDetalles = True
        printer2n.Fecha_desde = DateTimePicker1.Value.Date
        printer2n.Fecha_hasta = DateTimePicker2.Value.Date
        printer2n.pageSettings = Form1.pageSettings
        printer2n.printerSettings = Form1.printerSettings
        printer2n.TituloFormulario = "Documento a imprimir en " + printer2n.printerSettings.PrinterName


        printer2n.Titulo = Replace(UCase(Titulo), "&PERIODO", "(" + Format(DateTimePicker1.Value.Date, "dd/MM/yy") + " - " + Format(DateTimePicker2.Value.Date, "dd/MM/yy") + ")")
        printer2n.Titulo1 = ""
        printer2n.m_Titulo = 100
        If ComboBox3.SelectedIndex >= 0 Then
            printer2n.TipoCierre = ComboBox3.SelectedIndex
        Else
            printer2n.TipoCierre = 0
        End If

        printer2n.RegistroMayorCero = (RegistroMayor0)

        printer2n.Maestro.m_InicioCabecera = 0
        printer2n.Maestro.DataTableRef = tabIncidencias
        printer2n.Maestro.Sort = ""
        ' One master field; its label and width of 70 replace the three separate name fields used
        ' by Printer2n.
        printer2n.Maestro.add_campo("NombreCompleto", "Nombre:", 70)

        printer2n.Maestro.NombreCampoRelacionMaestro = "id"
        printer2n.Maestro.NombreCampoRelacionDetalle = "id_usuario"
        printer2n.Maestro.RegistroPorPagina = (PaginaPorRegistro)
        printer2n.Detalle.DataTableRef = DT_Delegaciones
        printer2n.Detalle.Sort = "Fecha"
        printer2n.Detalle.add_campo("dia", "T", 15)
        printer2n.Detalle.add_campo("fecha", "Fecha", 55, "date")
        printer2n.Detalle.add_campo("tipo_dia", "Tipo", 28)
        ' Horario is added without the extra flag that the other listings pass.
        printer2n.Detalle.add_campo("horario", "Horario", 100)
        For i = 0 To TabFormulas.Rows.Count - 1
            Dim NombreCampo = TabFormulas.Rows(i)("nombre_hora")
            If NombreCampo > "" Then
                Dim tipo As String = ""
                Select Case (TabFormulas.Rows(i)("tipo"))
                    Case 1
                        tipo = "text_tiempo"
                    Case 2
                        tipo = "text_euro"
                    Case Else
                        tipo = "text_numerico"
                End Select

                ColDetalle = Val(My.Settings.ListadosColumnas)
                ' This printer takes the plain formula as well as the closing formula, one more
                ' argument than the Printer2n calls.
                printer2n.Detalle.add_campo(NombreCampo, NombreCampo, ColDetalle, tipo, 0, True, TabFormulas.Rows(i)("formula"), TabFormulas.Rows(i)("formula_cierre"), TabFormulas.Rows(i)("visible"))
            End If
        Next
        printer2n.Maestro.m_FinalCabecera = 40

        Dim str As Object = printer2n.VisualizarDocumento

        If str > "" Then
            MsgBox(str, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Production listing: like the punch listing, but it also collects the checked tasks from
    ''' CheckedListBox1 and uses GenerarResultadosProduccion and PrinterProduccion.
    ''' </summary>
    Private Sub ImprimirResultadosProduccion()
        ' One row per checked task, built from the C_list_incidencias items Load put in
        ' CheckedListBox1.
        Dim DT_Incidencias As New DataTable
        DT_Incidencias.Columns.Add("Codigo", GetType(Integer))
        DT_Incidencias.Columns.Add("Descripcion", GetType(String))
        DT_Incidencias.Columns.Add("Modo", GetType(Integer))


        For i = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                Dim r As DataRow
                r = DT_Incidencias.NewRow
                ' Items are read late bound; Descripcion already carries the two-digit code prefix
                ' added in Load.
                r("Codigo") = CheckedListBox1.Items(i).Codigo
                r("Descripcion") = CheckedListBox1.Items(i).descripcion
                r("Modo") = CheckedListBox1.Items(i).Modo
                DT_Incidencias.Rows.Add(r)
            End If

        Next

        ' Only NombreCompleto is kept for the name, since the master block prints that single
        ' field.
        Dim tabIncidencias As New DataTable
        tabIncidencias.Columns.Add("Id", GetType(Integer))
        tabIncidencias.Columns.Add("id_grupo", GetType(Integer))
        tabIncidencias.Columns.Add("Categoria", GetType(String))
        tabIncidencias.Columns.Add("NombreCompleto", GetType(String))

        tabIncidencias.Columns("id").AutoIncrement = True
        Dim columns(0) As DataColumn
        columns(0) = tabIncidencias.Columns("id")
        tabIncidencias.PrimaryKey = columns
        ' ListBox1 item i is DW row i, as set up by FiltrarUsuarios.
        For i = 0 To ListBox1.Items.Count - 1
            If ListBox1.GetItemCheckState(i) = CheckState.Checked Then
                Dim r As DataRow
                r = tabIncidencias.NewRow
                r("id") = DW.Item(i)("id")
                r("id_grupo") = DW.Item(i)("id_grupo")
                r("categoria") = DW.Item(i)("categoria")
                r("NombreCompleto") = DW.Item(i)("apellido1") + " " + DW.Item(i)("apellido2") + ", " + DW.Item(i)("nombre")
                tabIncidencias.Rows.Add(r)
            End If
        Next

        Dim TabFormulas As New DataTable
        TabFormulas.Columns.Add("Id", GetType(Integer))
        TabFormulas.Columns.Add("nombre_hora", GetType(String))
        TabFormulas.Columns.Add("formula", GetType(String))
        TabFormulas.Columns.Add("tipo", GetType(Integer))
        TabFormulas.Columns.Add("formula_cierre", GetType(String))
        TabFormulas.Columns.Add("Visible", GetType(Boolean))
        For j = 0 To Dset.Tables("formulas").Rows.Count - 1
            Dim r As DataRow
            r = TabFormulas.NewRow
            r("id") = Dset.Tables("formulas").Rows(j)("id")
            r("nombre_hora") = Dset.Tables("formulas").Rows(j)("nombre_hora")
            r("formula") = Dset.Tables("formulas").Rows(j)("formula")
            r("tipo") = Dset.Tables("formulas").Rows(j)("tipo")
            r("formula_cierre") = Dset.Tables("formulas").Rows(j)("formula_cierre")
            Try
                r("visible") = Dset.Tables("formulas").Rows(j)("visible")  'Puede llegar a no existir en la linea de lista.
            Catch ex As Exception
                r("visible") = True
            End Try
            TabFormulas.Rows.Add(r)

        Next

        Dim DT_Delegaciones As New DataTable
        DT_Delegaciones.Columns.Add("Id", GetType(Integer))
        DT_Delegaciones.Columns.Add("id_usuario", GetType(Integer))
        DT_Delegaciones.Columns.Add("Fecha", GetType(Date))
        DT_Delegaciones.Columns.Add("horario", GetType(String))
        DT_Delegaciones.Columns.Add("dia", GetType(String))
        DT_Delegaciones.Columns.Add("tipo_dia", GetType(String))
        For i = 0 To TabFormulas.Rows.Count - 1
            Dim dato = TabFormulas.Rows(i)("nombre_hora")
            If dato > "" Then
                DT_Delegaciones.Columns.Add(dato, GetType(String))
            End If
        Next
        DT_Delegaciones.Columns.Add("Estado", GetType(String))
        DT_Delegaciones.Columns("id").AutoIncrement = True
        Dim Delegaciones_columns(0) As DataColumn
        Delegaciones_columns(0) = DT_Delegaciones.Columns("id")
        DT_Delegaciones.PrimaryKey = Delegaciones_columns
        Dim ColDetalle As Integer

        '''Generamos resultados/Marcajes/Delegaciones
        Dim TabResultados As New DataTable
        TabResultados.Columns.Add("Id", GetType(Integer))
        TabResultados.Columns.Add("Id_resultados", GetType(Integer))
        TabResultados.Columns.Add("entrada", GetType(String))
        TabResultados.Columns.Add("salida", GetType(String))
        TabResultados.Columns.Add("tiempo", GetType(String))
        TabResultados.Columns.Add("tipo", GetType(Integer))
        TabResultados.Columns.Add("descripcion", GetType(String))
        TabResultados.Columns.Add("Fentrada", GetType(Date))
        TabResultados.Columns.Add("SubCodigo", GetType(Integer))
        Dim SubCodigo As Integer = Val(TextBox1.Text)

        ' The production generator also receives the checked tasks table.
        GenerarResultadosProduccion(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, tabIncidencias, DT_Incidencias, DT_Delegaciones, TabResultados, TabFormulas, SubCodigo, ProgressBar1)

        Dim printer2n As New PrinterProduccion
        ' The production printer gets the results table, like the punch listing.
        printer2n.MarcajesDataTableRef = TabResultados
        printer2n.ImprimirDetalles = True
        printer2n.Fecha_desde = DateTimePicker1.Value.Date
        printer2n.Fecha_hasta = DateTimePicker2.Value.Date
        printer2n.pageSettings = Form1.pageSettings
        printer2n.printerSettings = Form1.printerSettings
        printer2n.TituloFormulario = "Documento a imprimir en " + printer2n.printerSettings.PrinterName


        printer2n.Titulo = Replace(UCase(Titulo), "&PERIODO", "(" + Format(DateTimePicker1.Value.Date, "dd/MM/yy") + " - " + Format(DateTimePicker2.Value.Date, "dd/MM/yy") + ")")
        printer2n.Titulo1 = ""
        printer2n.m_Titulo = 100
        If ComboBox3.SelectedIndex >= 0 Then
            printer2n.TipoCierre = ComboBox3.SelectedIndex
        Else
            printer2n.TipoCierre = 0
        End If

        printer2n.RegistroMayorCero = (RegistroMayor0)

        printer2n.Maestro.m_InicioCabecera = 0
        printer2n.Maestro.DataTableRef = tabIncidencias
        printer2n.Maestro.Sort = ""
        Dim Campo As String
        Campo = ""

        printer2n.Maestro.add_campo("NombreCompleto", "Nombre:", 70)


        printer2n.Maestro.NombreCampoRelacionMaestro = "id"
        printer2n.Maestro.NombreCampoRelacionDetalle = "id_usuario"
        printer2n.Maestro.RegistroPorPagina = (PaginaPorRegistro)
        printer2n.Detalle.DataTableRef = DT_Delegaciones
        printer2n.Detalle.Sort = "Fecha"
        printer2n.Detalle.add_campo("dia", "T", 15)
        printer2n.Detalle.add_campo("fecha", "Fecha", 58, "date")
        ' The detail has no Horario column here; the formula columns follow Tipo directly.
        printer2n.Detalle.add_campo("tipo_dia", "Tipo", 30)

        For i = 0 To TabFormulas.Rows.Count - 1
            Dim NombreCampo = TabFormulas.Rows(i)("nombre_hora")
            If NombreCampo > "" Then
                Dim tipo As String = ""
                Select Case (TabFormulas.Rows(i)("tipo"))
                    Case 1
                        tipo = "text_tiempo"
                    Case 2
                        tipo = "text_euro"
                    Case Else
                        tipo = "text_numerico"
                End Select

                ColDetalle = Val(My.Settings.ListadosColumnas)
                ' Same column setup as the punch listing: plain formula, closing formula and
                ' visible flag per column.
                printer2n.Detalle.add_campo(NombreCampo, NombreCampo, ColDetalle, tipo, 0, True, TabFormulas.Rows(i)("formula"), TabFormulas.Rows(i)("formula_cierre"), TabFormulas.Rows(i)("visible"))
            End If
        Next
        printer2n.Maestro.m_FinalCabecera = 40

        Dim str As Object = printer2n.VisualizarDocumento

        If str > "" Then
            MsgBox(str, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ImprimirResultadosMarcajes2()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The task panel and the listing type combo are mutually exclusive, matching the branch in
        ' Button1_Click.
        If CheckBox1.Checked Then
            Panel1.Enabled = True
            ComboBoxTipoListado.Enabled = False
        Else
            Panel1.Enabled = False
            ComboBoxTipoListado.Enabled = True
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Checks every task in CheckedListBox1; Button2 does the same.
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Unchecks every task; Button3 does the same.
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Checks every listed user, the same as the Select All menu item.
        For i = 0 To ListBox1.Items.Count - 1
            ListBox1.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Unchecks every listed user, the same as the Deselect All menu item.
        For i = 0 To ListBox1.Items.Count - 1
            ListBox1.SetItemChecked(i, False)
        Next
    End Sub
End Class
