''' <summary>
''' Edits a table of calendars and, for the selected calendar and a chosen date range, shows one
''' editable row per day in the temporary Temp_calendario table. On load the Horarios, tipo_dia and
''' Calendarios tables are filled. Choosing a calendar clears the day grid and locks editing for the
''' calendar whose id is 1. Button5 rebuilds the day rows by querying Calendarios_dias once per
''' date. Each edited day row is written straight to calendarios_dias through
''' GrabarDiaCalendarioGenerico and SendSQL, which open their own OleDb connections, while calendar
''' rows are saved through CalendariosTableAdapter, including when the form closes.
''' </summary>
Public Class F_calendarios

    Private Sub F_calendarios_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Validate and EndEdit push any pending edit into the dataset first, so that HasChanges
        ' also sees a change still held in a control.
        Me.Validate()
        CalendariosBindingSource.EndEdit()
        If (Me.CH2DataSet.HasChanges()) Then
            Dim X = MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            If (X = MsgBoxResult.Yes) Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Me.CalendariosTableAdapter.Update(Me.CH2DataSet.Calendarios)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ' Cancelling the close and leaving before Dispose keeps the form open with its
                    ' unsaved rows when the save fails; answering No skips the save and disposes
                    ' the form, discarding the changes.
                    e.Cancel = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If
        End If

        Me.Dispose()

    End Sub

    Private Sub F_calendarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Calendario_desde.Value = Now()
        Calendario_hasta.Value = Now()
        ' The lookup tables are filled before the calendars, and all three before UnirCombos is
        ' called on the day grid.
        Me.HorariosTableAdapter.Fill(Me.CH2DataSet.Horarios)
        Me.Tipo_diaTableAdapter.Fill(Me.CH2DataSet.tipo_dia)
        Me.CalendariosTableAdapter.Fill(Me.CH2DataSet.Calendarios)
        UnirCombos(Temp_calendarioDataGridView)
    End Sub

    Private Sub CalendariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendariosBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.Validate()
            CalendariosBindingSource.EndEdit()
            ' Only the Calendarios table is saved here; day rows are written to the database one
            ' by one as they are edited.
            Me.CalendariosTableAdapter.Update(Me.CH2DataSet.Calendarios)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Dim MiRow As DataRow
        MiRow = Me.CH2DataSet.Calendarios.NewRow
        MiRow.Item("Nombre") = "Calendario nuevo"
        Me.CH2DataSet.Calendarios.AddCalendariosRow(MiRow)
        Try
            Me.Validate()
            CalendariosBindingSource.EndEdit()
            ' The new row is saved at once, under a default name. Find then looks the row up by
            ' the id value it holds after the update and moves the navigator to it; a result of -1
            ' leaves the position unchanged.
            Me.CalendariosTableAdapter.Update(MiRow)
            Dim P As Object = CalendariosBindingSource.Find("id", MiRow.Item("id"))
            If P >= 0 Then
                CalendariosBindingSource.Position = P
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The caller owns the connection and must have opened it. Only the first returned record is
    ''' read. With no match, the defaults are horario 1, tipo_dia 0 and vacaciones 0, so a day with
    ''' no stored record still gets a full row.
    ''' </summary>
    Public Sub Devuelve_Calendario_dia(ByVal Connection As OleDb.OleDbConnection, ByVal QueryString As String, ByRef Horario As Long, ByRef Tipo_dia As Byte, ByRef Vacaciones As Byte)
        Dim Command As New OleDb.OleDbCommand(QueryString, Connection)
        Dim DBrecord As OleDb.OleDbDataReader
        DBrecord = Command.ExecuteReader
        If DBrecord.Read Then
            Horario = DBrecord("id_horario")
            Tipo_dia = DBrecord("tipo_dia")
            Vacaciones = DBrecord("vacaciones")
        Else
            Horario = 1
            Tipo_dia = 0
            Vacaciones = 0
        End If
        DBrecord.Close()
        Command.Dispose()
    End Sub

    Public Sub SeleccionarDiasCalendario()
        ' The order follows DayOfWeek, which counts from Sunday as 0, so a Monday (1) gives "L"
        ' and a Saturday (6) gives "S".
        Dim DiasSemana() As String = New String() {"D", "L", "M", "X", "J", "V", "S"}
        Dim View As DataRowView = CalendariosBindingSource.Current
        If IsNothing(View) Then Exit Sub
        ' A new, unsaved calendar has no stored days to look up, so nothing is built for it.
        If View.IsNew Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim id As Object = View.Item("id")
        Dim FechaInicioCalendario = Calendario_desde.Value.Date
        Dim FechaFinCalendario = Calendario_hasta.Value.Date

        Dim TipoDia As Object = 0
        Dim Horario As Object = 0
        Dim Vacaciones As Object = 0
        Dim QueryString As String = ""
        Dim Cont As Object = 0
        Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(My.Settings.CH2ConnectionString)
        Dim NewRow As DataRow
        Dim Fecha As Date
        Try
            cn.Open()
            ' Previous day rows are removed so that the grid shows only the range now requested.
            Me.CH2DataSet.Temp_calendario.Rows.Clear()
            Cont = 0
            Fecha = FechaInicioCalendario

            ' Both ends of the range are included: from 1 March to 3 March gives three rows. If
            ' hasta is earlier than desde, no rows are added.
            Do While Fecha <= FechaFinCalendario

                ' The date goes in month first between # signs, the Access date literal form. Only
                ' records with tipo=0 are read, the same tipo that GrabarDiaCalendarioGenerico
                ' writes.
                QueryString = "SELECT * FROM Calendarios_dias  WHERE  Id_calendario= " & id.ToString & " AND FechaHora = " & "#" & Format(Fecha, "MM/dd/yyyy") & "#" & " AND tipo=0"
                Devuelve_Calendario_dia(cn, QueryString, Horario, TipoDia, Vacaciones)

                NewRow = Me.CH2DataSet.Temp_calendario.NewRow
                NewRow.Item("id_calendario") = id
                NewRow.Item("tipo_calendario") = "G"
                NewRow.Item("dia") = DiasSemana(Val(Fecha.DayOfWeek)).ToString
                NewRow.Item("fecha") = Fecha
                NewRow.Item("id_horario") = Horario
                NewRow.Item("tipo_dia") = TipoDia
                NewRow.Item("vacaciones") = Vacaciones
                Me.CH2DataSet.Temp_calendario.Rows.Add(NewRow)
                Cont = Cont + 1
                ' Each date is the start date plus the counter, not the previous date plus one:
                ' with Cont = 2 and a start of 1 March, the next date is 3 March.
                Fecha = DateAdd(DateInterval.Day, Cont, FechaInicioCalendario)
            Loop
            ' Marking the built rows as Unchanged means the row handler later acts only on rows
            ' the user has actually edited.
            Me.CH2DataSet.Temp_calendario.AcceptChanges()
        Finally
            ' The connection is disposed and the cursor reset even when a query throws; the
            ' exception still reaches the caller.
            If Not IsNothing(cn) Then cn.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The button stays disabled while the rows are built, so a second click cannot start
        ' another run; Finally re-enables it even after an error.
        Button5.Enabled = False
        Try
            SeleccionarDiasCalendario()
        Finally
            Button5.Enabled = True
        End Try
    End Sub

    Private Sub CalendariosBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalendariosBindingSource.CurrentChanged
        Dim View As DataRowView = CalendariosBindingSource.Current
        If IsNothing(View) Then Exit Sub
        If (View.Item("id") = 1) Then
            'Prohíbo trabajar con el calendario Base
            CalendariosBindingNavigator.Items("ToolStripButton1").Visible = False
            CalendariosBindingNavigatorSaveItem.Visible = False
            Button4.Enabled = False
            NombreTextBox.Enabled = False
            Temp_calendarioDataGridView.ReadOnly = True
        Else
            CalendariosBindingNavigator.Items("ToolStripButton1").Visible = True
            CalendariosBindingNavigatorSaveItem.Visible = True
            Button4.Enabled = True
            NombreTextBox.Enabled = True
            Temp_calendarioDataGridView.ReadOnly = False
        End If
        ' Clearing the days on every change of calendar means the grid never shows another
        ' calendar's days; Button5 must be pressed again.
        Me.CH2DataSet.Temp_calendario.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Counts the records for this calendar and date, then updates them if any exist and inserts
    ''' one otherwise. Both paths set tipo to 0, so the day is found again by the tipo=0 query in
    ''' SeleccionarDiasCalendario.
    ''' </summary>
    Public Sub GrabarDiaCalendarioGenerico(ByVal IDcalendario, ByVal Fecha, ByVal TipoDia, ByVal IDhorario, ByVal Vacaciones)
        Dim Result As Object = 0

        Dim QueryString = "SELECT count(*) FROM  calendarios_dias WHERE  id_calendario=? AND FechaHora=?"
        SendSQL(My.Settings.CH2ConnectionString, QueryString, 1, Result, IDcalendario, Fecha)
        If Result > 0 Then
            ' OleDb binds ? markers by position, not by name, so the values passed to SendSQL must
            ' follow the order of the markers.
            QueryString = "UPDATE calendarios_dias SET tipo=0, tipo_dia=?, id_horario=?, vacaciones=? WHERE  id_calendario=? AND FechaHora=?"
            SendSQL(My.Settings.CH2ConnectionString, QueryString, 2, Result, TipoDia, IDhorario, Vacaciones, IDcalendario, Fecha)
        Else
            QueryString = "INSERT INTO calendarios_dias (id_calendario, tipo, id_usuario, tipo_dia, id_horario, fechahora, vacaciones)  VALUES (?,0,0,?,?,?,?)"
            SendSQL(My.Settings.CH2ConnectionString, QueryString, 2, Result, IDcalendario, TipoDia, IDhorario, Fecha, Vacaciones)
        End If
    End Sub

    ''' <summary>
    ''' With Tipo 1 the scalar result is stored in Result; with Tipo 2 the statement runs and Result
    ''' is left untouched. Any other value opens the connection without executing anything. Each
    ''' value in Parametros becomes one positional parameter, in the order given.
    ''' </summary>
    Private Sub SendSQL(ByVal connectionString As Object, ByVal queryString As Object, ByVal Tipo As Object, ByRef Result As Object, ByVal ParamArray Parametros() As Object)
        Me.Cursor = Cursors.WaitCursor
        Using connection As OleDb.OleDbConnection = New OleDb.OleDbConnection(connectionString)
            Dim command As New OleDb.OleDbCommand(queryString, connection)
            For Each Parametro As Object In Parametros
                command.Parameters.AddWithValue("?", Parametro)
            Next
            connection.Open()
            Select Case Tipo
                Case 1
                    Result = command.ExecuteScalar
                Case 2
                    command.ExecuteNonQuery()
            End Select
            connection.Close()
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    ' Mono never raises RowValidated; there CellEndEdit comes after the edited row is committed.
    Private Sub Temp_calendarioDataGridView_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Temp_calendarioDataGridView.RowValidated, Temp_calendarioDataGridView.CellEndEdit
        Dim View As DataRowView = Temp_calendarioBindingSource.Current
        ' Only Modified rows are written. Accepting the changes afterwards resets the row to
        ' Unchanged, so if both events fire for one edit, the row is written only once.
        If View.Row.RowState = DataRowState.Modified Then
            Dim ViewCalendario As DataRowView = CalendariosBindingSource.Current
            Dim Calendario = ViewCalendario.Item("id")
            Dim Fecha = View.Item("Fecha")
            Dim TipoDia = View.Item("Tipo_dia")
            Dim Horario = View.Item("id_horario")
            Dim Vacaciones = View.Item("vacaciones")
            GrabarDiaCalendarioGenerico(Calendario, Fecha, TipoDia, Horario, Vacaciones)
            View.Row.AcceptChanges()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The calendar is deleted only when no row in grupos refers to it.
        If IsNothing(CalendariosBindingSource.Current) Then Exit Sub
        If (MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Dim MiRow As DataRow = CalendariosBindingSource.Current.Row
            Dim QueryString As String = "SELECT count(*) FROM grupos WHERE id_calendario=?"
            Dim Result As Object = 0
            Try
                SendSQL(My.Settings.CH2ConnectionString, QueryString, 1, Result, MiRow("id"))
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try
            If Val(Result) > 0 Then
                MsgBox("Este calendario no se puede eliminar, está asignado a un grupo.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' RemoveCurrent marks the row as Deleted, and Update sends the delete. If the update
            ' fails, RejectChanges restores the row in the dataset.
            CalendariosBindingSource.RemoveCurrent()
            Try
                Me.CalendariosTableAdapter.Update(MiRow)
            Catch ex As Exception
                MiRow.RejectChanges()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        f_calendarios_printer.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The button stays disabled while the modal dialog is open and is re-enabled when it
        ' closes.
        Button4.Enabled = False
        F_prog_multiple.ShowDialog()
        Button4.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim printer As New Printer1
        printer.pageSettings = Form1.pageSettings
        printer.printerSettings = Form1.printerSettings
        printer.DataGridViewRef = Temp_calendarioDataGridView
        printer.Titulo = "Ejemplo"
        printer.VisualizarDocumento()
    End Sub


    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
