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
    ''' ListChanged of a sorted BindingSource: the current row that an edit moves in the sort stays
    ''' current. Mono's CurrencyManager keeps the position, and the bound boxes are then written into
    ''' the row that took its place.
    ''' </summary>
    Public Sub SeguirFilaMovida(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim Origen As BindingSource = sender
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = Origen.Position Then Origen.Position = e.NewIndex
    End Sub

End Module
