''' <summary>
''' A form that lets the user pick calendars from a checked list and a date range, then previews a
''' master-detail print of each picked calendar followed by its days. On load it fills the day-type,
''' schedule and calendar tables and copies each calendar row into Calen, adding a matching ListBox1
''' item in the same order. The print button turns the checked indexes into a master table of ids
''' and names, and fills Temp_calendario through SeleccionarDiasCalendario for each checked
''' calendar. Both tables go to Printer2n with the page and printer settings held by Form1.
''' </summary>
Public Class f_calendarios_printer
    Public Structure calen_
        Dim nombre As String
        Dim id As Integer
    End Structure

    Public Calen() As calen_


    Private Sub f_calendarios_printer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing on close means this instance cannot be shown again, so a new form must be
        ' created each time.
        Me.Dispose()
    End Sub

    Private Sub f_calendarios_printer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' tipo_dia and Horarios must be filled before printing, because the Tipo and Horario
        ' columns in the print use them as lookup tables for their text.
        Me.Tipo_diaTableAdapter.Fill(Me.CH2DataSet.tipo_dia)
        Me.HorariosTableAdapter.Fill(Me.CH2DataSet.Horarios)
        Me.CalendariosTableAdapter.Fill(Me.CH2DataSet.Calendarios)
        ' Both pickers start at today, a one-day range.
        Me.DateTimePicker1.Value = My.Computer.Clock.LocalTime
        Me.DateTimePicker2.Value = My.Computer.Clock.LocalTime
        Dim i, u
        For i = 0 To Me.CH2DataSet.Calendarios.Rows.Count - 1
            ' Calen is Nothing before the first row, where UBound would throw; with no rows it
            ' stays Nothing.
            If IsNothing(calen) Then
                u = 0
            Else
                u = UBound(calen) + 1
            End If
            ' Grows Calen by one per row, so Calen(i) always pairs with ListBox1 item i; checked
            ' indexes map to ids through this order.
            ReDim Preserve calen(u)
            ' A null nombre or id throws when converted from DBNull.
            calen(u).nombre = Me.CH2DataSet.Calendarios.Rows(i).Item("nombre")
            calen(u).id = Me.CH2DataSet.Calendarios.Rows(i).Item("id")
            Me.ListBox1.Items.Add(calen(u).nombre, False)
        Next
    End Sub

    Private Sub SeleccionarTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodosToolStripMenuItem.Click
        Dim i
        For i = 0 To Me.ListBox1.Items.Count - 1
            Me.ListBox1.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub DesactivarTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesactivarTodosToolStripMenuItem.Click
        Dim i
        For i = 0 To Me.ListBox1.Items.Count - 1
            Me.ListBox1.SetItemChecked(i, False)
        Next
    End Sub

    ' Imprime los calendarios marcados en el periodo: cada calendario y debajo sus días.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Calendarios As New DataTable
        Calendarios.Columns.Add("id", GetType(Integer))
        Calendarios.Columns.Add("nombre", GetType(String))
        ' Cleared on every click so days from an earlier print don't mix into this one, since each
        ' checked calendar's days go into this same table.
        Me.CH2DataSet.Temp_calendario.Clear()
        ' CheckedIndices are ListBox1 positions, which index Calen directly. For example, checking
        ' items 0 and 2 adds master rows for Calen(0) and Calen(2), and loads days for those two
        ' ids.
        For Each i In ListBox1.CheckedIndices
            Calendarios.Rows.Add(Calen(i).id, Calen(i).nombre)
            SeleccionarDiasCalendario(Calen(i).id, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, Me.CH2DataSet.Temp_calendario)
        Next
        ' The check runs after the loop, so with nothing checked Temp_calendario is simply left
        ' empty.
        If Calendarios.Rows.Count = 0 Then
            MsgBox("No hay calendarios seleccionados.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim printer2n As New Printer2n
        printer2n.Fecha_desde = DateTimePicker1.Value.Date
        printer2n.Fecha_hasta = DateTimePicker2.Value.Date
        printer2n.pageSettings = Form1.pageSettings
        printer2n.printerSettings = Form1.printerSettings
        printer2n.TituloFormulario = "Documento a imprimir en " + printer2n.printerSettings.PrinterName
        printer2n.Titulo = "CALENDARIOS (" + Format(DateTimePicker1.Value.Date, "dd/MM/yy") + " - " + Format(DateTimePicker2.Value.Date, "dd/MM/yy") + ")"
        printer2n.m_Titulo = 100

        printer2n.Maestro.DataTableRef = Calendarios
        printer2n.Maestro.add_campo("nombre", "Calendario", 100)
        ' id in the master table and id_calendario in Temp_calendario are the field pair given to
        ' Printer2n to relate each calendar to its days.
        printer2n.Maestro.NombreCampoRelacionMaestro = "id"
        printer2n.Maestro.NombreCampoRelacionDetalle = "id_calendario"
        printer2n.Maestro.RegistroPorPagina = CheckBox1.Checked

        printer2n.Detalle.DataTableRef = Me.CH2DataSet.Temp_calendario
        printer2n.Detalle.Sort = "fecha"
        printer2n.Detalle.add_campo("dia", "T", 20)
        printer2n.Detalle.add_campo("fecha", "Fecha", 58, "date")
        printer2n.Detalle.add_campo("tipo_dia", "Tipo", 100, Me.CH2DataSet.tipo_dia, "Descripcion", "id", False, "", True)
        printer2n.Detalle.add_campo("id_horario", "Horario", 150, Me.CH2DataSet.Horarios, "Nombre", "id", False, "", True)
        printer2n.Detalle.add_campo("vacaciones", "Vacaciones", 60, "boolean")

        printer2n.Maestro.m_FinalCabecera = 40
        ' VisualizarDocumento returns its result as an Object. Any non-empty text is treated as an
        ' error and shown to the user.
        Dim str As Object = printer2n.VisualizarDocumento
        If str > "" Then
            MsgBox(str, MsgBoxStyle.Critical)
        End If
    End Sub
End Class
