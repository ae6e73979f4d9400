''' <summary>
''' Edits the Grupos table of CH2DataSet through a grid bound via GruposBindingSource. On load it
''' fills Calendarios and Grupos, and the TableAdapter writes edits back from either the navigator's
''' save button or the close handler. On close, any unsaved changes prompt a yes/no save. Deleting a
''' grid row asks for confirmation first.
''' </summary>
Public Class m_Grupos

    Private Sub m_Grupos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Validate and EndEdit push the cell and row still being edited into the dataset, so
        ' HasChanges counts them.
        Me.Validate()
        Me.GruposBindingSource.EndEdit()

        If Me.CH2DataSet.HasChanges() Then
            If MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Me.GruposTableAdapter.Update(CH2DataSet.Grupos)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ' If the save fails, closing is cancelled so the unsaved edits stay open.
                    e.Cancel = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If
        End If

        Me.Dispose()
    End Sub

    Private Sub m_Grupos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CalendariosTableAdapter.Fill(Me.CH2DataSet.Calendarios)

        Me.GruposTableAdapter.Fill(Me.CH2DataSet.Grupos)

    End Sub

    Private Sub GruposBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GruposBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.Validate()
            ' Committing the pending edit first keeps it from being left out of Update.
            Me.GruposBindingSource.EndEdit()
            Me.GruposTableAdapter.Update(Me.CH2DataSet.Grupos)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Finally restores the cursor whether or not Update threw.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub GruposDataGridView_RowHeadersWidthSizeModeChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewAutoSizeModeEventArgs) Handles GruposDataGridView.RowHeadersWidthSizeModeChanged

    End Sub

    Private Sub GruposDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles GruposDataGridView.UserDeletingRow
        If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            ' An accepted deletion only marks the row deleted; it reaches the database on the next
            ' save.
            e.Cancel = True
        End If
    End Sub
End Class
