''' <summary>
''' A form that loads incident types and their texts, then the incidents themselves, into CH2DataSet
''' for a bound grid. Each finished cell edit is written straight back through
''' IncidenciasTableAdapter. Rows whose code is between 13 and 16 are locked and greyed on every
''' formatting pass.
''' </summary>
Public Class F_incidencias_ch

    ''' <summary>
    ''' Validate commits the focused control's value first, so that EndEdit can push the row into
    ''' the dataset and Update can write it.
    ''' </summary>
    Private Sub IncidenciasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.IncidenciasBindingSource.EndEdit()
        Me.IncidenciasTableAdapter.Update(Me.CH2DataSet.Incidencias)

    End Sub

    ''' <summary>
    ''' The lookup tables are filled before Incidencias, so their rows already exist when the grid
    ''' and UnirCombos run.
    ''' </summary>
    Private Sub F_incidencias_ch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextosTipoIncidenciasTableAdapter.Fill(Me.CH2DataSet.TextosTipoIncidencias)
        Me.Tipo_incidenciasTableAdapter.Fill(Me.CH2DataSet.tipo_incidencias)
        Me.IncidenciasTableAdapter.FillBy(Me.CH2DataSet.Incidencias)
        UnirCombos(IncidenciasDataGridView)

    End Sub

    ''' <summary>
    ''' If Update fails, the message is shown and the edited row is not saved.
    ''' </summary>
    Private Sub IncidenciasDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles IncidenciasDataGridView.CellEndEdit
        Try
            Me.IncidenciasBindingSource.EndEdit()
            Me.IncidenciasTableAdapter.Update(Me.CH2DataSet.Incidencias)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub IncidenciasDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles IncidenciasDataGridView.CellFormatting
        'Esto desactiva las incidencias de sistema para que no se puedan borrar accidentalmente
        '19/01/2011
        Dim codigo = IncidenciasDataGridView.Rows(e.RowIndex).Cells("DGcodigo").Value
        ' The range includes both ends, so code 14 locks its row and code 17 does not.
        If (codigo >= 13 And codigo <= 16) Then
            IncidenciasDataGridView.Rows(e.RowIndex).ReadOnly = True
            IncidenciasDataGridView.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Gray
        End If

    End Sub
    Private Sub F_incidencias_ch_MaximizedBoundsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MaximizedBoundsChanged

    End Sub

    Private Sub IncidenciasDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles IncidenciasDataGridView.CellContentClick

    End Sub

End Class
