Public Class f_calendarios_printer
    Public Structure calen_
        Dim nombre As String
        Dim id As Integer
    End Structure

    Public Calen() As calen_


    Private Sub f_calendarios_printer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub f_calendarios_printer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
End Class
