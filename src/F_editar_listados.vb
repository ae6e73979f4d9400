''' <summary>
''' Edits a listing layout: the user picks which formulas from CH2DataSet.formulas become columns,
''' puts them in order, marks each as visible and attaches a closing-period formula, then saves the
''' result as an XML .lsp file. ListBox3 holds the formulas still available and ListBox4 holds the
''' chosen columns in output order. Both list boxes hold Cls_lista items whose ItemData is looked up
''' by id in DW1, a view over the working Formulas table inside Dset. NuevaLista and LeerLista fill
''' that table and the list boxes, while GrabarLista builds a separate DataSet from ListBox4 and
''' writes it. The Modificado flag drives the save prompt shown before closing, opening or starting
''' anew.
''' </summary>
Public Class F_editar_listados

    ''' <summary>
    ''' Holds the working Lista and Formulas tables. Clear empties their rows but keeps the tables
    ''' and the columns built in Load.
    ''' </summary>
    Public Dset As New DataSet
    ''' <summary>
    ''' Working view over the Formulas rows. Every lookup sets Sort to "id" before Find, because
    ''' Find searches only the current sort key and NuevaLista leaves the view sorted by name.
    ''' </summary>
    Public DW1 As New DataView
    Public Formulas As New DataTable
    ''' <summary>
    ''' Path of the open .lsp file. An empty string means the listing has never been saved, which
    ''' makes the save routines ask for a file name.
    ''' </summary>
    Public NombreArchivo As String
    Public Lista As New DataTable
    ''' <summary>
    ''' Set by every edit handler and cleared after a successful load, save or new listing. While it
    ''' is True, closing, opening or starting a new listing first offers to save.
    ''' </summary>
    Dim Modificado As Boolean = False

    Private Sub F_editar_listados_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If Modificado Then
            If MsgBox("Los datos han sido modificados, ¿desea grabar los cambios?", vbQuestion + vbYesNo) = vbYes Then
                GrabarCambios()
            End If
        End If
        ' Runs whether or not the user saved, so the main form rereads its listings even when
        ' changes were discarded.
        Form1.LeerListados()
        Me.Dispose()
    End Sub

    Private Sub F_editar_listados_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Character 27 is Escape. Closing goes through FormClosing, so the save prompt still
        ' appears.
        If e.KeyChar = Chr(27) Then
            Me.Close()
        End If
    End Sub


    Private Sub F_editar_listados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The reserved closing words feed ListBox1, and ListBox1_SelectedIndexChanged looks their
        ' descriptions up in this same table.
        Me.Palabras_reservadas_cierreTableAdapter.Fill(Me.CH2DataSet.Palabras_reservadas_cierre)
        Palabras_reservadas_cierreBindingSource.Sort = "Nombre"


        ' These schemas must exist before NuevaLista runs, because it adds rows to Formulas by
        ' column name.
        Lista.Columns.Add("titulo", GetType(String))
        Lista.Columns.Add("tituloMenu", GetType(String))
        Lista.Columns.Add("Incluir", GetType(Boolean))
        Lista.Columns.Add("PaginaPorRegistro", GetType(Integer))
        Lista.Columns.Add("RegistroMayor0", GetType(Integer))
        Lista.TableName = "Lista"

        Dset.Tables.Add(Lista)

        Formulas.Columns.Add("Id", GetType(Integer))
        Formulas.Columns.Add("nombre_hora", GetType(String))
        Formulas.Columns.Add("formula", GetType(String))
        Formulas.Columns.Add("tipo", GetType(Integer))
        Formulas.Columns.Add("formula_cierre", GetType(String))
        Formulas.Columns.Add("Visible", GetType(Boolean))
        Formulas.TableName = "Formulas"

        Dset.Tables.Add(Formulas)
        ' The master formulas must be loaded before NuevaLista, which copies every one of them
        ' into the working table.
        FormulasTableAdapter.Fill(CH2DataSet.formulas)

        Call NuevaLista()

    End Sub


    ''' <summary>
    ''' Button2 and a double click on ListBox3 move the selected available formula to the end of the
    ''' listing. Button3 moves the selected column back to ListBox3.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Modificado = True
        Call MoverElementoListBox4()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Modificado = True
        Call MoverElementoListBox3()
    End Sub

    ''' <summary>
    ''' Moves every available formula to the end of the listing in ListBox3's order, then empties
    ''' ListBox3. Items added this way start unchecked.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Modificado = True
        For I = 0 To ListBox3.Items.Count - 1
            ListBox4.Items.Add(ListBox3.Items(I))
        Next
        ListBox3.Items.Clear()
    End Sub


    Private Sub ListBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox3.DoubleClick
        Modificado = True
        Call MoverElementoListBox4()
    End Sub

    Private Sub ListBox4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        'DESACTIVADO 16/09/2006
        Call MoverElementoListBox3()
    End Sub

    ''' <summary>
    ''' Does nothing when no item is selected. The moved item is appended last and is added without
    ''' a check state, so it starts unchecked.
    ''' </summary>
    Private Sub MoverElementoListBox4()
        If ListBox3.SelectedIndex >= 0 Then
            ListBox4.Items.Add(ListBox3.Items(ListBox3.SelectedIndex))
            ListBox3.Items.Remove(ListBox3.SelectedItem)
        End If
    End Sub

    Private Sub MoverElementoListBox3()
        If ListBox4.SelectedIndex >= 0 Then
            ListBox3.Items.Add(ListBox4.Items(ListBox4.SelectedIndex))
            ListBox4.Items.Remove(ListBox4.SelectedItem)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Modificado = True
        For I = 0 To ListBox4.Items.Count - 1
            ListBox3.Items.Add(ListBox4.Items(I))
        Next
        ListBox4.Items.Clear()
    End Sub

    Private Sub LeerListadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeerListadoToolStripMenuItem.Click

        If Modificado Then
            If MsgBox("Los datos han sido modificados, ¿desea grabar los cambios?", vbQuestion + vbYesNo) = vbYes Then
                GrabarCambios()
            End If
        End If

        Dim openFileDialog1 As New OpenFileDialog

        openFileDialog1.InitialDirectory = My.Settings.Carpeta_Datos
        openFileDialog1.Filter = "Lst files (*.lsp)|*.lsp"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.CheckFileExists = True
        openFileDialog1.CheckPathExists = True
        openFileDialog1.DereferenceLinks = True

        ' A failed read is reported and the form starts a new layout.
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Call LeerLista(openFileDialog1.FileName)
                ' LeerLista sets the text boxes and check boxes, and their change handlers set the
                ' flag, so the flag is cleared only after the load finishes.
                Modificado = False
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Call NuevaLista()
            Finally

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Loads a saved .lsp file into Dset and rebuilds both list boxes. Afterwards ListBox3 is
    ''' empty, because the file holds only the formulas chosen for the listing.
    ''' </summary>
    Private Sub LeerLista(ByVal Archivo)
        Dim _Archivo As String
        Dset.Clear()
        ' The titles and options are then read from the first Lista row. A file with no Lista row
        ' makes this method throw, and the Leer listado handler reports the error and calls
        ' NuevaLista.
        Dset.ReadXml(Archivo, XmlReadMode.Auto)

        '*******************Lista
        TextBox1.Text = Dset.Tables("Lista").Rows(0).Item("titulo")
        TextBox2.Text = Dset.Tables("Lista").Rows(0).Item("tituloMenu")
        CheckBox3.Checked = Dset.Tables("Lista").Rows(0).Item("incluir")
        CheckBox1.Checked = Dset.Tables("Lista").Rows(0).Item("PaginaPorRegistro")
        CheckBox2.Checked = Dset.Tables("Lista").Rows(0).Item("RegistroMayor0")


        With DW1
            .Table = Dset.Tables("Formulas")
            .RowFilter = ""
            ' Sorting by id restores the saved column order, because GrabarLista numbers the
            ' written rows 0, 1, 2 and so on in ListBox4 order.
            .Sort = "id"
            ListBox3.Items.Clear()
            ListBox4.Items.Clear()
            For I = 0 To .Count - 1
                ' A visible value that is missing or cannot be read as a Boolean lands in the
                ' Catch, which adds the column checked.
                Try
                    If .Item(I).Item("visible") Then
                        ListBox4.Items.Add(New Cls_lista(.Item(I).Item("Nombre_hora"), .Item(I).Item("id"), True), True)
                    Else
                        ListBox4.Items.Add(New Cls_lista(.Item(I).Item("Nombre_hora"), .Item(I).Item("id"), False), .Item(I).Item("visible"))
                    End If
                Catch ex As Exception
                    ListBox4.Items.Add(New Cls_lista(.Item(I).Item("Nombre_hora"), .Item(I).Item("id"), True), True)
                End Try
            Next
        End With

        _Archivo = Archivo
        ' Keeps the last 41 characters behind "...". For a 50-character path, Mid starts at
        ' position 10 and returns characters 10 to 50.
        If Len(_Archivo) > 40 Then _Archivo = "..." & Mid(_Archivo, Len(_Archivo) - 40)
        Me.Text = _Archivo
        NombreArchivo = Archivo
        Me.ActualizarListadoToolStripMenuItem.Enabled = True
    End Sub


    ''' <summary>
    ''' Writes only the columns in ListBox4, in their displayed order, into a fresh DataSet, so the
    ''' working tables stay untouched. Formulas left in ListBox3 are not saved.
    ''' </summary>
    Private Sub GrabarLista(ByVal Archivo)
        Dim _Archivo As String
        Dim NRow As DataRow
        Dim _Dset As New DataSet
        Dim _List As New DataTable
        Dim _Formulas As New DataTable

        _List.Columns.Add("tituloMenu", GetType(String))
        _List.Columns.Add("titulo", GetType(String))
        _List.Columns.Add("Incluir", GetType(Integer))
        _List.Columns.Add("PaginaPorRegistro", GetType(Integer))
        _List.Columns.Add("RegistroMayor0", GetType(Integer))
        _List.TableName = "Lista"

        _Dset.Tables.Add(_List)

        _Formulas.Columns.Add("Id", GetType(Integer))
        _Formulas.Columns.Add("nombre_hora", GetType(String))
        _Formulas.Columns.Add("formula", GetType(String))
        _Formulas.Columns.Add("tipo", GetType(Integer))
        _Formulas.Columns.Add("formula_cierre", GetType(String))
        _Formulas.Columns.Add("Visible", GetType(Boolean))
        _Formulas.TableName = "Formulas"

        _Dset.Tables.Add(_Formulas)

        ' The Lista table always gets exactly one row, and LeerLista reads it back as Rows(0).
        NRow = _Dset.Tables("Lista").NewRow
        NRow("titulo") = TextBox1.Text
        NRow("tituloMenu") = TextBox2.Text
        NRow("incluir") = CheckBox3.Checked
        NRow("PaginaPorRegistro") = CheckBox1.Checked
        NRow("RegistroMayor0") = CheckBox2.Checked
        _Dset.Tables("Lista").Rows.Add(NRow)

        DW1.Sort = "id"
        Dim I As Object, J As Object
        For I = 0 To ListBox4.Items.Count - 1
            ' Finds the working row for each column by its ItemData. A column whose id is no
            ' longer in DW1 is skipped without notice.
            J = DW1.Find(CType(ListBox4.Items(I), Cls_lista).ItemData)
            If J >= 0 Then
                NRow = _Dset.Tables("Formulas").NewRow

                ' The new id is the column's position, not its old id. For example, columns with
                ' ids 7 and 2 shown in that order are saved as 0 and 1, so reloading keeps the
                ' order. In memory the old ids stay in place, so lookups keep working until the
                ' file is reopened.
                NRow("id") = I
                NRow("nombre_hora") = DW1.Item(J).Item("nombre_hora")
                NRow("formula") = DW1.Item(J).Item("formula")
                NRow("tipo") = DW1.Item(J).Item("tipo")
                NRow("formula_cierre") = DW1.Item(J).Item("formula_cierre")
                ' Stores the item's check box state as the visible value, which LeerLista later
                ' uses to check or uncheck the column.
                NRow("visible") = ListBox4.GetItemCheckState(I)
                _Dset.Tables("Formulas").Rows.Add(NRow)
            End If
        Next

        ' WriteSchema embeds the column types in the file so that ReadXml can restore them.
        _Dset.WriteXml(Archivo, XmlWriteMode.WriteSchema)

        _Archivo = Archivo
        If Len(_Archivo) > 40 Then _Archivo = "..." & Mid(_Archivo, Len(_Archivo) - 40)
        Me.Text = _Archivo

        NombreArchivo = Archivo

    End Sub

    Private Sub GuardarComoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarComoToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog

        SaveFileDialog1.InitialDirectory = My.Settings.Carpeta_Datos
        SaveFileDialog1.Filter = "Lst files (*.lsp)|*.lsp"
        SaveFileDialog1.FilterIndex = 1
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Call GrabarLista(SaveFileDialog1.FileName)
            Me.ActualizarListadoToolStripMenuItem.Enabled = True
            Modificado = False
        End If

    End Sub

    ''' <summary>
    ''' Resets to an unnamed listing. Every master formula becomes available in ListBox3 and none is
    ''' chosen; closing formulas start empty and columns start hidden.
    ''' </summary>
    Private Sub NuevaLista()
        Dim I As Object
        Dim NRow As DataRow
        Dim _Archivo As String

        ' Clear empties the rows of both Lista and Formulas, so nothing from a previous listing
        ' survives. Lista then has no row until the next save.
        Dset.Clear()

        For I = 0 To CH2DataSet.formulas.Rows.Count - 1
            NRow = Formulas.NewRow
            NRow("id") = CH2DataSet.formulas.Rows(I).Item("id")
            NRow("nombre_hora") = CH2DataSet.formulas.Rows(I).Item("nombre_hora")
            NRow("formula") = CH2DataSet.formulas.Rows(I).Item("formula")
            NRow("tipo") = CH2DataSet.formulas.Rows(I).Item("tipo")
            NRow("formula_cierre") = ""
            NRow("visible") = False
            Formulas.Rows.Add(NRow)
        Next

        DW1.Table = Formulas
        DW1.RowFilter = ""
        ' Available formulas are listed alphabetically; later lookups switch the sort back to id.
        DW1.Sort = "nombre_hora"
        ListBox3.Items.Clear()
        For I = 0 To DW1.Count - 1
            ListBox3.Items.Add(New Cls_lista(DW1.Item(I).Item("Nombre_hora"), DW1.Item(I).Item("id"), DW1.Item(I).Item("visible")))
        Next

        ListBox4.Items.Clear()

        _Archivo = "Listado sin nombre"
        ' The default title is shorter than 41 characters, so it is never shortened.
        If Len(_Archivo) > 40 Then _Archivo = "..." & Mid(_Archivo, Len(_Archivo) - 40)
        Me.Text = _Archivo

        TextBox1.Text = "Listado sin nombre"
        TextBox2.Text = "Listado sin nombre"
        CheckBox3.Checked = True
        CheckBox1.Checked = False
        CheckBox2.Checked = False

        NombreArchivo = ""

        ActualizarListadoToolStripMenuItem.Enabled = False
        ' Resetting the title boxes and check boxes fires their change handlers, so the flag has
        ' to be cleared last.
        Modificado = False
    End Sub

    Private Sub NuevoListadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoListadoToolStripMenuItem.Click

        If Modificado Then
            If MsgBox("Los datos han sido modificados, ¿desea grabar los cambios?", vbQuestion + vbYesNo) = vbYes Then
                GrabarCambios()
            End If
        End If
        Call NuevaLista()
    End Sub

    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click
        ' A non-empty path is saved in place. Otherwise the user picks a file, and cancelling the
        ' dialog leaves the flag set.
        If NombreArchivo > "" Then
            Call GrabarLista(NombreArchivo)
            Modificado = False
        Else
            Dim SaveFileDialog1 As New SaveFileDialog

            SaveFileDialog1.InitialDirectory = My.Settings.Carpeta_Datos
            SaveFileDialog1.Filter = "Lst files (*.lsp)|*.lsp"
            SaveFileDialog1.FilterIndex = 1
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Call GrabarLista(SaveFileDialog1.FileName)
                Modificado = False
            End If
        End If
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' For each saved column, replaces the formula text and type with the current master formula of
    ''' the same name. Closing formulas and visibility are kept, and then the file is rewritten.
    ''' </summary>
    Private Sub ActualizarListadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualizarListadoToolStripMenuItem.Click
        If NombreArchivo = "" Then Exit Sub
        If MsgBox("¿Desea actualizar las fórmulas de este listado?", vbQuestion + vbYesNo) = vbYes Then
            Cursor = Cursors.WaitCursor
            Dim I As Object, J As Object
            Dim Contador = 0
            For I = 0 To Dset.Tables("formulas").Rows.Count - 1
                For J = 0 To CH2DataSet.formulas.Rows.Count - 1
                    ' Matching is by name, not id, because the ids in a loaded file are positions.
                    ' The first master row with that name wins, and columns with no match keep
                    ' their stored formula.
                    If CH2DataSet.formulas.Rows(J).Item("nombre_hora") = Dset.Tables("formulas").Rows(I).Item("nombre_hora") Then
                        'REALIZAMOS LOS CAMBIOS
                        Dset.Tables("formulas").Rows(I).Item("formula") = CH2DataSet.formulas.Rows(J).Item("formula")
                        Dset.Tables("formulas").Rows(I).Item("tipo") = CH2DataSet.formulas.Rows(J).Item("tipo")
                        Contador += 1
                        Exit For
                    End If
                Next
            Next
            ' GrabarLista takes the column order from ListBox4 and reads the updated values
            ' through DW1, which views the same table changed above.
            GrabarLista(NombreArchivo)
            ' Contador counts the updated columns. For example, with 5 saved columns of which 4
            ' have a matching master name, the message reports 4.
            MsgBox("OK, la lista ha sido actualizada correctamente (" & Contador.ToString & " columnas actualizadas)", MsgBoxStyle.Exclamation)
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Modificado = True
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Modificado = True
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Modificado = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Modificado = True
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Modificado = True
    End Sub

    ''' <summary>
    ''' Same save logic as the Guardar menu item, used by the prompts before closing, opening or
    ''' starting a new listing. A cancelled dialog leaves Modificado True.
    ''' </summary>
    Private Sub GrabarCambios()
        If NombreArchivo > "" Then
            Call GrabarLista(NombreArchivo)
            Modificado = False
        Else
            Dim SaveFileDialog1 As New SaveFileDialog

            SaveFileDialog1.InitialDirectory = My.Settings.Carpeta_Datos
            SaveFileDialog1.Filter = "Lst files (*.lsp)|*.lsp"
            SaveFileDialog1.FilterIndex = 1
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Call GrabarLista(SaveFileDialog1.FileName)
                Modificado = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the closing formula of the selected column in TextBox3 and enables the box for
    ''' editing. With no selection the box is cleared and disabled, and Button1 checks that before
    ''' saving.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged

        If IsNothing(ListBox4.SelectedItem) Then
            Label1.Text = "Fórmula asociada al subtotal de ..."
            TextBox3.Text = ""
            TextBox3.Enabled = False
        Else
            Dim I As Object
            DW1.Sort = "id"
            I = DW1.Find(DirectCast(ListBox4.Items(ListBox4.SelectedIndex), Cls_lista).ItemData)
            ' If the id is not found, the label and text keep their previous contents while the
            ' box is still enabled.
            If I >= 0 Then
                Label1.Text = "Fórmula total periodo (" & ListBox4.SelectedItem.ToString & ")"
                TextBox3.Text = DW1.Item(I)("formula_cierre")
            End If
            TextBox3.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Validates the text in TextBox3, then stores it trimmed in the selected column's working row.
    ''' The value is stored whether validation passed or failed; the message only informs the user.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Error_texto As String, Resultado As Object

        If Not TextBox3.Enabled Then Exit Sub
        Button1.Enabled = False
        Error_texto = ""
        If ValidarFormulaCierre(TextBox3.Text, Error_texto) Then
            MsgBox(Error_texto, MsgBoxStyle.Exclamation)
        Else
            MsgBox(Error_texto, MsgBoxStyle.Critical)
        End If
        If ListBox4.SelectedIndex >= 0 Then
            With DW1
                .Sort = "id"
                Resultado = .Find(CType(ListBox4.Items(ListBox4.SelectedIndex), Cls_lista).ItemData)
                If Resultado >= 0 Then
                    .Item(Resultado).Row.Item("formula_cierre") = TextBox3.Text.Trim
                End If
            End With
        End If
        Modificado = True
        Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns True when C_CompiladorEx evaluates the upper-cased formula with each listed column
    ''' name and each fixed name set to 0. mensaje receives the text that Button1 shows, including
    ''' the exception message when the parser throws.
    ''' </summary>
    Private Function ValidarFormulaCierre(ByVal texto As Object, ByRef mensaje As Object) As Boolean
        Dim Parser As New C_CompiladorEx
        Dim Resultado As Double
        Dim Es_Valido As Boolean
        Dim Texto2 As String

        Texto2 = UCase(texto)
        Try
            Dim I As Object
            ' Names come from the items' ToString, so only the columns currently in ListBox4 are
            ' registered, along with the fixed names below.
            For I = 0 To ListBox4.Items.Count - 1
                Parser.Add(ListBox4.Items(I).ToString, 0)
            Next
            Parser.Add("_HORASCONTRATO", 0)
            Parser.Add("_MES", 0)
            Parser.Add("_DIASMES", 0)
            Parser.Add("PRECIOA", 0)
            Parser.Add("PRECIOB", 0)
            Parser.Add("PRECIOC", 0)
            Parser.Add("PRECIOD", 0)
            If Parser.CalculaDouble(Texto2, Resultado) Then
                mensaje = "OK, la fórmula es correcta."
                Es_Valido = True
            Else
                mensaje = "Error, la fórmula no es correcta."
                Es_Valido = False
            End If
        Catch ex As Exception
            mensaje = ex.Message
            Es_Valido = False
        End Try
        Return Es_Valido
    End Function

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Resultado As Object
        If ListBox4.SelectedIndex < 0 Then Exit Sub
        With DW1
            .Sort = "id"
            Resultado = .Find(CType(ListBox4.Items(ListBox4.SelectedIndex), Cls_lista).ItemData)
            If Resultado >= 0 Then
                .Item(Resultado).Row.Item("formula_cierre") = TextBox3.Text
            End If
        End With
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Dim Rw As DataRow
        ' Rows.Find searches the table's primary key for ListBox1's SelectedValue. When nothing
        ' matches, the description is cleared.
        Rw = CH2DataSet.Palabras_reservadas_cierre.Rows.Find(ListBox1.SelectedValue)
        If Not IsNothing(Rw) Then
            Label7.Text = Rw.Item("descripcion").ToString
        Else
            Label7.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Opens Panel1 with the base formula of the selected column. The panel opens even when the id
    ''' lookup fails, in which case the previous text stays.
    ''' </summary>
    Private Sub VerFórmulaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerFórmulaToolStripMenuItem.Click

        If ListBox4.SelectedIndex < 0 Then Exit Sub
        With DW1
            .Sort = "id"
            Dim Resultado As Object
            Resultado = .Find(CType(ListBox4.Items(ListBox4.SelectedIndex), Cls_lista).ItemData)
            If Resultado >= 0 Then
                Label8.Text = "Fórmula (" & ListBox4.SelectedItem.ToString & "):"
                TextBox4.Text = DW1.Item(Resultado)("formula")
            End If
            Panel1.Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Writes TextBox4 back into the working row of the selected column only, not into the master
    ''' table, and hides the panel. A later Actualizar listado overwrites this text with the master
    ''' formula when the names match.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        With ListBox4
            If .SelectedIndex >= 0 Then
                With DW1
                    .Sort = "id"
                    Dim Resultado As Object
                    Resultado = .Find(CType(ListBox4.Items(ListBox4.SelectedIndex), Cls_lista).ItemData)
                    If Resultado >= 0 Then
                        DW1.Item(Resultado).Row.Item("formula") = TextBox4.Text
                    End If
                End With
            End If
        End With
        Panel1.Visible = False
    End Sub
End Class
