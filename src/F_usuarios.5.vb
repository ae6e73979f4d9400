' Handles the user form's events. The current user row in UsuariosBindingSource gates almost every
' action, and most actions also need that row to be saved already. The contracts grid checks each
' row and writes it to the database through Usuarios_ContratosTableAdapter. Temp_marcajes rows are
' built from column defaults taken from the entry controls and then passed to GrabarMarcaje. Other
' handlers enforce grid rules (read-only cells, date and number checks, row colours) and keep
' Nombre_Completo in step with the three name boxes.
Partial Public Class F_usuarios
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim Fila_actual As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_actual) Then Exit Sub ' no hay fila
        If Fila_actual.IsNew Then Exit Sub ' fila nueva sin guardar

        ' The button stays disabled while the question and database calls run, so a second click
        ' cannot start a parallel add. It is re-enabled below whether the user answers Yes or No.
        Button3.Enabled = False

        ' The prompt shows the card number from NumericUpDown1 and the picker's date formatted
        ' dd/MM/yy, so the user confirms the exact values that will be checked and saved.
        If MsgBox(String.Concat("¿Desea añadir la asignación de la tarjeta ", NumericUpDown1.Value.ToString, " a partir de la fecha ", Format(DateTimePicker1.Value.Date, "dd/MM/yy"), " al usuario actual?"), vbYesNo + vbQuestion) = vbYes Then

            Dim Id_Usuario_ = Fila_actual.Item("id")
            ' Convert.ToInt32 on the Decimal rounds half to even (2.5 becomes 2), so a fractional
            ' spinner value maps to a whole terminal number.
            Dim Numero_terminal_ As Integer = Convert.ToInt32(NumericUpDown1.Value)
            ' .Date drops the time part, so the assignment starts at midnight of the chosen day.
            Dim Fecha_Desde_ As Date = DateTimePicker1.Value.Date

            Dim Ok_ As Boolean, Mensaje_ As Object = ""
            ' The assignment is checked before anything is written. When the check fails, Mensaje_
            ' holds the text shown in the Else branch.
            Ok_ = M_asignaciones.Verificar_Asignacion(My.Settings.CH2ConnectionString, Id_Usuario_, Numero_terminal_, Fecha_Desde_, Mensaje_)

            If Ok_ Then

                Dim Id_Asignacion_ As Object = 0


                ' This runs only after a successful check. Id_Asignacion_ is passed in with the
                ' other values.
                Ok_ = M_asignaciones.Añadir_Asignacion(My.Settings.CH2ConnectionString, Id_Usuario_, Numero_terminal_, Fecha_Desde_, Id_Asignacion_)

                If Ok_ Then
                    ' CheckBox1 is set and SeleccionarAsignaciontarjetas called (the same call
                    ' Button6 makes) only when the add succeeds. A failed add shows no message
                    ' here.
                    CheckBox1.Checked = True
                    SeleccionarAsignaciontarjetas()

                End If

            Else
                MsgBox(Mensaje_, vbCritical)

            End If

        End If
        Button3.Enabled = True
    End Sub

    Private Sub Temp_TarjetasDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Temp_TarjetasDataGridView.CellFormatting
        ' Null or blank values leave the row's ReadOnly flags as they were.
        If IsNothing(e.Value) Then Exit Sub
        If e.Value.ToString = "" Then Exit Sub

        ' The activa cell decides how editable its row is. Inactive rows lock all four cells.
        ' Active rows allow editing only fecha_hasta and activa, while fecha_desde and tarjeta are
        ' never editable. This runs on every formatting pass, so the locks follow the current
        ' value.
        If Temp_TarjetasDataGridView.Columns(e.ColumnIndex).Name = "DG1_activa" Then
            If e.Value = False Then
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_desde").ReadOnly = True
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_hasta").ReadOnly = True
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_activa").ReadOnly = True
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_tarjeta").ReadOnly = True

            Else
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_desde").ReadOnly = True
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_hasta").ReadOnly = False
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_activa").ReadOnly = False
                Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_tarjeta").ReadOnly = True

            End If
        End If


    End Sub

    Private Sub Temp_TarjetasDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Temp_TarjetasDataGridView.CellValidating

        Select Case Temp_TarjetasDataGridView.Columns(e.ColumnIndex).Name

            Case "DG1_fecha_hasta"
                ' Comparing the string with "" as greater means "not blank". A blank value skips
                ' all checks and is accepted.
                If e.FormattedValue.ToString > "" Then
                    If Not IsDate(e.FormattedValue) Then
                        MsgBox("La fecha_hasta no tiene un formato correcto", MsgBoxStyle.Critical)
                        e.Cancel = True
                        Exit Sub
                    Else
                        ' fecha_desde is read from the stored cell value, while fecha_hasta comes
                        ' from the text being typed. A fecha_hasta one day before fecha_desde is
                        ' rejected. The same day passes because the test is a strict less-than.
                        Dim Fecha_Desde_ As Date = Temp_TarjetasDataGridView.Rows(e.RowIndex).Cells("DG1_fecha_desde").Value
                        Dim Fecha_Hasta_ As Date = e.FormattedValue
                        If Fecha_Hasta_ < Fecha_Desde_ Then
                            MsgBox("La fecha_hasta no puede ser menor que la fecha_desde", MsgBoxStyle.Critical)
                            e.Cancel = True
                        Else
                        End If

                    End If

                Else
                    'posibilidad de borrar una fecha_hasta, para así indicar que una asignación continua
                End If

            Case Else

        End Select


    End Sub

    Private Sub Temp_TarjetasDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Temp_TarjetasDataGridView.DataError
        ' Parse or format errors from the grid's binding are swallowed with no message, and no
        ' exception reaches the user.
        e.Cancel = True
        e.ThrowException = False
    End Sub

    Private Sub DataGridView2_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView2.CellValidating
        Select Case DataGridView2.Columns(e.ColumnIndex).Name

            Case "FechaHora"
                ' IsDate on a blank cell is False, so unlike fecha_hasta above, an empty FechaHora
                ' is rejected and the cell keeps focus.
                If Not IsDate(e.FormattedValue) Then
                    MsgBox("El campo Fecha/Hora no tiene un formato correcto", MsgBoxStyle.Critical)
                    e.Cancel = True
                Else

                End If

            Case "SubCodigo"
                ' IsNumeric on an empty string is False, so SubCodigo cannot be left blank either.
                If Not IsNumeric(e.FormattedValue) Then
                    MsgBox("El campo Subcodigo no tiene un formato numérico correcto", MsgBoxStyle.Critical)
                    e.Cancel = True
                Else

                End If

            Case Else

        End Select
    End Sub

    Private Sub NombreTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles NombreTextBox.Validated
        ' All three Validated handlers build the same "Apellido1 Apellido2, Nombre" string from
        ' the current text of the three boxes. For example "A1", "A2" and "N" give "A1 A2, N". An
        ' empty second surname gives "A1 , N".
        Dim Nombre_Completo_ As Object = String.Concat(Apellido1TextBox.Text, " ", Apellido2TextBox.Text, ", ", NombreTextBox.Text)
        Dim Fila_activa As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_activa) Then Exit Sub ' no hay fila
        Fila_activa.Item("Nombre_Completo") = Nombre_Completo_
        ' EndEdit commits the change to the bound row, so Nombre_Completo is stored even if the
        ' user moves to another record next.
        Fila_activa.EndEdit()
    End Sub

    Private Sub Apellido1TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Apellido1TextBox.Validated
        Dim Nombre_Completo_ As Object = String.Concat(Apellido1TextBox.Text, " ", Apellido2TextBox.Text, ", ", NombreTextBox.Text)
        Dim Fila_activa As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_activa) Then Exit Sub ' no hay fila
        Fila_activa.Item("Nombre_Completo") = Nombre_Completo_
        Fila_activa.EndEdit()
    End Sub

    Private Sub Apellido2TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Apellido2TextBox.Validated
        Dim Nombre_Completo_ As Object = String.Concat(Apellido1TextBox.Text, " ", Apellido2TextBox.Text, ", ", NombreTextBox.Text)
        Dim Fila_activa As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_activa) Then Exit Sub ' no hay fila
        Fila_activa.Item("Nombre_Completo") = Nombre_Completo_
        Fila_activa.EndEdit()
    End Sub

    Private Sub NombreTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NombreTextBox.Validating
        ' Trim means a name of only spaces counts as empty. Cancelling keeps focus in the box, so
        ' NombreTextBox_Validated does not run for a blank name.
        If NombreTextBox.Text.Trim = "" Then
            MsgBox("El campo nombre no puede estar vacío", MsgBoxStyle.Critical)
            e.Cancel = True

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 0 loads no file. Any other index is shifted down by one into Form1.Listados, so
        ' index 3 reads Listados(2).FileName.
        Select Case ComboBox1.SelectedIndex
            Case 0
                CargarFormulas("")
            Case Else
                CargarFormulas(Form1.Listados(ComboBox1.SelectedIndex - 1).FileName)
        End Select


    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If IsNothing(UsuariosBindingSource.Current) Then Exit Sub

        If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' RemoveCurrent only removes the row from the bound list. Nothing in this handler
            ' sends the deletion to the database.
            UsuariosBindingSource.RemoveCurrent()


        Else
        End If

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

#Region "Contratos"

    Private Sub Usuarios_ContratosDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles Usuarios_ContratosDataGridView.CellBeginEdit
        ' Contract cells cannot be edited until the parent user exists and has been saved.
        ' Otherwise there is no stored id to link the contract to.
        Dim Fila_actual As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_actual) Then
            e.Cancel = True ' no hay fila
        ElseIf Fila_actual.IsNew Then
            e.Cancel = True ' fila nueva sin guardar
        End If
    End Sub

    Private Sub Usuarios_ContratosDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles Usuarios_ContratosDataGridView.UserDeletingRow

        If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            e.Cancel = True

        End If
    End Sub

    Private Sub Usuarios_ContratosDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles Usuarios_ContratosDataGridView.UserDeletedRow
        ' Updating the whole Usuarios_Contratos table sends the pending deletion, and any other
        ' pending changes in that table, to the database.
        Usuarios_ContratosTableAdapter.Update(CH2DataSet.Usuarios_Contratos)
    End Sub

    Private Sub Usuarios_ContratosDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Usuarios_ContratosDataGridView.KeyPress
        ' Escape discards the uncommitted changes of the current contract row through its binding
        ' source.
        If e.KeyChar = ChrW(Keys.Escape) Then Usuarios_ContratosBindingSource.CancelEdit()
    End Sub

    Private Sub Usuarios_ContratosDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Usuarios_ContratosDataGridView.CellEndEdit
        Dim Fila_1 As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_1) Then Exit Sub

        Dim Fila_2 As DataRowView = Usuarios_ContratosBindingSource.Current
        If IsNothing(Fila_2) Then Exit Sub

        ' The row is saved only when both dates parse and horas_mensuales is numeric. Because And
        ' is used, all three tests always run. A row with an empty fecha_final keeps its changes
        ' locally and is not sent.
        If IsDate(Fila_2.Item("fecha_inicio")) And IsDate(Fila_2.Item("fecha_final")) And IsNumeric( _
             Fila_2.Item("horas_mensuales")) Then

            ' The row's pending edit is ended first so that Update sees it as added or modified,
            ' not as still being edited.
            Fila_2.Row.EndEdit()

            ' Only this row is sent, not the whole table.
            Usuarios_ContratosTableAdapter.Update(Fila_2.Row)

        Else
            ' no actualiza
        End If

    End Sub

    Private Sub Usuarios_ContratosDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Usuarios_ContratosDataGridView.CellValidating

        ' This test reads the stored Value of the row's three cells, not e.FormattedValue. While
        ' any of the three is invalid, leaving any cell in that row is cancelled.
        If IsDate(Usuarios_ContratosDataGridView.Rows(e.RowIndex).Cells("DG_fecha_inicio").Value) And IsDate( _
                  Usuarios_ContratosDataGridView.Rows(e.RowIndex).Cells("DG_fecha_final").Value) And IsNumeric( _
           Usuarios_ContratosDataGridView.Rows(e.RowIndex).Cells("DG_horas_mensuales").Value) Then

        Else
            ' no actualiza

            e.Cancel = True
        End If


    End Sub

    Private Sub Usuarios_ContratosDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Usuarios_ContratosDataGridView.CellContentClick

    End Sub

    Private Sub Apellido1TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Apellido1TextBox.TextChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Row_contrato As DataRow, Fila_id_ As Object

        Dim Fila_Usuario As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila
        If Fila_Usuario.IsNew Then Exit Sub ' fila nueva sin guardar

        ' A new contract defaults to starting today, ending on 31 December of the current year,
        ' with 0 monthly hours. DateSerial with Now's parts gives today with no time part.
        Row_contrato = CH2DataSet.Usuarios_Contratos.NewRow

        Row_contrato("id_usuario") = Fila_Usuario.Item("id")
        Row_contrato("fecha_inicio") = DateSerial(Now.Year, Now.Month, Now.Day)
        Row_contrato("fecha_final") = DateSerial(Now.Year, 12, 31)
        Row_contrato("horas_mensuales") = 0
        CH2DataSet.Usuarios_Contratos.AddUsuarios_ContratosRow(Row_contrato)


        Try
            ' The new row is inserted at once, so the contract exists in the database before the
            ' user edits it.
            Usuarios_ContratosTableAdapter.Update(Row_contrato)
            ' posicionamiento
            Fila_id_ = Usuarios_ContratosBindingSource.Find("id", Row_contrato("id"))

            ' Find returns -1 when no row in the bound list has this id. In that case the position
            ' is left where it was.
            If Fila_id_ >= 0 Then Usuarios_ContratosBindingSource.Position = Fila_id_


        Catch ex As Exception
            ' If the insert fails, the message is shown and the row stays in the local table as
            ' added.
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    Private Sub HorasTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HorasTextBox.TextChanged

    End Sub
#End Region

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The same guard as in Button3 and Button4: nothing happens unless a saved user is
        ' selected.
        Dim Fila_Usuario = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila
        If Fila_Usuario.IsNew Then Exit Sub ' fila nueva sin guardar

        ' The dialog is modal, so this handler does not return until F_prog_multiple_usr is
        ' closed.
        F_prog_multiple_usr.ShowDialog()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Fila_Usuario = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila
        If Fila_Usuario.IsNew Then Exit Sub ' fila nueva sin guardar

        ' Disabling the button for the duration of the call blocks repeated clicks while the days
        ' are loaded.
        Button5.Enabled = False
        SeleccionarDiasCalendario()
        Button5.Enabled = True

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha_calendario_hasta.ValueChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Fila_Usuario = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila
        If Fila_Usuario.IsNew Then Exit Sub ' fila nueva sin guardar

        Button6.Enabled = False
        SeleccionarAsignaciontarjetas()


        Button6.Enabled = True
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim Fila_Usuario = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila
        If Fila_Usuario.IsNew Then Exit Sub ' fila nueva sin guardar

        Button7.Enabled = False
        SeleccionarMarcajes()
        Button7.Enabled = True
        ' Focus is put back on Button7 after it is re-enabled.
        Button7.Focus()

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Fila_Usuario = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila
        If Fila_Usuario.IsNew Then Exit Sub ' fila nueva sin guardar

        Button8.Enabled = False
        GenerarResultadosUsuario()
        Button8.Enabled = True

    End Sub

    Private Sub IrAMarcajesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IrAMarcajesToolStripMenuItem.Click
        Dim Fila_Usuario = UsuariosBindingSource.Current
        ' This checks only that a user is current. Unlike the buttons, it does not reject an
        ' unsaved row.
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila

        Dim Fila_Resultado As DataRowView = Temp_resultadosBindingSource.Current
        If Not IsNothing(Fila_Resultado) Then
            ' Tab 2 is selected, and both date pickers are set to the result's fecha before
            ' SeleccionarMarcajes runs, so that call sees a one-day range.
            Me.TabControl1.SelectedIndex = 2
            Fecha_marcajes_desde.Value = Fila_Resultado.Item("fecha")
            Fecha_marcajes_hasta.Value = Fila_Resultado.Item("fecha")
            SeleccionarMarcajes()
        End If
    End Sub

    Private Sub IrACalendarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IrACalendarioToolStripMenuItem.Click
        Dim Fila_Usuario = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila

        Dim Fila_Resultado As DataRowView = Temp_resultadosBindingSource.Current
        If Not IsNothing(Fila_Resultado) Then
            ' The calendar counterpart uses tab 1 with both pickers set to the result's single day
            ' before SeleccionarDiasCalendario runs.
            Me.TabControl1.SelectedIndex = 1
            fecha_calendario_desde.Value = Fila_Resultado.Item("fecha")
            fecha_calendario_hasta.Value = Fila_Resultado.Item("fecha")
            SeleccionarDiasCalendario()
        End If
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    Private Sub Temp_resultados_detalleDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Temp_resultados_detalleDataGridView.CellContentClick

    End Sub

    Private Sub Temp_resultados_detalleDataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Temp_resultados_detalleDataGridView.CellFormatting
        ' The DGname cell of each row picks that row's text colour.
        Dim Case_ = Temp_resultados_detalleDataGridView.Rows(e.RowIndex).Cells("DGname").Value

        Select Case Case_ ' contiene el id de la tabla



            ' Values 0 to 3 set no colour, so these rows keep their current ForeColor.
            Case 0, 1, 2, 3 ' jornadas (por defecto)

            Case 4, 5 ' estado tarjetas vacaciones
                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Red

            Case 6, 7, 8, 10, 11 ' marcajes
                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Blue

            ' This branch covers 9 and every value above 11.
            Case Else ' marcajes teóricos

                Temp_resultados_detalleDataGridView.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Gray


        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Fila_Usuario As DataRowView = UsuariosBindingSource.Current
        If IsNothing(Fila_Usuario) Then Exit Sub ' no hay fila
        Dim id_usuario_ = Fila_Usuario("id")

        ' Every column gets a default so that AddNew below produces a complete row. Id starts at 0
        ' and is overwritten after GrabarMarcaje.
        CH2DataSet.Temp_marcajes.Columns("Id").DefaultValue = 0
        CH2DataSet.Temp_marcajes.Columns("FechaHora").DefaultValue = DateTimeMarcaje.Value
        CH2DataSet.Temp_marcajes.Columns("Numero_Terminal").DefaultValue = 0
        CH2DataSet.Temp_marcajes.Columns("Codigo_incidencia").DefaultValue = ComboBox4.SelectedValue
        ' SelectedIndex is stored, not a value, so no selection gives -1.
        CH2DataSet.Temp_marcajes.Columns("Entrada_salida").DefaultValue = ComboBox3.SelectedIndex
        CH2DataSet.Temp_marcajes.Columns("Tarjeta").DefaultValue = 0
        ' Val reads the leading number of the text. "12abc" gives 12, and an empty box gives 0.
        CH2DataSet.Temp_marcajes.Columns("Subcodigo").DefaultValue = Val(TextBox1.Text)
        CH2DataSet.Temp_marcajes.Columns("Tipo").DefaultValue = 1

        CH2DataSet.Temp_marcajes.Columns("Habilitado").DefaultValue = True
        CH2DataSet.Temp_marcajes.Columns("Id_usuario").DefaultValue = id_usuario_

        ' AddNew builds the row from the column defaults above. EndEdit commits it to the table;
        ' the row saved is the one AddNew returned, wherever the grid leaves Current.
        Dim Fila_marcaje As DataRowView = TempmarcajesBindingSource.AddNew()
        Fila_marcaje.EndEdit()

        Dim Errores As Object = 0
        ' The committed row's values are passed in column order. Errores is passed last.
        GrabarMarcaje( _
                       Fila_marcaje.Item("id"), Fila_marcaje.Item("FechaHora"), Fila_marcaje.Item( _
                      "Numero_Terminal"), Fila_marcaje.Item("Codigo_Incidencia"), Fila_marcaje.Item( _
                      "Entrada_Salida"), Fila_marcaje.Item("Tarjeta"), Fila_marcaje.Item("Subcodigo"), _
                      Fila_marcaje.Item("Tipo"), Fila_marcaje.Item("Habilitado"), Fila_marcaje.Item( _
                      "ID_usuario"), Errores)

        ' The value left in Errores after GrabarMarcaje is written to the row's id. AcceptChanges
        ' then marks the row as unchanged, so the table holds no pending insert for it.
        Fila_marcaje("id") = Errores
        Fila_marcaje.Row.AcceptChanges()

    End Sub

    Private Sub DataGridView2_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView2.UserDeletedRow
        ' AcceptChanges permanently drops the rows deleted in DataGridView2 from Temp_marcajes.
        ' This handler sends nothing to a database.
        Me.CH2DataSet.Temp_marcajes.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Pairs a title with a file name. The ComboBox1 handler reads a FileName member from the
    ''' entries of Form1.Listados.
    ''' </summary>
    Public Structure Listado_
        Public Titulo As String
        Public FileName As String
    End Structure

End Class
