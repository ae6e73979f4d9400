''' <summary>
''' Loads the Tarjetas and Usuarios tables into CH2DataSet and shows Tarjetas in a grid, which can
''' be print-previewed or filtered through its binding source by card number and active flag.
''' </summary>
Public Class F_tarjetas

    Private Sub TarjetasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit push pending grid edits into the dataset first, so Update writes
        ' them too.
        Me.Validate()
        Me.TarjetasBindingSource.EndEdit()
        Me.TarjetasTableAdapter.Update(Me.CH2DataSet.Tarjetas)

    End Sub

    Private Sub F_tarjetas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsuariosTableAdapter.Fill(Me.CH2DataSet.Usuarios)
        Me.TarjetasTableAdapter.Fill(Me.CH2DataSet.Tarjetas)
        UnirCombos(TarjetasDataGridView)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim oPrinter As Printer1
        oPrinter = New Printer1
        oPrinter.Titulo = "Asignación de tarjetas"
        oPrinter.DataGridViewRef = TarjetasDataGridView
        oPrinter.pageSettings = Form1.pageSettings
        oPrinter.printerSettings = Form1.printerSettings
        oPrinter.VisualizarDocumento()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim str As Object
        ' Val returns 0 for text that does not start with a number, which drops the number
        ' condition; "12abc" gives 12.
        str = Val(TextBox1.Text)

        If CheckBox1.Checked = True Then

            If str > 0 Then
                ' For 12 the filter is "activa=true and tarjeta=12".
                TarjetasBindingSource.Filter = "activa=true and tarjeta=" & str
            Else
                TarjetasBindingSource.Filter = "activa=true"
            End If


        Else

            If str > 0 Then
                TarjetasBindingSource.Filter = "tarjeta=" & str
            Else
                ' An empty filter shows every loaded row.
                TarjetasBindingSource.Filter = ""
            End If


        End If

    End Sub
End Class
