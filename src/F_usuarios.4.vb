' Lets the user edit one selected user's data: calendar days, clock-in records (marcajes), card
' assignments and computed results, each in its own grid fed by temporary tables in CH2DataSet.
' Choosing a user in UsuariosBindingSource empties those temporary tables and reloads the user's
' contracts. SeleccionarMarcajes and GenerarResultadosUsuario then refill the records and results
' for the chosen date ranges. Edited grid rows are written to the database as soon as the row is
' left, through hand-built SQL or helper calls, and each saved row is then marked unchanged.
' Header records (tipo 0) can be neither edited nor deleted, and a few handlers reproduce grid
' behaviour the Mono runtime lacks.
Imports System.Data.OleDb


Partial Public Class F_usuarios
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the current calendar row when it has been modified, using the user and the day
    ''' selected in the binding sources. Also on RowLeave, as Mono raises no RowValidated.
    ''' </summary>
    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated, DataGridView1.RowLeave


        Dim rowview1 As DataRowView
        rowview1 = Me.TempcalendarioBindingSource.Current

        ' Nothing is current when the calendar grid is empty, so there is nothing to save.
        If IsNothing(rowview1) Then Return

        Dim Fecha_, tipo_dia, id_horario, vacaciones As Object
        Dim id_usuario As Object


        ' Only Modified rows are written, so a row added in the grid is not saved here. Because
        ' the handler runs on both RowValidated and RowLeave, the AcceptChanges below turns the
        ' row back to Unchanged, and the second event then skips the save.
        If rowview1.Row.RowState = DataRowState.Modified Then
            Dim rowview As DataRowView
            ' The calendar row carries no user id that is read here, so the day is stored against
            ' whichever user is current in the users list.
            rowview = Me.UsuariosBindingSource.Current
            id_usuario = rowview.Item("id")

            Dim rowview2 As DataRowView
            rowview2 = Me.TempcalendarioBindingSource.Current


            Fecha_ = rowview2.Item("Fecha")
            tipo_dia = rowview2.Item("Tipo_dia")
            id_horario = rowview2.Item("id_horario")
            vacaciones = rowview2.Item("vacaciones")


            M_Funciones_Acceso_Datos.GrabarDiaCalendario(id_usuario, Fecha_, tipo_dia, id_horario, vacaciones)

            ' Marks the row Unchanged only after the write, so a later edit makes it Modified
            ' again and it is saved once more.
            rowview1.Row.AcceptChanges()

        End If


    End Sub
    Private Sub DataGridView2_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView2.CellBeginEdit
        Dim rowview As DataRowView
        rowview = Me.UsuariosBindingSource.Current

        ' A user row still being created has no stored id yet, so its clock-in records cannot be
        ' edited.
        If rowview.IsNew Then
            e.Cancel = True
        End If

    End Sub
    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting


        If IsNothing(e.Value) Then
            Return
        End If

        ' DBNull formats as an empty string, so this stops the numeric comparison below from
        ' running on a missing value.
        If e.Value.ToString = "" Then Return

        If DataGridView2.Columns(e.ColumnIndex).Name = "tipo" Then
            ' Formatting runs for every cell that is painted, so the lock is applied again
            ' whenever the row is drawn. It only ever sets ReadOnly and never clears it.
            If e.Value = 0 Then ' inhabilita el modificar los detilles de las cabeceras
                DataGridView2.Rows(e.RowIndex).Cells("FechaHora").ReadOnly = True
                DataGridView2.Rows(e.RowIndex).Cells("Codigo_Incidencia").ReadOnly = True
                DataGridView2.Rows(e.RowIndex).Cells("Entrada_salida").ReadOnly = True
                DataGridView2.Rows(e.RowIndex).Cells("SubCodigo").ReadOnly = True
            End If

        End If

    End Sub
    Private Sub DataGridView2_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError
        ' With this handler attached, bad input raises neither an exception nor the grid's default
        ' error dialog.
        e.Cancel = True
        e.ThrowException = False

    End Sub
    Private Sub DataGridView2_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView2.DefaultValuesNeeded


        Dim rowview1 As DataRowView
        Dim id_usuario As Object

        rowview1 = UsuariosBindingSource.Current
        id_usuario = rowview1.Item("id")

        ' An id of 0 makes GrabarMarcaje's count query look for a record with id 0, so a new row
        ' takes the INSERT branch unless such a record exists. tipo 1 keeps it from being treated
        ' as a locked header row.
        e.Row.Cells("id").Value = 0
        e.Row.Cells("FechaHora").Value = My.Computer.Clock.LocalTime
        e.Row.Cells("Numero_Terminal").Value = 0
        e.Row.Cells("codigo_incidencia").Value = 0
        e.Row.Cells("entrada_salida").Value = 0
        e.Row.Cells("tarjeta").Value = 0
        e.Row.Cells("subcodigo").Value = 0
        e.Row.Cells("tipo").Value = 1
        e.Row.Cells("habilitado").Value = True
        e.Row.Cells("id_usuario").Value = id_usuario

    End Sub
    ''' <summary>
    ''' Writes a record or creates it, depending on whether its id already exists in marcajes, and
    ''' returns the record's id through Identity. The date is written as an Access #MM/dd/yyyy
    ''' HH:mm# literal, so seconds are dropped.
    ''' </summary>
    Private Sub GrabarMarcaje(ByVal ID As Object, ByVal FechaHora As Object, ByVal Terminal As Object, ByVal Incidencia As Object, ByVal ES As Object, ByVal Tarjeta As Object, ByVal SubCodigo As Object, ByVal tipo As Object, ByVal habilitado As Object, ByVal IDusuario As Object, ByRef Identity As Object)

        Dim sqliniciouser, nEfectes As Object

        sqliniciouser = ""

        nEfectes = 0

        sqliniciouser = "SELECT count(*) FROM  marcajes WHERE id=" + ID.ToString()

        ' nEfectes is tested next as the number of matching records, so this call is expected to
        ' leave the count in it.
        SQL.SendSQL(My.Settings.CH2ConnectionString, sqliniciouser, 1, nEfectes)
        If nEfectes > 0 Then
            sqliniciouser = "UPDATE marcajes SET FechaHora=#" + Format(FechaHora, "MM/dd/yyyy HH:mm") + _
"#, numero_terminal=" + Terminal.ToString() + _
", codigo_incidencia=" + Incidencia.ToString() + _
", entrada_salida=" + ES.ToString() + _
", tarjeta=" + Tarjeta.ToString() + _
", subcodigo=" + SubCodigo.ToString() + _
", tipo=" + tipo.ToString() + _
", habilitado=" + habilitado.ToString() + _
"  WHERE  id=" + ID.ToString()

            SQL.SendSQL(My.Settings.CH2ConnectionString, sqliniciouser, 2, nEfectes)
            ' An existing record keeps its id, so the caller's row keeps the same key.
            Identity = ID
        Else
            ' The insert ignores the Terminal, Tarjeta and tipo arguments and always stores 0, 0
            ' and 1. IDusuario is used only here, since an update never changes the record's
            ' owner.
            sqliniciouser = "INSERT INTO marcajes ( FechaHora, Numero_Terminal, codigo_Incidencia, entrada_salida, Tarjeta, SubCodigo, Tipo, Habilitado, ID_usuario )  VALUES (#" + Format(FechaHora, "MM/dd/yyyy HH:mm") + _
                "#, 0, " + Incidencia.ToString() + ", " + ES.ToString() + _
            ", 0, " + SubCodigo.ToString() + ", 1, " + habilitado.ToString() + ", " + IDusuario.ToString() + ")"

            ' Identity receives the new record's id from this call, and the caller writes it back
            ' into the grid row.
            SQL.SendSQLIDENTITY(My.Settings.CH2ConnectionString, sqliniciouser, Identity)
        End If


    End Sub
    Private Sub DataGridView2_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowValidated, DataGridView2.RowLeave
        'El evento RowValidated salta cuando se cambia de fila o sale de la grid

        Dim rowview As DataRowView

        rowview = Me.TempmarcajesBindingSource.Current

        If IsNothing(rowview) Then Return


        ' A row index beyond the table's rows belongs to the grid's empty new-row line. For
        ' example, with 3 rows in the table, index 3 returns here.
        If e.RowIndex > Me.CH2DataSet.Temp_marcajes.Rows.Count - 1 Then Return

        Dim salida As Object
        salida = 0

        rowview = Me.TempmarcajesBindingSource.Current


        ' Unlike the calendar grid, added rows are saved too, because new records are created from
        ' here.
        If rowview.Row.RowState = DataRowState.Modified Or rowview.Row.RowState = DataRowState.Added Then

            GrabarMarcaje(rowview.Item("id"), rowview.Item("FechaHora"), rowview.Item("Numero_Terminal"), rowview.Item("Codigo_Incidencia"), rowview.Item("Entrada_Salida"), rowview.Item("Tarjeta"), rowview.Item("Subcodigo"), rowview.Item("Tipo"), rowview.Item("Habilitado"), rowview.Item("ID_usuario"), salida)

            ' The id is written back before AcceptChanges. Doing it afterwards would mark the row
            ' Modified again, so the next row change would save it once more. With the real id in
            ' place, later edits take GrabarMarcaje's UPDATE branch.
            rowview.Item("id") = salida
            rowview.Row.AcceptChanges()


        End If

    End Sub
    ''' <summary>
    ''' Reloads the current user's records one day at a time, from the From date to the To date
    ''' inclusive, over a single open connection.
    ''' </summary>
    Private Sub SeleccionarMarcajes()

        Me.Cursor = Cursors.WaitCursor

        Dim rowview1 As DataRowView
        Dim fechad1, fechah1, idusuario As Object

        rowview1 = Me.UsuariosBindingSource.Current
        idusuario = rowview1.Item("id")

        fechad1 = Me.Fecha_marcajes_desde.Value.Date
        fechah1 = Me.Fecha_marcajes_hasta.Value.Date


        Dim Fecha As Date

        ' Clearing first means the grid shows only the chosen range. If From is later than To, the
        ' loop never runs and the table stays empty.
        Me.CH2DataSet.Temp_marcajes.Rows.Clear()
        Fecha = CType(fechad1, Date)

        Using connection As New OleDbConnection(CadenaConexionBD)
            connection.Open()
            ' The dates are taken without their time part, so a range from Monday to Wednesday
            ' makes exactly three calls.
            Do While Fecha <= fechah1
                SeleccionarMarcajes_(connection, Fecha, idusuario, Me.CH2DataSet.Temp_marcajes)
                Fecha = Fecha.AddDays(1)
            Loop
        End Using

        ' Loaded rows become Unchanged, so leaving them in the grid does not write them back
        ' through GrabarMarcaje.
        Me.CH2DataSet.Temp_marcajes.AcceptChanges()
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Mono's grid raises neither UserDeletingRow nor UserDeletedRow: on Del it removes the selected
    ''' rows after KeyDown. There both handlers run from here, and a row the first refuses is unselected.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        ' Runs only under Mono and only for the Delete key. Elsewhere the grid raises the deletion
        ' events itself.
        If e.KeyCode <> Keys.Delete OrElse Type.GetType("Mono.Runtime") Is Nothing Then Return
        For Each Fila As DataGridViewRow In DataGridView2.SelectedRows
            Dim Borrado As New DataGridViewRowCancelEventArgs(Fila)
            DataGridView2_UserDeletingRow(sender, Borrado)
            ' Deselecting a refused row is what keeps Mono's own removal of the selected rows from
            ' dropping it.
            Fila.Selected = Not Borrado.Cancel
        Next
        ' Posted rather than called, so it runs after the key event has finished and the grid has
        ' removed the rows. Its event arguments are Nothing.
        BeginInvoke(New Action(Sub() DataGridView2_UserDeletedRow(sender, Nothing)))
    End Sub
    Private Sub DataGridView2_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles DataGridView2.UserDeletingRow

        ' tipo 0 marks a header record, which can never be deleted from the grid.
        If e.Row.Cells("tipo").Value = 0 Then ' inhabilita el borrar las filas de cabecera
            e.Cancel = True
        Else
            If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Nothing) = MsgBoxResult.No Then
                e.Cancel = True
            Else
                Dim id As Object

                ' For a row never saved, the id is still the default 0, so the DELETE matches only
                ' a record with id 0.
                id = e.Row.Cells("id").Value


                Dim sqliniciouser As String
                sqliniciouser = "DELETE FROM marcajes WHERE id=" + id.ToString()
                ' The record leaves the database once the user confirms, before the grid removes
                ' the row.
                SendSQLNONQUERY(My.Settings.CH2ConnectionString, sqliniciouser)
            End If

        End If

    End Sub


    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        ' The limit counts every row in the users table, including rows added but not yet saved.
        If Me.CH2DataSet.Usuarios.Rows.Count >= MAX_USUARIOS Then
            MsgBox("la versión actual del programa sólo permite la creación de " + CStr(MAX_USUARIOS) + " usuarios.", MsgBoxStyle.Exclamation)
            Return
        End If


        Dim rowUser As DataRow
        Dim fila As Object
        rowUser = Me.CH2DataSet.Usuarios.NewRow()
        rowUser.Item("Nombre") = "Nombre"
        rowUser.Item("Apellido1") = "Nuevo"
        rowUser.Item("Id_grupo") = 1 ' fijamos el grupo 1 (administrador) para tener una alta directa en usuarios

        ' With the placeholder values above, the full name becomes "Nuevo, Nombre".
        rowUser.Item("Nombre_Completo") = rowUser.Item("Apellido1") + ", " + rowUser.Item("Nombre")

        ' The row is in the table before the save, so if Update fails it stays there in its Added
        ' state.
        Me.CH2DataSet.Usuarios.AddUsuariosRow(rowUser)

        Try
            ' Find below looks up the id the row holds once this Update has run.
            UsuariosTableAdapter.Update(rowUser)

            ' Sorting by full name can move the new row, so its position has to be found again by
            ' id.
            Me.UsuariosBindingSource.Sort = "nombre_completo"

            fila = Me.UsuariosBindingSource.Find("id", rowUser.Item("id"))
            ' Find returns -1 when no row has that id, and then the current position stays where
            ' it is.
            If fila >= 0 Then Me.UsuariosBindingSource.Position = fila

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub


    ''' <summary>
    ''' On each change of user, shows the calendar name for the user's group and empties every
    ''' per-user temporary table, so no data from the previous user stays visible. Only the
    ''' contracts are reloaded here; the other tables are filled again by their own routines.
    ''' </summary>
    Private Sub UsuariosBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsuariosBindingSource.CurrentChanged

        Dim rowview As DataRowView

        rowview = Me.UsuariosBindingSource.Current

        If IsNothing(rowview) Then Return

        ' Comparing strings with > "" is true for any non-empty text, so a DBNull group, whose
        ' text is empty, clears the box.
        If CStr(rowview.Item("id_grupo").ToString) > "" Then
            Me.TextBox2.Text = DevuelveCalendarioNombre(rowview.Item("id_grupo"))
        Else
            Me.TextBox2.Text = ""
        End If

        Me.CH2DataSet.Temp_calendario.Rows.Clear()
        Me.CH2DataSet.Temp_marcajes.Rows.Clear()
        Me.CH2DataSet.temp_resultados.Rows.Clear()
        Me.CH2DataSet.Temp_resultados_detalle.Rows.Clear()

        Me.CH2DataSet.Temp_Tarjetas.Rows.Clear()
        Me.Usuarios_ContratosTableAdapter.FillBy(Me.CH2DataSet.Usuarios_Contratos, rowview.Item("id"))

    End Sub

    Private Sub F_usuarios_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate

    End Sub

    ''' <summary>
    ''' Greys out every column of a result detail row whose tipo is 4 or more. For example, tipo 10
    ''' is shown in grey and tipo 3 keeps its normal colour.
    ''' </summary>
    Private Sub Temp_resultados_detalleDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)

        If IsNothing(e.Value) Then
            Return
        End If

        If e.Value.ToString = "" Then Return


        If Temp_resultados_detalleDataGridView.Columns(e.ColumnIndex).Name = "DG_tipo" Then
            If e.Value >= 4 Then
                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).Cells("DG_inicio").Style.ForeColor = Color.Gray
                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).Cells("DG_fin").Style.ForeColor = Color.Gray
                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).Cells("DG_Tiempo").Style.ForeColor = Color.Gray
                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).Cells("DG_tipo").Style.ForeColor = Color.Gray
                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).Cells("DG_descripcion").Style.ForeColor = Color.Gray

            End If

        End If

    End Sub


    ''' <summary>
    ''' Fills the same text box as the users handler, but looks the calendar up by the group's own
    ''' id rather than a user's id_grupo.
    ''' </summary>
    Private Sub GruposBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GruposBindingSource.CurrentChanged

        Dim rowview As DataRowView

        rowview = Me.GruposBindingSource.Current

        If Not IsNothing(rowview) Then
            If rowview.Item("id").ToString > "" Then
                Me.TextBox2.Text = DevuelveCalendarioNombre(rowview.Item("id"))
            Else
                Me.TextBox2.Text = ""
            End If
        Else
            Me.TextBox2.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Computes the results of the current user for the chosen date range and shows them in two
    ''' grids. It builds a one-row user table and a copy of the formulas table as input, then lets
    ''' GenerarResultados fill temp_resultados and Temp_resultados_detalle.
    ''' </summary>
    Private Sub GenerarResultadosUsuario()

        Me.Cursor = Cursors.WaitCursor
        ' The grids are detached while the tables are rebuilt, so they are not refreshed for every
        ' row added, and bound again at the end.
        Me.Temp_resultadosDataGridView.DataSource = Nothing
        Me.Temp_resultados_detalleDataGridView.DataSource = Nothing

        Dim Dt As DataTable
        Dim Dta As DataTable

        Dt = New DataTable
        Dt.Columns.Add("Id", GetType(Integer))
        Dt.Columns.Add("id_grupo", GetType(Integer))
        Dt.Columns.Add("categoria", GetType(String))
        Dt.Columns.Add("nombre", GetType(String))
        Dt.Columns.Add("apellido1", GetType(String))
        Dt.Columns.Add("apellido2", GetType(String))
        Dt.Columns("id").AutoIncrement = True
        Dim columnas(0) As DataColumn
        columnas(0) = Dt.Columns("id")
        ' The primary key on id lets the table reject a second row with the same id. The only row
        ' added sets its id explicitly from the user.
        Dt.PrimaryKey = columnas

        Dta = New DataTable
        Dta.Columns.Add("Id", GetType(Integer))
        Dta.Columns.Add("nombre_hora", GetType(String))
        Dta.Columns.Add("formula", GetType(String))
        Dta.Columns.Add("tipo", GetType(Integer))

        Dim row, row1 As DataRow
        Dim i As Object
        ' Without a Formulas table in Dset, Dta is passed with its columns and no rows.
        If Not IsNothing(Me.Dset.Tables("Formulas")) Then
            For i = 0 To Me.Dset.Tables("Formulas").Rows.Count - 1

                row1 = Dta.NewRow()
                row1("id") = (Me.Dset.Tables("Formulas").Rows(i)("id"))
                row1("nombre_hora") = (Me.Dset.Tables("Formulas").Rows(i)("nombre_hora"))
                row1("formula") = (Me.Dset.Tables("Formulas").Rows(i)("formula"))
                row1("tipo") = (Me.Dset.Tables("Formulas").Rows(i)("tipo"))
                Dta.Rows.Add(row1)

            Next
        End If

        Dim rowview As DataRowView
        rowview = Me.UsuariosBindingSource.Current

        row = Dt.NewRow()
        row("id") = rowview.Item("id")
        row("id_grupo") = rowview.Item("id_grupo")
        row("categoria") = rowview.Item("categoria")
        row("nombre") = rowview.Item("nombre")
        row("apellido1") = rowview.Item("apellido1")
        row("apellido2") = rowview.Item("apellido2")
        Dt.Rows.Add(row)

        'Llamada a la función que calcula los resultados

        Me.CH2DataSet.temp_resultados.Rows.Clear()
        Me.CH2DataSet.Temp_resultados_detalle.Rows.Clear()

        Dim t1, t2 As Object
        t1 = Me.Fecha_resultados_desde.Value.Date
        t2 = Me.Fecha_resultados_hasta.Value.Date


        GenerarResultados(t1, t2, Dt, Me.CH2DataSet.temp_resultados, Me.CH2DataSet.Temp_resultados_detalle, Dta, 0, Nothing)
        ' Accepting the changes marks the computed rows as Unchanged before they are shown.
        Me.CH2DataSet.temp_resultados.AcceptChanges()
        Me.CH2DataSet.Temp_resultados_detalle.AcceptChanges()

        ' Index 1 hides detail rows of tipo 10 and 11, index 2 shows only those, and any other
        ' choice, including no selection (-1), shows every row.
        Select Case Me.ComboTipoListado.SelectedIndex
            Case 1
                Me.Temp_resultados_detalleBindingSource.Filter = "tipo<>10 AND tipo<>11"
            Case 2
                Me.Temp_resultados_detalleBindingSource.Filter = "tipo=10 OR tipo=11"
            Case Else
                Me.Temp_resultados_detalleBindingSource.Filter = ""
        End Select
        Me.Temp_resultados_detalleBindingSource.Sort = "fentrada"

        Me.Temp_resultadosDataGridView.DataSource = Me.Temp_resultadosBindingSource
        Me.Temp_resultados_detalleDataGridView.DataSource = Me.Temp_resultados_detalleBindingSource

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Temp_TarjetasDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles Temp_TarjetasDataGridView.CellBeginEdit

        Dim rowview As DataRowView
        rowview = Me.UsuariosBindingSource.Current

        ' The edit is refused for a new user, but the code below still runs.
        If rowview.IsNew Then e.Cancel = True
        ' Under Mono a click on the current cell begins the edit while the button is still down, and
        ' the message box below takes with it the click that would untick the card.
        Dim clic_perdido As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Control.MouseButtons <> MouseButtons.None

        ' Unchecking an active card needs an end date. After confirmation, the end date is set in
        ' the grid and the click itself unticks the card.
        If Me.Temp_TarjetasDataGridView.Columns(e.ColumnIndex).Name = "DG1_activa" Then
            ' Only unticking an active card is checked here. Ticking an inactive one goes ahead
            ' without questions.
            If Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_activa").Value = True Then
                Dim tarjeta As Object
                Dim fecha1, fecha2 As Date

                tarjeta = Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_tarjeta").Value

                fecha1 = Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_desde").Value

                If Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_hasta").Value.ToString = "" Then

                    MsgBox("Para desactivar esta asignación es necesario especificar el valor en el campo fecha_hasta", MsgBoxStyle.Critical)
                    e.Cancel = True
                    Return
                Else

                    ' The cell value is converted to Date through its text form.
                    fecha2 = Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_hasta").Value.ToString

                    If MsgBox("¿Desea desactivar la tarjeta " + tarjeta.ToString + " y guardar en el histórico la información de la asignación durante el periodo del " + Format(fecha1.Date, "dd/MM/yy") + " al " + Format(fecha2.Date, "dd/MM/yy") + " ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.No Then
                        e.Cancel = True
                    Else
                        ' Writing back only the date part drops any time of day before CellEndEdit
                        ' saves the assignment.
                        Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_hasta").Value = fecha2.Date
                        If clic_perdido Then Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_activa").Value = False
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A click whose edit CellBeginEdit cancelled leaves the box showing the card's stored state, as
    ''' Mono's check box cell toggles it all the same.
    ''' </summary>
    Private Sub Temp_TarjetasDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Temp_TarjetasDataGridView.CellContentClick
        ' A negative row index is the column header, which has no check box to restore.
        If e.RowIndex < 0 Then Return
        Dim celda = Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ' A cell that is not in edit mode means CellBeginEdit refused the edit. Clearing the flag
        ' and repainting makes the box show the stored value again.
        If TypeOf celda Is DataGridViewCheckBoxCell AndAlso Not celda.IsInEditMode Then
            CType(celda, DataGridViewCheckBoxCell).EditingCellValueChanged = False
            Me.Temp_TarjetasDataGridView.InvalidateCell(celda)
        End If
    End Sub

    Private Sub Temp_TarjetasDataGridView_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles Temp_TarjetasDataGridView.DefaultValuesNeeded
        e.Row.Cells("DG1_id").Value = 0
        e.Row.Cells("DG1_Tarjeta").Value = 0
        e.Row.Cells("DG1_Fecha_Desde").Value = Now.Date
        ' A new assignment is active from today and, unless changed, ends thirty years from today.
        e.Row.Cells("DG1_Fecha_Hasta").Value = Now.Date.AddYears(30)
        e.Row.Cells("DG1_activa").Value = True

    End Sub
    ''' <summary>
    ''' Every finished cell edit writes the whole assignment row, not only the edited cell, for the
    ''' user currently selected.
    ''' </summary>
    Private Sub Temp_TarjetasDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Temp_TarjetasDataGridView.CellEndEdit


        Dim rowview As DataRowView
        rowview = Me.UsuariosBindingSource.Current
        Dim IDusuario, fecha_hasta As Object
        Dim id_asignacion, tarjeta As Integer
        Dim fecha_desde As Date
        Dim activa As Boolean

        IDusuario = rowview.Item("id")


        id_asignacion = CInt(Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_id").Value)
        tarjeta = CInt(Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_tarjeta").Value)
        fecha_desde = CType(Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_desde").Value, Date)
        fecha_hasta = Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_hasta").Value
        ' A To date that is not a valid date, such as an empty cell, is stored as a database null.
        If Not IsDate(fecha_hasta) Then fecha_hasta = DBNull.Value

        activa = Me.Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_Activa").Value

        ' Modificar_Asignacion returns a Boolean, and neither result triggers any further step
        ' here.
        If Modificar_Asignacion(My.Settings.CH2ConnectionString, id_asignacion, tarjeta, fecha_desde, fecha_hasta, activa) Then
        End If


    End Sub

End Class
