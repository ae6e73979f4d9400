' Prints the rows of a DataGridView as a paged table and shows them in a maximized print preview.
' VisualizarDocumento sets up the fonts, resets the paging counters, applies the caller's page and
' printer settings, hooks the PrintPage handler and opens the preview. The handler then runs once
' per page and draws the title (first page only), the column headers, as many rows as fit, and a
' centered page number. The fields Row and PageCount carry the position from one page call to the
' next, so VisualizarDocumento has to reset them before the document is rendered.
Imports System.Drawing.Printing
Public Class Printer1
    Private PrintDocumentRef As New Printing.PrintDocument
    Private PrintPreviewDialogRef As New PrintPreviewDialog
    Public Titulo As String
    Public DataGridViewRef As DataGridView
    ''' <summary>
    ''' Assigned as-is to the document's DefaultPageSettings in VisualizarDocumento, so it must hold
    ''' a PageSettings instance when that is called; printerSettings is used the same way for
    ''' PrinterSettings.
    ''' </summary>
    Public pageSettings
    Public printerSettings
    ''' <summary>
    ''' Index of the next grid row to print; it persists across PrintPage calls and is set back to 0
    ''' after the last page.
    ''' </summary>
    Private Row
    ''' <summary>
    ''' Number of the page being drawn; it is 1 on the first page, which is the only one that gets
    ''' the title.
    ''' </summary>
    Private PageCount
    Private printFont As System.Drawing.Font
    Private printFontTitulo As System.Drawing.Font
    Private printFontHeader As System.Drawing.Font
    Private printFontTotales As System.Drawing.Font
    Private printFontPagina As System.Drawing.Font
    Private Tamano As SizeF
    ''' <summary>
    ''' Called by PrintDocument once per page; it sets HasMorePages to ask for another call while
    ''' grid rows remain.
    ''' </summary>
    Private Sub PrintDocumentRef_PrintPage(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim i, j
        Dim k As Integer
        Dim texto As String
        Dim lineas, AltoHeader, AltoColumnas, Anchuracolumnas, AltoTotales, AltoPie, YP As Single
        Dim LineasPorPagina As Single
        LineasPorPagina = 0
        AltoHeader = 0
        AltoColumnas = 0
        AltoPie = 0
        AltoTotales = 0
        Dim Sobrante, BloqueSinImprimir As Object
        Dim XA, YA, Coincidencias As Single
        Dim XJA As Single = 0
        Dim RecorridoJustificado, ZonaLibre As Single
        Dim Sector2 As Single

        Coincidencias = 0

        XA = ev.MarginBounds.Left
        YA = ev.MarginBounds.Top
        PageCount = PageCount + 1

        'si es la primera página
        If PageCount = 1 Then
            'imprimir título    
            If Titulo = "" Then Titulo = "Listado"
            ' On the first page the title is drawn one title-line below the top margin, and the
            ' doubled height reserves space for the title plus a blank line beneath it.
            AltoHeader = printFontTitulo.GetHeight(ev.Graphics)
            YP = YA + AltoHeader
            texto = Titulo
            ev.Graphics.DrawString(texto, printFontTitulo, Brushes.Black, XA, YP, New StringFormat)
            'salto doble línea
            AltoHeader = AltoHeader * 2
        Else
            AltoHeader = 0
        End If

        ' Calculate the entire width of the table.
        Anchuracolumnas = 0
        For i = 0 To DataGridViewRef.Columns.Count - 1
            If DataGridViewRef.Columns.Item(i).Visible = True Then
                Anchuracolumnas += DataGridViewRef.Columns.Item(i).Width
            End If
        Next
        ' Obtener la altura de línea
        AltoColumnas = printFontHeader.GetHeight(ev.Graphics)

        'segundo bucle. Impresión de los nombres de columna
        RecorridoJustificado = 0
        For i = 0 To DataGridViewRef.Columns.Count - 1
            If DataGridViewRef.Columns.Item(i).Visible = True Then
                Sobrante = ev.PageBounds.Width - ev.MarginBounds.Right
                BloqueSinImprimir = ev.PageBounds.Width - (ev.MarginBounds.Left + Sobrante)
                ZonaLibre = RecorridoJustificado
                'Cálculo para alineación derecha o centrar encabezados
                Sector2 = DataGridViewRef.Columns.Item(i).Width
                texto = DataGridViewRef.Columns.Item(i).HeaderText.ToString.Trim
                Tamano = ev.Graphics.MeasureString(texto, printFontHeader)
                ' Drops one trailing character at a time until the header fits its column width;
                ' an empty string measures 0, so the loop always ends.
                Do Until Tamano.Width <= Sector2
                    texto = Mid(texto, 1, Len(texto) - 1)
                    Tamano = ev.Graphics.MeasureString(texto, printFontHeader)
                Loop
                ' Right alignment shifts the text by the unused width of the column; centering
                ' shifts it by half of that. For example, with column width 100 and text width 60,
                ' the offset is 40 for right and 20 for center.
                If DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Or _
                DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight Or _
                DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight Then
                    ZonaLibre = ZonaLibre + Sector2 - Tamano.Width
                End If
                If DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter Or _
                 DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopCenter Or _
                 DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter Then
                    ZonaLibre = ZonaLibre + (Sector2 / 2) - (Tamano.Width / 2)
                End If
                ' Headers sit one header-line below the title block, so even pages without a title
                ' start the table one line down from the top margin.
                YP = YA + AltoHeader + AltoColumnas
                ev.Graphics.DrawString(texto, printFontHeader, Brushes.Black, XA + ZonaLibre, YP, New StringFormat)
                RecorridoJustificado = RecorridoJustificado + DataGridViewRef.Columns.Item(i).Width
            End If

        Next

        'salto doble línea
        AltoColumnas = (AltoColumnas * 2) + 10
        AltoTotales = printFontTotales.GetHeight(ev.Graphics) + 10
        AltoPie = printFontPagina.GetHeight(ev.Graphics) + 10

        ' Total vertical space used by everything except data rows, measured from the page top;
        ' adding the bottom margin gap gives all the space that is not available for rows.
        lineas = YA + AltoHeader + AltoColumnas + AltoTotales + AltoPie
        Sobrante = lineas + (ev.PageBounds.Height - ev.MarginBounds.Bottom)
        ' Example: page height 1100, margins at 100 and 1000, no title, header block 36, totals
        ' 23, footer 23. That gives 182 for the fixed blocks plus 100 for the bottom gap, so (1100
        ' − 282) / 13 ≈ 62.9 lines.
        LineasPorPagina = (ev.PageBounds.Height - Sobrante) / (printFont.GetHeight(ev.Graphics))

        If DataGridViewRef.Rows.Count > 0 Then

            k = 0
            ' The count is fractional, so k keeps running while it is below it; the 62.9 example
            ' prints rows for k = 0 to 62.
            Do While k < LineasPorPagina

                ' Lets the UI process pending messages while a page of rows is being drawn.
                My.Application.DoEvents()

                ' When the grid runs out of rows partway through a page, the row loop is skipped
                ' and only the page number is drawn.
                If Row > DataGridViewRef.Rows.Count - 1 Then
                    GoTo temp
                End If
                YP = YA + AltoHeader + AltoColumnas + (k * (printFont.GetHeight(ev.Graphics)))
                RecorridoJustificado = 0
                For i = 0 To DataGridViewRef.Columns.Count - 1
                    If DataGridViewRef.Columns.Item(i).Visible = True Then
                        Sobrante = ev.PageBounds.Width - ev.MarginBounds.Right
                        BloqueSinImprimir = ev.PageBounds.Width - (ev.MarginBounds.Left + Sobrante)
                        ZonaLibre = RecorridoJustificado
                        Sector2 = DataGridViewRef.Columns.Item(i).Width
                        ' Null cells print nothing, and their width is set to 0 so the alignment
                        ' offsets below still work.
                        If IsNothing(DataGridViewRef.Rows.Item(Row).Cells.Item(i).value) Then
                            texto = ""
                            Tamano.Width = 0
                        Else
                            texto = DataGridViewRef.Rows.Item(Row).Cells.Item(i).FormattedValue.ToString
                            ' Boolean cells whose formatted text is "True" or "False" are printed
                            ' as Sí or No.
                            If texto = Boolean.TrueString Then
                                texto = "Sí"
                            ElseIf texto = Boolean.FalseString Then
                                texto = "No"
                            End If
                            Tamano = ev.Graphics.MeasureString(texto, printFont)
                            ' Cell text is cut back to the column width the same way as the
                            ' headers, so long values are clipped rather than wrapped.
                            Do Until Tamano.Width <= Sector2
                                texto = Mid(texto, 1, Len(texto) - 1)
                                Tamano = ev.Graphics.MeasureString(texto, printFont)
                            Loop
                        End If
                        'Cálculo para alineación derecha o centrar de las líneas de datos
                        If DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Or _
                        DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight Or _
                        DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight Then
                            ZonaLibre = ZonaLibre + Sector2 - Tamano.Width
                        End If
                        If DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter Or _
                         DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopCenter Or _
                         DataGridViewRef.Columns.Item(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter Then
                            ZonaLibre = ZonaLibre + (Sector2 / 2) - (Tamano.Width / 2)
                        End If
                        ev.Graphics.DrawString(texto, printFont, Brushes.Black, XA + ZonaLibre, YP, New StringFormat)
                        RecorridoJustificado = RecorridoJustificado + DataGridViewRef.Columns.Item(i).Width
                    End If
                Next

                k += 1
                Row = Row + 1
            Loop
        End If
temp:
        ' The page number is placed below the full row capacity rather than the last printed row,
        ' so it stays at the same height on every page.
        YP = YA + AltoHeader + AltoColumnas + (LineasPorPagina * (printFont.GetHeight(ev.Graphics))) + AltoTotales
        texto = "Página " & PageCount.ToString
        Dim TamanoPagina = ev.Graphics.MeasureString(texto, printFontPagina)
        ' Centered on the whole page width, not the margin area.
        XJA = (ev.PageBounds.Width / 2) - (TamanoPagina.Width / 2)
        ev.Graphics.DrawString(texto, printFontPagina, Brushes.Black, XJA, YP, New StringFormat)


        ' Row already points one past the last printed row, so this is true only while some grid
        ' rows remain unprinted.
        If Row < DataGridViewRef.Rows.Count Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
            ' Resetting the counters lets the document be rendered again from the first page, for
            ' example when it is printed from the preview.
            PageCount = 0
            Row = 0
        End If
    End Sub
    ''' <summary>
    ''' Returns an empty string on success, or the exception message if any step fails, so callers
    ''' check the text instead of catching errors.
    ''' </summary>
    Public Function VisualizarDocumento() As String
        Try
            printFontTitulo = New System.Drawing.Font("Arial", 14, FontStyle.Italic Or FontStyle.Bold)
            printFontHeader = New System.Drawing.Font("Arial", 8, FontStyle.Underline Or FontStyle.Bold)
            printFont = New System.Drawing.Font("Arial", 8)
            printFontTotales = New System.Drawing.Font("Arial", 8, FontStyle.Bold)
            printFontPagina = New System.Drawing.Font("Arial", 8)
            PageCount = 0
            Row = 0

            PrintDocumentRef.DefaultPageSettings = pageSettings
            PrintDocumentRef.PrinterSettings = printerSettings

            PrintPreviewDialogRef.FindForm.WindowState = FormWindowState.Maximized
            ' The handler is attached each time this method runs.
            AddHandler PrintDocumentRef.PrintPage, AddressOf PrintDocumentRef_PrintPage
            PrintPreviewDialogRef.Document = PrintDocumentRef  'Preasigno documento a visor
            PrintPreviewDialogRef.ShowDialog()


            VisualizarDocumento = ""
        Catch ex As Exception
            VisualizarDocumento = ex.Message
        End Try
    End Function


End Class
