Imports System.Data.OleDb

''' <summary>
''' Form for editing the Horarios table through CH2DataSet. Changes stay in the dataset until the
''' navigator's save item or the close prompt writes them back. Adding or deleting a row goes to the
''' database at once.
''' </summary>
Public Class F_horarios


    ''' <summary>
    ''' Unsaved changes are offered for saving before the form goes away. If saving fails, the close
    ''' is cancelled so the user keeps the edits and can retry.
    ''' </summary>
    Private Sub F_horarios_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Validate and then EndEdit push the last typed value into the current row; without them
        ' an edit still in a control would not count in HasChanges and would be lost silently.
        Me.Validate()
        Me.HorariosBindingSource.EndEdit()
        If Me.CH2DataSet.HasChanges Then
            If MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", _
                      MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Me.HorariosTableAdapter.Update(Me.CH2DataSet.Horarios)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ' Cancelling the FormClosing event keeps the form open, and Exit Sub skips the
                    ' Dispose below, so the dataset still holds the pending rows.
                    e.Cancel = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If 'msgbox
        End If 'changes
        ' Reached when there were no changes, the user answered No (the changes are dropped with
        ' the form) or the update succeeded.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The two lookup tables are filled before Horarios, so the lists bound to them already have
    ''' their items when the first Horarios row is shown.
    ''' </summary>
    Private Sub F_horarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tipo_horariolibreTableAdapter.Fill(Me.CH2DataSet.Tipo_horariolibre)
        
        GroupBox3.Visible = False
        GroupBox4.Visible = False
        GroupBox5.Visible = False

        ' The three panels are stacked at the same spot (14,208), so whichever one is made visible
        ' occupies the same area of the form.
        GroupBox3.Left = 14
        GroupBox3.Top = 208
        GroupBox4.Left = 14
        GroupBox4.Top = 208
        GroupBox5.Left = 14
        GroupBox5.Top = 208

        Me.Tipo_horarioTableAdapter.Fill(Me.CH2DataSet.tipo_horario)
        Me.HorariosTableAdapter.Fill(Me.CH2DataSet.Horarios)

    End Sub

    ''' <summary>
    ''' Index 0, 1 and 2 show GroupBox5, GroupBox4 and GroupBox3, the same mapping CurrentChanged
    ''' uses for the tipo column; index -1 (no selection) leaves all three hidden.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        GroupBox3.Visible = False
        GroupBox4.Visible = False
        GroupBox5.Visible = False

        Select Case ComboBox1.SelectedIndex
            Case 0 'libre
                GroupBox5.Visible = True
            Case 1 'intensivo
                GroupBox4.Visible = True
            Case 2 'partido
                GroupBox3.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Writes every pending insert, update and delete of Horarios in one Update call. On error only
    ''' a message is shown and the changes stay in the dataset, so a later save or the close prompt
    ''' can retry them.
    ''' </summary>
    Private Sub HorariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorariosBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.HorariosBindingSource.EndEdit()
        Try
            Me.HorariosTableAdapter.Update(Me.CH2DataSet.Horarios)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs on each row change to set which controls are editable and which panel is shown. The row
    ''' whose id is 1 is locked: its delete button is hidden and its name, type and GroupBox5 fields
    ''' are disabled.
    ''' </summary>
    Private Sub HorariosBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HorariosBindingSource.CurrentChanged
        Dim myView As DataRowView
        myView = HorariosBindingSource.Current
        If IsNothing(myView) Then Exit Sub
        If myView("id") = 1 Then 'libre
            HorariosBindingNavigator.Items("ToolStripButton1").Visible = False
            GroupBox5.Enabled = False
            TextBox1.Enabled = False
            ComboBox1.Enabled = False
        Else
            HorariosBindingNavigator.Items("ToolStripButton1").Visible = True
            GroupBox5.Enabled = True
            TextBox1.Enabled = True
            ComboBox1.Enabled = True
        End If



        ' tipo stays -1 when the column is DBNull or empty, since DBNull.ToString gives "" and
        ' fails the > "" test. No branch below matches -1, so all three panels stay hidden for
        ' such a row.
        Dim tipo As Object = -1
        Dim tipo1 As Object

        If Not IsNothing(myView("tipo")) Then
            If myView("tipo").ToString > "" Then
                tipo = myView("tipo")
            End If
        End If

        GroupBox3.Visible = False
        GroupBox4.Visible = False
        GroupBox5.Visible = False

        tipo1 = tipo
        ' Example: a row with tipo 1 hides all panels above and then shows only GroupBox4,
        ' matching index 1 of ComboBox1.
        If tipo1 = 0 Then GroupBox5.Visible = True Else _
        If tipo1 = 1 Then GroupBox4.Visible = True Else _
        If tipo1 = 2 Then GroupBox3.Visible = True

    End Sub

    ''' <summary>
    ''' Each time field's Validating handler passes its own MaskedTextBox to ValidarHora, which
    ''' normalises the text or cancels the event.
    ''' </summary>
    Private Sub MaskedTextBox12_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox12.Validating
        ValidarHora(Me.MaskedTextBox12, e)
    End Sub

    Private Sub MaskedTextBox11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox11.Validating
        ValidarHora(Me.MaskedTextBox11, e)
    End Sub

    Private Sub MaskedTextBox10_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox10.Validating
        ValidarHora(Me.MaskedTextBox10, e)

    End Sub

    Private Sub MaskedTextBox9_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox9.Validating
        ValidarHora(Me.MaskedTextBox9, e)
    End Sub

    Private Sub MaskedTextBox8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox8.Validating
        ValidarHora(Me.MaskedTextBox8, e)
    End Sub

    Private Sub MaskedTextBox7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox7.Validating
        ValidarHora(Me.MaskedTextBox7, e)
    End Sub

    Private Sub MaskedTextBox18_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox18.Validating
        ValidarHora(Me.MaskedTextBox18, e)
    End Sub

    Private Sub MaskedTextBox17_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox17.Validating
        ValidarHora(Me.MaskedTextBox17, e)
    End Sub

    Private Sub MaskedTextBox16_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox16.Validating
        ValidarHora(Me.MaskedTextBox16, e)
    End Sub

    Private Sub MaskedTextBox15_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox15.Validating
        ValidarHora(Me.MaskedTextBox15, e)
    End Sub

    Private Sub MaskedTextBox14_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox14.Validating
        ValidarHora(Me.MaskedTextBox14, e)
    End Sub

    Private Sub MaskedTextBox13_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox13.Validating
        ValidarHora(Me.MaskedTextBox13, e)
    End Sub

    Private Sub MaskedTextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox1.Validating
        ValidarHora(Me.MaskedTextBox1, e)

    End Sub

    Private Sub MaskedTextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox2.Validating
        ValidarHora(Me.MaskedTextBox2, e)
    End Sub

    ''' <summary>
    ''' The DefaultValue settings stay on the table's columns, so any row created later with NewRow
    ''' gets the same defaults. Tipo 0 makes the new row open with the GroupBox5 panel.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.CH2DataSet.Horarios.Columns("Nombre").DefaultValue = "Horario sin nombre"
        Me.CH2DataSet.Horarios.Columns("Tipo").DefaultValue = 0
        Me.CH2DataSet.Horarios.Columns("Tipo1").DefaultValue = 1
        Me.CH2DataSet.Horarios.Columns("ht").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("e1").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("e2").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("e3").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("s1").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("s2").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("s3").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("t1").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("t2").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("t3").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("t4").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("t5").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("t6").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("c1").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("c2").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("c3").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("c4").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("c5").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("c6").DefaultValue = "00:00"
        Me.CH2DataSet.Horarios.Columns("datos").DefaultValue = ""
        Dim dr_NewHorRow As System.Data.DataRow
        dr_NewHorRow = Me.CH2DataSet.Horarios.NewRow()
        ' The new row is sent to the database right away with Update on that single row. Other
        ' pending edits in the table are not saved here.
        Me.CH2DataSet.Horarios.AddHorariosRow(dr_NewHorRow)
        Try
            Me.Validate()
            Me.HorariosBindingSource.EndEdit()
            Me.HorariosTableAdapter.Update(dr_NewHorRow)
            Dim nueva As Object
            ' Find returns -1 when no row matches the id, and in that case the current position is
            ' left where it was.
            nueva = Me.HorariosBindingSource.Find("id", dr_NewHorRow("id"))
            If nueva >= 0 Then HorariosBindingSource.Position = nueva
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' A name that is blank or only spaces is replaced before it reaches the row, so a row never
    ''' keeps an empty name from this box.
    ''' </summary>
    Private Sub TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        If TextBox1.Text.Trim = "" Then TextBox1.Text = "Horario nuevo"
    End Sub


    Private Sub MaskedTextBox19_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox19.Validating
        ValidarHora(Me.MaskedTextBox19, e)
    End Sub

    Private Sub MaskedTextBox3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox3.Validating
        ValidarHora(Me.MaskedTextBox3, e)
    End Sub

    Private Sub MaskedTextBox4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox4.Validating
        ValidarHora(Me.MaskedTextBox4, e)
    End Sub

    Private Sub MaskedTextBox5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox5.Validating
        ValidarHora(Me.MaskedTextBox5, e)
    End Sub

    Private Sub MaskedTextBox6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaskedTextBox6.Validating
        ValidarHora(Me.MaskedTextBox6, e)
    End Sub

    ''' <summary>
    ''' Deletes the current row only after the user confirms and no calendarios_dias row refers to
    ''' its id. The delete is sent at once for that row alone.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If IsNothing(HorariosBindingSource.Current) Then Exit Sub
        If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub

        ' The view is kept in a local before RemoveCurrent, so its Row can still be reached
        ' afterward for Update or RejectChanges.
        Dim myView As DataRowView = HorariosBindingSource.Current
        Dim ssql As Object = "SELECT count(*) FROM calendarios_dias WHERE id_horario=?"
        Dim resu As Object = 0
        Try
            ' Tipo 1 makes SendSQL return the scalar count in resu; the row id fills the single ?
            ' placeholder.
            SendSQL(My.Settings.CH2ConnectionString, ssql, 1, resu, myView("id"))
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        If Val(resu) > 0 Then
            MsgBox("Este horario no se puede eliminar, está asignado a un calendario.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        HorariosBindingSource.RemoveCurrent()

        Try
            ' RemoveCurrent only marks the row Deleted, and this Update issues the delete. On
            ' failure RejectChanges brings the row back to its unchanged state so it shows again.
            Me.HorariosTableAdapter.Update(myView.Row)
        Catch ex As Exception
            myView.Row.RejectChanges()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Opens a new OleDb connection for each call, and the Using block closes it even when the
    ''' command throws. OleDb binds parameters by position, so the name "id_horario" does not
    ''' matter, only the order. Result_ is assigned only for Tipo 1; any other Tipo leaves it as the
    ''' caller set it.
    ''' </summary>
    Private Sub SendSQL(ByVal connectionString As Object, ByVal queryString As Object, ByVal Tipo As Object, ByRef Result_ As Object, Optional ByVal idParam As Object = Nothing)
        'Tipo 1=query; 2=ExecuteNonQuery

        Dim Result As Object
        Me.Cursor = Cursors.WaitCursor
        Using connection As New OleDb.OleDbConnection(connectionString)
            Dim command As New OleDbCommand(queryString, connection)
            If idParam IsNot Nothing Then command.Parameters.AddWithValue("id_horario", idParam)
            connection.Open()
            Select Case Tipo
                Case 1
                    Result = command.ExecuteScalar()
                    Result_ = Result
                Case 2
                    command.ExecuteNonQuery()
            End Select
        End Using
        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Takes characters 1–2 as the hour and 4–5 as the minute, and Val turns blank or non-numeric
    ''' text into 0. Example: "9 :5 " gives HH 9 and MM 5 and is rewritten as "09:05", while "25:10"
    ''' fails the hour check. A blank field becomes "00:00".
    ''' </summary>
    Private Sub ValidarHora(ByRef MaskedTextBoxRef As Object, ByRef e As Object)
        Dim HH, MM As Object
        HH = Val(Mid(MaskedTextBoxRef.Text, 1, 2))
        MM = Val(Mid(MaskedTextBoxRef.Text, 4, 2))
        If HH > 23 Or HH < 0 Then
            MsgBox("Formato incorrecto en la hora. Ejemplo: 15:59", MsgBoxStyle.Exclamation)
            ' Setting Cancel in a Validating event keeps focus in the box until a valid time is
            ' entered.
            e.Cancel = True
        ElseIf MM > 59 Or MM < 0 Then
            MsgBox("Formato incorrecto en la hora. Ejemplo: 15:59", MsgBoxStyle.Exclamation)
            e.Cancel = True
        Else
            MaskedTextBoxRef.Text = Format(HH, "00") & ":" & Format(MM, "00")
        End If
    End Sub

    ''' <summary>
    ''' Only index 0 shows the MaskedTextBox19 time field and its label; any other choice, including
    ''' no selection, hides both.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Select Case ComboBox2.SelectedIndex
            Case 0 'horas
                Label2.Visible = True
                MaskedTextBox19.Visible = True
            Case Else
                Label2.Visible = False
                MaskedTextBox19.Visible = False
        End Select
    End Sub

    Private Sub TipohorarioBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TipohorarioBindingSource.CurrentChanged

    End Sub
End Class
