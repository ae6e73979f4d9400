''' <summary>
''' Edits the Usuarios_sistema table through a binding source and writes it back with
''' OleDbDataAdapter1. Load fills the Tipo_Usuarios lookup table, sets the connection string and
''' loads the users sorted by nombre. Changes are saved from the navigator's save button or, after a
''' prompt, when the form closes. Each inserted row then receives its database-generated ID through
''' the RowUpdated handler.
''' </summary>
Public Class F_usuarios_sistema

    Private Sub Usuarios_sistemaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Usuarios_sistemaBindingNavigatorSaveItem.Click
        ' Pushes any pending edit from the bound controls into the DataSet row so Update sees it.
        Me.Validate()
        Me.Usuarios_sistemaBindingSource.EndEdit()
        Me.OleDbDataAdapter1.Update(Me.CH2DataSet.Usuarios_sistema)

    End Sub

    Private Sub F_usuarios_sistema_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Validate()
        Me.Usuarios_sistemaBindingSource.EndEdit()
        ' HasChanges covers the whole DataSet, but only the Usuarios_sistema table is written
        ' back.
        If Me.CH2DataSet.HasChanges Then
            If MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Me.OleDbDataAdapter1.Update(Me.CH2DataSet.Usuarios_sistema)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ' Cancelling keeps the form open with its unsaved rows after a failed update.
                    e.Cancel = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try

            End If
        End If
        Me.Dispose()
    End Sub

    Private Sub F_usuarios_sistema_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tipo_usuariosTableAdapter.Fill(Me.CH2DataSet.Tipo_Usuarios)
        ' Must come before this Fill, which uses the connection.
        Me.OleDbConnection1.ConnectionString = My.Settings.CH2ConnectionString
        Me.OleDbDataAdapter1.Fill(Me.CH2DataSet.Usuarios_sistema)
        Me.Usuarios_sistemaBindingSource.Sort = "nombre"
        AddHandler Usuarios_sistemaBindingSource.ListChanged, AddressOf SeguirFilaMovida
        ' Mono gives the focus back to the form's ActiveControl on each activation; left at the
        ' SplitContainer, that takes it off the name box and its Validating repeats without end.
        Me.ActiveControl = Me.NombreTextBox


    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated
        Dim identityCmd As OleDb.OleDbCommand = _
            New OleDb.OleDbCommand("SELECT @@IDENTITY", Me.OleDbConnection1)

        ' For each successful insert, @@IDENTITY on the same connection returns the key just
        ' generated. AcceptChanges then marks the row unchanged, so writing the ID is not later
        ' sent as an update.
        If (e.Status = UpdateStatus.Continue AndAlso _
        e.StatementType = StatementType.Insert) Then
            ' Get the Identity column value and store it in the 
            ' ID column in the DataRow
            e.Row("ID") = CInt(identityCmd.ExecuteScalar())
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Only rows added from now on start with privilegio 1.
        Me.CH2DataSet.Usuarios_sistema.Columns("privilegio").DefaultValue = 1
        Me.NombreTextBox.Focus()
    End Sub

    Private Sub NombreTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NombreTextBox.Validating
        ' Trim makes a name of only spaces count as empty.
        If NombreTextBox.Text.Trim = "" Then
            MsgBox("El campo usuario no puede estar vacío", MsgBoxStyle.Critical)
            e.Cancel = True
        End If
    End Sub
End Class
