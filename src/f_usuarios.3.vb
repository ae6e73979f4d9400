' Code behind a user-maintenance form. It saves the Usuarios table, fills the lookup tables and
' restores saved date ranges when the form loads, and stores those ranges and combo choices in
' settings when it closes. It also rebuilds the result grid's columns from an XML formula file,
' finds users by name or ID number, and builds a day-by-day calendar for the selected user. The
' calendar is built in a temporary table over one shared connection. The Usuarios binding source
' is the shared state: saving, searching, calendar building and card loading all work on its
' current row.
Imports System.Data.OleDb

Partial Public Class F_usuarios
    Inherits System.Windows.Forms.Form

    Private Sub UsuariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuariosBindingNavigatorSaveItem.Click
        ' Validate pushes the focused control's value into its binding, and EndEdit commits the
        ' pending row edit. Both must run first, or the last typed change would not reach the
        ' Usuarios table before Update.
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        Try
            Me.UsuariosTableAdapter.Update(Me.CH2DataSet.Usuarios)
        Catch ex As Exception
            ' A failed update is only reported. Execution then falls through, so the cursor is
            ' restored either way.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub CargarFormulas(ByVal Archivo)
        Dset.Clear()

        ' The file's contents are read only when a file name is given. With none, the grid keeps
        ' just its fixed columns plus Estado.
        If Archivo > "" Then
            Dset.ReadXml(Archivo)
            Dim Titulo = Dset.Tables("Lista").Rows(0).Item("titulo")
            Dim TituloMenu = Dset.Tables("Lista").Rows(0).Item("tituloMenu")
        End If

        ' The loop walks backwards because each Remove shifts later column indexes down. Every
        ' column outside the keep list is dropped, including an earlier Estado, so the Estado
        ' added at the end never duplicates.
        For i = CH2DataSet.temp_resultados.Columns.Count - 1 To 0 Step -1
            Dim Nombrecampo = CH2DataSet.temp_resultados.Columns.Item(i).ColumnName
            If Nombrecampo <> "id" And Nombrecampo <> "Fecha" And Nombrecampo <> "Horario" And Nombrecampo <> "Dia" And _
            Nombrecampo <> "Tipo_dia" And Nombrecampo <> "Temp_resultados_detalle" And Nombrecampo <> "id_usuario" Then
                CH2DataSet.temp_resultados.Columns.Remove(Nombrecampo)

                ' The grid column is removed by the same name as the data column, so both must
                ' share that name.
                Temp_resultadosDataGridView.Columns.Remove(Nombrecampo)

            End If

        Next

        If Archivo > "" Then
            For contador = 0 To Dset.Tables("Formulas").Rows.Count - 1
                Dim nombre_hora = Dset.Tables("Formulas").Rows(contador).Item("nombre_hora")
                ' Rows with an empty nombre_hora add no column. Each other row adds a string
                ' column, bound to a grid column through DataPropertyName.
                If nombre_hora > "" Then

                    CH2DataSet.temp_resultados.Columns.Add(nombre_hora, GetType(String))

                    Temp_resultadosDataGridView.Columns.Add(nombre_hora, nombre_hora)
                    Temp_resultadosDataGridView.Columns.Item(nombre_hora).DataPropertyName = nombre_hora
                    Temp_resultadosDataGridView.Columns(nombre_hora).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Temp_resultadosDataGridView.Columns.Item(nombre_hora).ToolTipText = nombre_hora
                    Temp_resultadosDataGridView.Columns.Item(nombre_hora).Width = 50

                End If

            Next

        End If
        ' Estado is added after the formula columns, so it is always the last column in both the
        ' table and the grid.
        CH2DataSet.temp_resultados.Columns.Add("Estado", GetType(String))

        Temp_resultadosDataGridView.Columns.Add("Estado", "Estado")
        Temp_resultadosDataGridView.Columns.Item("Estado").DataPropertyName = "Estado"
        Temp_resultadosDataGridView.Columns.Item("Estado").Width = 100

    End Sub

    Private Sub F_usuarios_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The ranges and combo indexes are stored before the save prompt, so they are kept even if
        ' a failed save cancels the close.
        My.Settings.F_calendario_desde = fecha_calendario_desde.Value
        My.Settings.F_calendario_hasta = fecha_calendario_hasta.Value
        My.Settings.F_marcajes_desde = Fecha_marcajes_desde.Value
        My.Settings.F_marcajes_hasta = Fecha_marcajes_hasta.Value

        My.Settings.F_resultados_desde = Fecha_resultados_desde.Value
        My.Settings.F_resultados_hasta = Fecha_resultados_hasta.Value

        My.Settings.TipoListadoResultados = ComboBox1.SelectedIndex
        My.Settings.TipoFranjas = ComboTipoListado.SelectedIndex

        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        ' HasChanges looks at the whole dataset, but only the Usuarios table is written back here.
        If CH2DataSet.HasChanges Then
            If MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Me.UsuariosTableAdapter.Update(Me.CH2DataSet.Usuarios)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ' On a failed save the close is cancelled, and Return skips Dispose, so the
                    ' form and its unsaved rows stay open.
                    e.Cancel = True
                    Return
                End Try
            End If
        End If

        Me.Dispose()
    End Sub

    Private Sub RowUpdatedSetIdentity(ByVal sender As Object, _
     ByVal e As OleDbRowUpdatedEventArgs)

        ' The command runs on the adapter's own connection, so @@IDENTITY reads the key that this
        ' connection's insert created.
        Dim CmdGetIdentity As New OleDbCommand("SELECT @@IDENTITY", _
         Me.UsuariosTableAdapter.Connection)

        If e.Status = UpdateStatus.Continue AndAlso _
           e.StatementType = StatementType.Insert Then

            ' Get Identity.
            e.Row("ID") = CType(CmdGetIdentity.ExecuteScalar(), Integer)
            ' AcceptChanges marks the row unchanged after the key is written, so setting ID does
            ' not make it count as a new modification.
            e.Row.AcceptChanges()

        End If

    End Sub



    Private Sub F_usuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.CategoriasTableAdapter.Fill(Me.CH2DataSet.Categorias)
        ' Hands the binding context on to the record fields and the tabs, which InitializeComponent
        ' binds before their panels are placed, so that their bindings start.
        Me.GroupBox3.BindingContext = Me.BindingContext
        Me.TabControl1.BindingContext = Me.BindingContext
        AddHandler NumericUpDown1.Validating, AddressOf NumeroEscrito
        UnirCombos(DataGridView1)
        UnirCombos(DataGridView2)

        ' The selector is the constant 0, so only the first branch runs, hiding both group boxes.
        Select Case 0
            Case 0
                Me.GroupBox5.Visible = False
                Me.GroupBox4.Visible = False
            Case 1
                Me.GroupBox4.Visible = False
            Case 2
        End Select

        Me.Tipo_movimientoTableAdapter.Fill(Me.CH2DataSet.Tipo_movimiento)

        Me.Tipo_diaTableAdapter.Fill(Me.CH2DataSet.tipo_dia)
        Me.Tipo_calendarioTableAdapter.Fill(Me.CH2DataSet.tipo_calendario)
        Me.IncidenciasTableAdapter.Fill(Me.CH2DataSet.Incidencias)
        Me.HorariosTableAdapter.Fill(Me.CH2DataSet.Horarios)
        Me.GruposTableAdapter.Fill(Me.CH2DataSet.Grupos)

        Me.UsuariosTableAdapter.Fill(Me.CH2DataSet.Usuarios)

        ' Estado is added once here. CargarFormulas later drops it and adds it again after any
        ' formula columns.
        CH2DataSet.temp_resultados.Columns.Add("Estado", GetType(String))

        Temp_resultadosDataGridView.Columns.Add("Estado", "Estado")
        Temp_resultadosDataGridView.Columns.Item("Estado").DataPropertyName = "Estado"
        Temp_resultadosDataGridView.Columns.Item("Estado").Width = 100
        ToolStripComboBox1.SelectedIndex = 0
        ' The search box is given its designed width, so that it can be clicked and typed in.
        ToolStripTextBox1.TextBox.Width = 100
        ' If a stored date cannot be assigned to its picker, the whole block falls back and every
        ' picker is set to the current moment.
        Try
            fecha_calendario_desde.Value = My.Settings.F_calendario_desde.Date
            fecha_calendario_hasta.Value = My.Settings.F_calendario_hasta.Date
            Fecha_marcajes_desde.Value = My.Settings.F_marcajes_desde.Date
            Fecha_marcajes_hasta.Value = My.Settings.F_marcajes_hasta.Date

            Fecha_resultados_desde.Value = My.Settings.F_resultados_desde.Date
            Fecha_resultados_hasta.Value = My.Settings.F_resultados_hasta.Date
        Catch ex As Exception
            fecha_calendario_desde.Value = Now
            fecha_calendario_hasta.Value = Now
            Fecha_marcajes_desde.Value = Now
            Fecha_marcajes_hasta.Value = Now

            Fecha_resultados_desde.Value = Now
            Fecha_resultados_hasta.Value = Now
        End Try

        Me.DateTimePicker1.Value = Now
        UsuariosBindingSource.Sort = "nombre_completo"
        AddHandler UsuariosBindingSource.ListChanged, AddressOf SeguirFilaMovida
        Me.DateTimeMarcaje.Value = Now
        Me.ComboBox3.SelectedIndex = 0
        Me.ComboBox4.SelectedIndex = 0
        Dim contador
        ' A blank first item means index 0 selects no listing, and listing n sits at index n+1.
        ComboBox1.Items.Add("")
        If IsNothing(Form1.Listados) = False Then
            For contador = 0 To UBound(Form1.Listados)
                ComboBox1.Items.Add(Form1.Listados(contador).Titulo.ToString)
            Next
        End If
        ' The saved index is restored only when at least one listing exists and the index is
        ' within the item count.
        If ComboBox1.Items.Count > 1 And My.Settings.TipoListadoResultados < ComboBox1.Items.Count Then ComboBox1.SelectedIndex = My.Settings.TipoListadoResultados
        ComboTipoListado.SelectedIndex = My.Settings.TipoFranjas
    End Sub

    Private Sub ToolStripTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox1.KeyPress

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Dim id
            Dim index
            ' The search scans the table's rows in their stored order, not the sorted view. The
            ' first match that the binding source can find by id becomes current.
            For posicion = 0 To CH2DataSet.Tables("Usuarios").Rows.Count - 1
                ' Deleted rows are skipped because reading their fields throws.
                If CH2DataSet.Tables("Usuarios").Rows(posicion).RowState = DataRowState.Deleted Then Continue For
                ' The option is upper-cased, so the combo text matches whatever its case.
                Dim opcion = UCase(ToolStripComboBox1.Text)
                Select Case opcion
                    Case "NOMBRE/APELLIDOS"
                        ' InStr with CompareMethod.Text is a case-insensitive substring test. For
                        ' example, typing "ana" matches a nombre_completo of "Mariana Ruiz".
                        If InStr(CH2DataSet.Tables("Usuarios").Rows(posicion).Item("nombre_completo"), ToolStripTextBox1.Text, CompareMethod.Text) > 0 Then
                            id = CH2DataSet.Tables("Usuarios").Rows(posicion).Item("id")
                            index = UsuariosBindingSource.Find("id", id)

                            ' A matched row that the binding source cannot find (Find returns -1)
                            ' is passed over, and the scan moves on to later rows.
                            If index >= 0 Then
                                UsuariosBindingSource.Position = index
                                Exit Sub
                            End If

                        End If
                    Case "DNI"

                        If InStr(CH2DataSet.Tables("Usuarios").Rows(posicion).Item("nif").ToString, ToolStripTextBox1.Text, CompareMethod.Text) > 0 Then
                            id = CH2DataSet.Tables("Usuarios").Rows(posicion).Item("id")
                            index = UsuariosBindingSource.Find("id", id)

                            If index >= 0 Then
                                UsuariosBindingSource.Position = index
                                Exit Sub
                            End If

                        End If

                End Select

            Next
            ' The message is shown only when no row led to a found position.
            MessageBox.Show("El dato no se encuentra")


        End If


    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' After any cell in a calendar row is edited, that row's tipo_calendario is set to "P".
        If DataGridView1.Rows(e.RowIndex).Cells("tipo_calendario").Value <> "P" Then
            DataGridView1.Rows(e.RowIndex).Cells("tipo_calendario").Value = "P"
        End If

    End Sub

    Sub SeleccionarDiasCalendario()
        ' The array is ordered to match DayOfWeek, where Sunday is 0. A Monday gives 1 and so "L".
        Dim Dia() As String = {"D", "L", "M", "X", "J", "V", "S"}
        Dim DataRowView As DataRowView
        DataRowView = UsuariosBindingSource.Current
        If IsNothing(DataRowView) Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Dim tipo_calendario
        Dim id_horario
        Dim tipo_dia
        Dim vacaciones
        Dim id_usuario
        Dim fecha_desde As Date
        Dim fecha_hasta As Date

        id_usuario = DataRowView.Item("id")
        fecha_desde = fecha_calendario_desde.Value.Date
        fecha_hasta = fecha_calendario_hasta.Value.Date

        tipo_calendario = 0
        tipo_dia = 0
        id_horario = 0
        vacaciones = 0

        ' The grid is detached while the table is rebuilt and reattached at the end, so it does
        ' not redraw for each added row.
        DataGridView1.DataSource = Nothing

        CH2DataSet.Temp_calendario.Rows.Clear()

        Dim contador = 0
        Dim row As DataRow
        Dim fecha = fecha_desde
        Using Conexion As New OleDb.OleDbConnection(M_resultados.CadenaConexionBD)
            Conexion.Open()
            ' One row is added per day from the start date to the end date, both included. If the
            ' end is earlier than the start, the table stays empty.
            Do While fecha <= fecha_hasta

                ' The four variables passed in here are what each row records, so every row takes
                ' whatever values this call leaves in them for that date.
                DevuelveHorarioCalendario_(Conexion, fecha, id_usuario, id_horario, tipo_calendario, tipo_dia, vacaciones)

                row = CH2DataSet.Temp_calendario.NewRow
                row("id") = contador + 1

                row("tipo_calendario") = tipo_calendario
                row("dia") = Dia(Val(fecha.DayOfWeek)).ToString
                row("fecha") = fecha
                row("id_horario") = id_horario

                row("tipo_dia") = tipo_dia
                row("vacaciones") = vacaciones

                CH2DataSet.Temp_calendario.Rows.Add(row)
                contador = contador + 1

                ' Each date is computed from the start date plus the row count, rather than from
                ' the previous date. With three rows added, the next date is the start date plus
                ' three days.
                fecha = DateAdd(DateInterval.Day, contador, fecha_desde)

            Loop
        End Using
        ' Accepting the built rows leaves them unchanged, so only later grid edits show up as
        ' changes.
        CH2DataSet.Temp_calendario.AcceptChanges()
        DataGridView1.DataSource = TempcalendarioBindingSource

        Me.Cursor = Cursors.Default

    End Sub


    Private Sub SeleccionarAsignaciontarjetas()
        Me.Cursor = Cursors.WaitCursor


        Dim DataRowView As DataRowView = UsuariosBindingSource.Current
        Dim id_usuario
        ' The user's id comes from the binding source's current row.
        id_usuario = DataRowView.Item("id")

        CH2DataSet.Temp_Tarjetas.Rows.Clear()

        ' The table is cleared first, and the read fills it. Its rows are accepted only when the
        ' read returns True.
        If M_asignaciones.Leer_Asignaciones_usuario(My.Settings.CH2ConnectionString, id_usuario, CheckBox1.Checked, CH2DataSet.Temp_Tarjetas) Then

            CH2DataSet.Temp_Tarjetas.AcceptChanges()
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub SendSQLNONQUERY(ByVal connectionString, ByVal queryString)
        Me.Cursor = Cursors.WaitCursor
        ' Each call opens its own connection, and Using closes it once the statement has run.
        Using connection As New OleDb.OleDbConnection(connectionString)
            Dim command As New OleDb.OleDbCommand(queryString, connection)
            connection.Open()
            command.ExecuteNonQuery()

        End Using
        Me.Cursor = Cursors.Default

    End Sub

End Class
