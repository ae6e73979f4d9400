' A Windows Forms editor for the Grupos table of CH2DataSet. Load fills Calendarios and then
' Grupos through their table adapters. The save button and the closing prompt both push pending
' row changes back with GruposTableAdapter.Update. Deleting first counts the usuarios rows that
' reference the group through a direct OleDb query in SendSQL, and removes the row only when that
' count is zero. Moving to the row whose id is 1 locks its editing controls.
Imports System.Data.OleDb
Public Class F_Grupos
    ''' <summary>
    ''' Validate and EndEdit commit any edit still held in a bound control, so HasChanges can see
    ''' it. If saving fails, e.Cancel keeps the form open with the unsaved data.
    ''' </summary>
    Private Sub F_Grupos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Validate()
        GruposBindingSource.EndEdit()
        If Me.CH2DataSet.HasChanges() Then
            If MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", _
             MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = vbYes Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Me.GruposTableAdapter.Update(Me.CH2DataSet.Grupos)
                    Cursor = Cursors.Default
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    e.Cancel = True
                    Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If
        End If
        ' This is reached when nothing changed, when the user declined to save, or when the save
        ' succeeded.
        Dispose()

    End Sub
    Private Sub F_Grupos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CalendariosTableAdapter.Fill(Me.CH2DataSet.Calendarios)
        Me.GruposTableAdapter.Fill(Me.CH2DataSet.Grupos)

    End Sub

    Private Sub GruposBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Boton_Guardar.Click
        Me.Cursor = Cursors.WaitCursor
        ' If Update throws, the row changes stay pending, so closing the form offers the save
        ' again.
        Me.Validate()
        GruposBindingSource.EndEdit()
        Try
            Me.GruposTableAdapter.Update(Me.CH2DataSet.Grupos)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

  

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' DefaultValue only affects rows created after it is set, giving each new group this name
        ' and id_calendario 1.
        CH2DataSet.Grupos.Columns("nombre").DefaultValue = "Grupo sin nombre"
        CH2DataSet.Grupos.Columns("id_calendario").DefaultValue = 1
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Boton_eliminar.Click
        Dim DRV As System.Data.DataRowView

        ' With no current row there is nothing to delete.
        If IsNothing(GruposBindingSource.Current) Then Exit Sub

        If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            DRV = GruposBindingSource.Current
            Dim query = "SELECT count(*) FROM usuarios WHERE id_grupo=?"

            Dim result = 0
            Try
                SendSQL(My.Settings.CH2ConnectionString, query, 1, result, DRV.Item("id"))
            Catch exc As Exception
                Cursor = Cursors.Default
                MsgBox(exc.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try


            ' ExecuteScalar returns the count as an object. Val turns it into a number, so a count
            ' of 3 blocks the delete.
            If Val(result) > 0 Then
                MsgBox("Este grupo no se puede eliminar, está asignado a uno/varios usuarios.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If


            'eliminar grupo
            GruposBindingSource.RemoveCurrent()
            Try
                ' Passing only DRV.Row sends just this deletion and leaves other pending edits
                ' untouched. On failure, RejectChanges restores the deleted row.
                GruposTableAdapter.Update(DRV.Row)
            Catch exc As Exception
                DRV.Row.RejectChanges()
                MsgBox(exc.Message, MsgBoxStyle.Critical)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Tipo 1 stores the scalar in Result, Tipo 2 runs a non-query, and any other value only opens
    ''' and closes the connection. Exceptions propagate before the cursor reset, which is why the
    ''' caller restores the cursor itself.
    ''' </summary>
    Private Sub SendSQL(ByVal connectionString As Object, ByVal queryString As Object, ByVal Tipo As Object, ByRef Result As Object, Optional ByVal Parametro As Object = Nothing)
        Cursor = Cursors.WaitCursor

        Using connection As New OleDbConnection(connectionString)

            Dim command As OleDbCommand = _
                New OleDbCommand(queryString, connection)

            If Not IsNothing(Parametro) Then
                ' OleDb binds parameters by position to the ? placeholder, so the name is not used
                ' for matching, and only one parameter is supported.
                command.Parameters.AddWithValue("id_grupo", Parametro)
            End If

            connection.Open()

            Select Case Tipo
                Case 1
                    Result = command.ExecuteScalar()
                Case 2
                    command.ExecuteNonQuery()
            End Select


        End Using
        Cursor = Cursors.Default
    End Sub

    Private Sub GruposBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GruposBindingSource.CurrentChanged
        If IsNothing(GruposBindingSource.Current) Then Exit Sub

        Dim dr As System.Data.DataRow = GruposBindingSource.Current.Row

        If IsNothing(dr) Then Exit Sub


        ' The row with id 1 hides save and delete and disables the name and calendar controls. Any
        ' other row restores them.
        If dr.Item("id") = 1 Then
            'Es grupo Administración no se pueden cambiar las propiedades
            Boton_eliminar.Visible = False
            Boton_Guardar.Visible = False
            NombreTextBox.Enabled = False
            ComboBox1.Enabled = False

        Else
            Boton_eliminar.Visible = True
            Boton_Guardar.Visible = True
            NombreTextBox.Enabled = True
            ComboBox1.Enabled = True

        End If
    End Sub
End Class
