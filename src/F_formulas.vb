''' <summary>
''' Edits formula records, each a name plus formula text. On load it fills the dataset with reserved
''' words, formula types and formulas, and the bound controls show the current formula.
''' Double-clicking a reserved word appends it to the formula text, and Button1 checks that text
''' through M_resultados.ValidarFormula. The name box's Validating handler sets the shared flag
''' B_registro_validado, which the save button reads after ValidateChildren. Saving and closing both
''' write through OleDbDataAdapter1, and its RowUpdated handler copies each new autonumber ID back
''' into the inserted row.
''' </summary>
Public Class F_formulas

    ''' <summary>
    ''' Reset to False each time the name is validated and set to True only when every name check
    ''' passes; the save handler reads it.
    ''' </summary>
    Dim B_registro_validado As Boolean = False

    Private Sub F_formulas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Validate and EndEdit push pending control edits into the row so GetChanges can see them.
        ' On a failed update, e.Cancel keeps the form open and Exit Sub skips Dispose; answering
        ' No drops the changes.
        Me.Validate()
        Me.FormulasBindingSource.EndEdit()
        If Not Me.CH2DataSet.formulas.GetChanges Is Nothing Then
            If MsgBox("Se han realizado cambios en los registros y no se han guardado en la base de datos ¿desea guardar estos cambios?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    ' Sends inserts, updates and deletes; each row sent raises
                    ' OleDbDataAdapter1_RowUpdated.
                    OleDbDataAdapter1.Update(Me.CH2DataSet.formulas)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    e.Cancel = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If

        End If
        Me.Dispose()
    End Sub

    Private Sub F_formulas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reserved words must be loaded before any name validation, because the Validating handler
        ' searches this table.
        Me.Palabras_reservadasTableAdapter.Fill(Me.CH2DataSet.Palabras_reservadas)
        Me.PalabrasreservadasBindingSource.Sort = "Nombre"
        Me.Tipo_formulasTableAdapter.Fill(Me.CH2DataSet.Tipo_formulas)
        ' The adapter's connection takes its string from settings here, before the first Fill uses
        ' it.
        Me.OleDbConnection1.ConnectionString = My.Settings.CH2ConnectionString
        Me.OleDbDataAdapter1.Fill(Me.CH2DataSet.formulas)
        Me.FormulasBindingSource.Sort = "nombre_hora"
        AddHandler FormulasBindingSource.ListChanged, AddressOf SeguirFilaMovida
        Me.Label2.Text = ""
        ' Mono gives the focus back to the form's ActiveControl on each activation; left at the
        ' SplitContainer, that takes it off the name box and its Validating repeats without end.
        Me.ActiveControl = Me.Nombre_horaTextBox
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim str As String
        str = ListBox1.Items(ListBox1.SelectedIndex).ToString
        ' InStr is 1-based and returns 0 when there is no parenthesis. For "ABS(x)", pos is 4 and
        ' Mid(str, 1, 3) gives "ABS".
        Dim pos As Object = InStr(str, "(")
        If pos > 0 Then
            Me.FormulaTextBox.Text = Me.FormulaTextBox.Text & " " & Mid(str, 1, pos - 1).Trim
        Else
            Me.FormulaTextBox.Text = Me.FormulaTextBox.Text & " " & str
        End If
    End Sub



    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim B_validado As Boolean = False
        Dim str As String = ""
        Me.Button1.Enabled = False
        ' The Boolean result only chooses the icon; the text left in str is shown either way. The
        ' button stays disabled until the message box closes.
        B_validado = M_resultados.ValidarFormula(Me.FormulaTextBox.Text, str)
        If B_validado Then
            MsgBox(str, MsgBoxStyle.Exclamation)
        Else
            MsgBox(str, MsgBoxStyle.Critical)
        End If
        Me.Button1.Enabled = True
    End Sub


    Private Sub FormulasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormulasBindingNavigatorSaveItem.Click
        ' Saving does nothing unless the name validation passes.
        Me.ValidateChildren()
        If B_registro_validado Then
            Me.Validate()
            Me.FormulasBindingSource.EndEdit()
            Me.Cursor = Cursors.WaitCursor
            OleDbDataAdapter1.Update(Me.CH2DataSet.formulas)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated
        ' @@IDENTITY on the same connection returns the autonumber made by the insert just sent.
        Dim cmdNewID As New OleDb.OleDbCommand("SELECT @@IDENTITY", OleDbConnection1)
        If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
            ' Get the Identity and insert into the DataRow.
            e.Row.Item("ID") = CType(cmdNewID.ExecuteScalar(), Integer)
            ' Marks the row unchanged so the ID written into it is not sent again as an update.
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Sub FormulaLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub FormulaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormulaTextBox.TextChanged
    End Sub

    Private Sub Nombre_horaTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Nombre_horaTextBox.Validating
        Dim str, cadena As Object
        Dim dataview_cadena As DataView
        Dim j, i As Object
        Dim J_registro As Object

        ' Names are compared trimmed and upper-cased, so " i05 " becomes "I05" and is rejected
        ' below.
        cadena = UCase(Me.Nombre_horaTextBox.Text.Trim)
        B_registro_validado = False
        If cadena = "" Then
            e.Cancel = True
            MsgBox("Es necesario especificar un nombre.", MsgBoxStyle.Exclamation)
            Me.Nombre_horaTextBox.Focus()
        Else
            ' Rejects I01 through I99; Format(7, "00") gives "07", so the candidate is "I07".
            For J_registro = 1 To 99
                If cadena = "I" & Format(J_registro, "00") Then
                    e.Cancel = True
                    MsgBox("Esta palabra no se puede emplear, forma parte de las palabras reservadas", MsgBoxStyle.Exclamation)
                    Me.Nombre_horaTextBox.Focus()
                    Exit Sub

                End If
            Next
            dataview_cadena = CH2DataSet.Palabras_reservadas.DefaultView
            ' DataView.Find searches the sort key, so the view must be sorted on nombre first; a
            ' result of -1 means no match.
            dataview_cadena.Sort = "nombre"
            If dataview_cadena.Find(cadena) >= 0 Then
                e.Cancel = True
                MsgBox("Esta palabra no se puede emplear, forma parte de las palabras reservadas", MsgBoxStyle.Exclamation)
                Me.Nombre_horaTextBox.Focus()
            Else
                For j = 0 To Me.CH2DataSet.formulas.Rows.Count - 1
                    ' Deleted rows are skipped because their fields cannot be read. The id test
                    ' lets a record keep its own name. Example: rows "A" with id 1 and "B" with id
                    ' 2; renaming row 2 to "a" gives "A", which matches row 1, and 1 differs from
                    ' 2, so it is a duplicate.
                    If Me.CH2DataSet.formulas.Rows.Item(j).RowState <> DataRowState.Deleted AndAlso (cadena.ToString.Trim = UCase(Me.CH2DataSet.formulas.Rows.Item(j).Item("Nombre_Hora").ToString.Trim) And Me.CH2DataSet.formulas.Rows.Item(j).Item("id") <> Me.FormulasBindingSource.Current.Row.Item("id")) Then
                        e.Cancel = True
                        MsgBox("El nombre no puede estar duplicado.", MsgBoxStyle.Critical)
                        Me.Nombre_horaTextBox.Focus()
                        Exit Sub
                    End If
                Next
                ' Reached only when the empty, I-number, reserved-word and duplicate checks all
                ' pass.
                B_registro_validado = True
            End If
        End If
    End Sub

    Private Sub ListBox1_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' The reserved word is appended with no separator. Text set in code reaches the row only
        ' when written (Mono's Validate does not write it).
        Me.FormulaTextBox.Text = Me.FormulaTextBox.Text & Me.ListBox1.Text
        Me.FormulaTextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim drw As DataRow
        ' Rows.Find looks up the table's primary key with the selected value; no match leaves the
        ' description blank.
        drw = CH2DataSet.Palabras_reservadas.Rows.Find(ListBox1.SelectedValue)
        If Not IsNothing(drw) Then
            Me.Label2.Text = drw.Item("descripcion").ToString
        Else
            Me.Label2.Text = ""
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Puts the name box first for the new row, so its validation runs as soon as focus leaves
        ' it.
        Me.Nombre_horaTextBox.Focus()
    End Sub

    Private Sub Nombre_horaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nombre_horaTextBox.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Clears the formula and writes the empty text straight into the current row.
        Me.FormulaTextBox.Text = ""
        Me.FormulaTextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub SplitContainer2_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel2.Paint

    End Sub
End Class
