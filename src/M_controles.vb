''' <summary>
''' Handlers that the forms join to their controls so that these work under Mono's Windows Forms
''' as they do under .NET's; under .NET each one finds nothing to do.
''' </summary>
Module M_controles

    ''' <summary>
    ''' Validating of a NumericUpDown: the number typed in it becomes its Value. Mono's box misses a
    ''' typed change that follows a Value set or read, and keeps the old number.
    ''' </summary>
    Public Sub NumeroEscrito(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim Caja As NumericUpDown = sender
        If IsNumeric(Caja.Text) Then Caja.Value = Math.Min(Math.Max(CDec(Caja.Text), Caja.Minimum), Caja.Maximum)
    End Sub

    ''' <summary>
    ''' Joins to a grid the handlers of its combo columns, whose lists are BindingSources. Mono's
    ''' combo cell shows the stored code, starts its edit on another entry and commits the chosen
    ''' name, which does not convert to the code's type.
    ''' </summary>
    Public Sub UnirCombos(ByVal Rejilla As DataGridView)
        AddHandler Rejilla.CellFormatting, AddressOf NombreDelCodigo
        AddHandler Rejilla.EditingControlShowing, AddressOf EntradaActual
        AddHandler Rejilla.DataError, AddressOf CodigoElegido
    End Sub

    ' The entry of a combo column's list whose code is Codigo (under .NET the cell holds the name).
    Private Function Entrada(ByVal Columna As DataGridViewComboBoxColumn, ByVal Codigo As Object) As DataRowView
        If Columna Is Nothing OrElse Not IsNumeric(Codigo) Then Return Nothing
        Return CType(Columna.DataSource, BindingSource).Cast(Of DataRowView).FirstOrDefault(Function(f) f(Columna.ValueMember) = Codigo)
    End Function

    Private Sub NombreDelCodigo(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim Columna = TryCast(sender.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        Dim Elegida = Entrada(Columna, e.Value)
        If Elegida IsNot Nothing Then e.Value = Elegida(Columna.DisplayMember)
    End Sub

    Private Sub EntradaActual(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        If TypeOf e.Control Is ComboBox Then CType(e.Control, ComboBox).SelectedItem = Entrada(sender.Columns(sender.CurrentCell.ColumnIndex), sender.CurrentCell.Value)
    End Sub

    ' The edit ends with the chosen entry's code, shown for the commit; the cell's own entry ends it unchanged.
    Private Sub CodigoElegido(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        Dim Lista = TryCast(sender.EditingControl, ComboBox)
        If Lista Is Nothing OrElse Lista.DisplayMember = Lista.ValueMember OrElse (e.Context And DataGridViewDataErrorContexts.Commit) = 0 Then Return
        If Lista.SelectedItem Is Entrada(sender.Columns(e.ColumnIndex), sender.CurrentCell.Value) Then
            sender.CancelEdit()
        Else
            Lista.DisplayMember = Lista.ValueMember
            sender.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' ListChanged of a sorted BindingSource: the current row that an edit moves in the sort stays
    ''' current, and the lists bound to it show the new order. Mono's CurrencyManager keeps the
    ''' position (its lists the old order), and the bound boxes are then written into the row that
    ''' took its place.
    ''' </summary>
    Public Sub SeguirFilaMovida(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim Origen As BindingSource = sender
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemMoved OrElse e.OldIndex <> Origen.Position Then Return
        Origen.ResetBindings(False)
        Origen.Position = e.NewIndex
    End Sub

End Module
