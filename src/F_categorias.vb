' Windows Forms window for editing the Categorias table of CH2DataSet through a binding source and
' table adapter. The table is filled on load, edited through bound controls, and written back
' either by the save button or on closing, after the user confirms. Deleting a category first runs
' a parameterized count of users that reference it through SendSQL, and the row is removed and
' saved only when that count is zero.
Imports System.Data.OleDb

Public Class F_categorias

    ''' <summary>
    ''' Commits the current edit into the dataset, then sends every pending change in Categorias to
    ''' the database.
    ''' </summary>
    Private Sub CategoriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CategoriasBindingSource.EndEdit()
        Me.CategoriasTableAdapter.Update(Me.CH2DataSet.Categorias)

    End Sub

    Private Sub F_categorias_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Validate and EndEdit must run before HasChanges, or an edit still in progress in a bound
        ' control would not be counted.
        Me.Validate()
        Me.CategoriasBindingSource.EndEdit()
        If Me.CH2DataSet.HasChanges Then
            If MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Me.CategoriasTableAdapter.Update(Me.CH2DataSet.Categorias)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ' Cancelling the close and leaving before Dispose keeps the window open with
                    ' the unsaved changes intact, so the user can retry.
                    e.Cancel = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If
        End If
        Me.Dispose()
    End Sub


    Private Sub F_categorias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoriasTableAdapter.Fill(Me.CH2DataSet.Categorias)
      
    End Sub

#Region "Métodos auxiliares"

    ''' <summary>
    ''' Tipo 1 stores ExecuteScalar's value in Result; Tipo 2 runs the command and leaves Result
    ''' unchanged. If the query throws, the wait cursor stays set, so callers restore it in their
    ''' handler.
    ''' </summary>
    Private Sub SendSQL(ByVal connectionString As Object, ByVal queryString As Object, ByVal Tipo As Object, ByRef Result As Object, Optional ByVal Parametro As Object = Nothing)
        ' Tipo = 1 sólo se va a recuperar la información, no se modifica la base de datos
        ' Tipo = 2 sólo se va a modificar la base de datos
        Me.Cursor = Cursors.WaitCursor
        Using connection As New OleDbConnection(connectionString)
            Dim command As New OleDbCommand(queryString, connection)
            ' OleDb binds parameters by position, so the single "?" in the query receives this
            ' value.
            If Parametro IsNot Nothing Then command.Parameters.AddWithValue("?", Parametro)
            connection.Open()
            Select Case Tipo
                Case 1
                    Result = command.ExecuteScalar
                Case 2
                    command.ExecuteNonQuery()
            End Select
        End Using
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Botones de la ventana"
    Private Sub Boton_eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Boton_eliminar.Click
        If IsNothing(Me.CategoriasBindingSource.Current) Then Exit Sub 'sin registros
        If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Dim cat As DataRowView = Me.CategoriasBindingSource.Current
            '¿Se puede eliminar esta categoría?
            'comprobamos que esta categoría no esté asignada a un usuario, en este caso no se podrá borrar
            Dim query
            ' For example, if two users have the current category's id, res becomes 2 and the
            ' delete is refused.
            query = "SELECT count(*) FROM usuarios WHERE id_categoria=?"
            Dim res As Object = 0
            Try
                SendSQL(My.Settings.CH2ConnectionString, query, 1, res, cat("id"))
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try
            If Val(res) > 0 Then
                MsgBox("Este registro no se puede eliminar, está relacionado a uno/varios usuarios.", MsgBoxStyle.Exclamation)
            Else
                Me.CategoriasBindingSource.RemoveCurrent()

                Try
                    ' Passing only this row sends just its deletion, not other pending edits in
                    ' the table.
                    Me.CategoriasTableAdapter.Update(cat.Row)
                Catch ex As Exception
                    ' RejectChanges undoes the deletion, so the row returns to the table and the
                    ' grid.
                    cat.Row.RejectChanges()
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try

            End If
        End If

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' These defaults give new rows a name and zero prices instead of nulls.
        Me.CH2DataSet.Categorias.Columns("nombre").DefaultValue = "Categoría sin nombre"
        Me.CH2DataSet.Categorias.Columns("precioa").DefaultValue = 0
        Me.CH2DataSet.Categorias.Columns("preciob").DefaultValue = 0
        Me.CH2DataSet.Categorias.Columns("precioc").DefaultValue = 0
        Me.CH2DataSet.Categorias.Columns("preciod").DefaultValue = 0
    End Sub


#End Region

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

   
  
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.CategoriasBindingSource.EndEdit()
        Try
            ' Errors are shown but the edits stay in the dataset, so the closing prompt can offer
            ' to save them again.
            Me.CategoriasTableAdapter.Update(Me.CH2DataSet.Categorias)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Me.Cursor = Cursors.Default
    End Sub
End Class
