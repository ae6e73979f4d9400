' Prints a master-detail report through a print preview, with clock-in entries under each detail
' row. For each master row it prints the master fields as label/value lines. It then prints the
' detail rows linked to that master, each followed by its matching entries from
' MarcajesDataTableRef, plus subtotal lines per period and grand totals at the end. The caller
' fills the public fields and adds columns with Maestro.add_campo and Detalle.add_campo, then
' calls VisualizarDocumento. That builds fonts and views, resets the Registro cursor and shows the
' preview. PrintPage then runs once per page, saving its position in Registro (section, master
' row, detail row) so the next page resumes where the previous one stopped.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data
Imports System.Data.Odbc
Imports System.Data.OleDb

''' <summary>
''' Every public field must be set before VisualizarDocumento is called, because PrintPage reads
''' them lazily while the preview renders pages after that method has already returned.
''' </summary>
Public Class PrinterMarcajes2
    ''' <summary>
    ''' Holds the relation value of the master row whose detail is being printed. It is set when
    ''' that master's header is drawn and is read by ImprimirResultadosRegMaestro for the per-master
    ''' contract hours and price lookups. It keeps its value across page breaks that resume inside
    ''' the detail section.
    ''' </summary>
    Private ID_usuario
    ''' <summary>
    ''' Report range; it clamps the first weekly or monthly subtotal period and is the range passed
    ''' to the contract-hours lookup and the _MES and _DIASMES values.
    ''' </summary>
    Public Fecha_desde As Date
    Public Fecha_hasta As Date
    ''' <summary>
    ''' Chooses when subtotals are printed: 0 prints one after the last detail row of each master, 1
    ''' prints on each Sunday row and the last row, 2 prints on each month-end row and the last row.
    ''' Any other value prints no subtotals, so TotalesMaestro then stays at zero.
    ''' </summary>
    Public TipoCierre As Byte = 0
    ''' <summary>
    ''' Running sums for the current subtotal period, indexed like Detalle.Campos. They are zeroed
    ''' when each master header is printed and again after each weekly or monthly subtotal.
    ''' </summary>
    Public Totales() As Single
    ''' <summary>
    ''' Grand totals, indexed like Detalle.Campos. They are sized only on the first page and are
    ''' never reset between masters, so each printed subtotal is added into one report-wide sum,
    ''' shown on the final Totales line.
    ''' </summary>
    Public TotalesMaestro() As Single
    Public ImprimirDetalles As Boolean = True
    ''' <summary>
    ''' Vertical offset from the top margin where content starts on the first page. The title lines
    ''' are drawn independently, so this value must be large enough to clear them.
    ''' </summary>
    Public m_Titulo As Integer
    Public Titulo As String = ""
    Public Titulo1 As String = ""
    Public TituloFormulario As String = ""
    Public Maestro As Maestro_
    ''' <summary>
    ''' Describes the master table: its fields print one per line as a label followed by a value.
    ''' Because Maestro is a Structure held in a field, calling Maestro.add_campo changes that field
    ''' itself, while a copy in a local variable would change only the copy.
    ''' </summary>
    Structure Maestro_
        Public DataTableRef As DataTable
        Public DataViewRef As DataView
        Public Campos As Campos_()
        ''' <summary>
        ''' The detail filter is built as NombreCampoRelacionDetalle=value, with the master value
        ''' from NombreCampoRelacionMaestro inserted without quotes. The value's text must therefore
        ''' be a valid filter literal, such as a number.
        ''' </summary>
        Public NombreCampoRelacionMaestro As String
        Public NombreCampoRelacionDetalle As String
        Public Sort As String
        ''' <summary>
        ''' When True, each master starts its own page. Otherwise masters follow one another,
        ''' separated by m_FinalCabecera.
        ''' </summary>
        Public RegistroPorPagina As Boolean
        ''' <summary>
        ''' When positive, this value is both the height required for the master header to fit and
        ''' the gap left after it. When zero, the required height is the number of master fields
        ''' times one bold line, and the gap is one header line.
        ''' </summary>
        Public m_InicioCabecera As Integer
        Public m_Detalle As Integer
        ''' <summary>
        ''' Extra vertical gap added after a master's detail block when masters share a page.
        ''' </summary>
        Public m_FinalCabecera As Integer
        ''' <summary>
        ''' Appends one field to Campos, growing the array by one element with ReDim Preserve; the
        ''' first call on a Nothing array creates element 0. After three calls UBound(Campos) is 2.
        ''' The field is printed through DTextoFormateado with its format upper-cased, because
        ''' DataTableField is cleared.
        ''' </summary>
        Sub add_campo(ByVal db_name, _
                      ByVal header_name, _
                      ByVal width, _
                      Optional ByVal format = "", _
                      Optional ByVal Align = 0)
            Dim i = 0
            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                i = UBound(Campos) + 1
                ReDim Preserve Campos(i)
            End If
            Campos(i).db_name = db_name
            Campos(i).header_name = header_name
            Campos(i).width = width
            Campos(i).DataTableField = Nothing
            Campos(i).fieldDisplayName = ""
            Campos(i).fieldValueName = ""
            Campos(i).format = format
            Campos(i).align = Align
            Campos(i).CalculaTotal = False
        End Sub
        ''' <summary>
        ''' Adds a lookup field: the stored value is searched in dataTableField's fieldValueName
        ''' column, and the matching row's fieldDisplayName is printed instead. Format and alignment
        ''' are reset, and only the table reference is stored, even though it is passed ByRef.
        ''' </summary>
        Sub add_campo(ByVal db_name, _
                      ByVal header_name, _
                      ByVal width, _
                      ByRef dataTableField, _
                      ByVal fieldDisplayName, _
                      ByVal fieldValueName)
            Dim i = 0
            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                i = UBound(Campos) + 1
                ReDim Preserve Campos(i)
            End If
            Campos(i).db_name = db_name
            Campos(i).header_name = header_name
            Campos(i).width = width
            Campos(i).DataTableField = dataTableField
            Campos(i).fieldDisplayName = fieldDisplayName
            Campos(i).fieldValueName = fieldValueName
            Campos(i).format = ""
            Campos(i).align = 0
            Campos(i).CalculaTotal = False
        End Sub
    End Structure
    Public Detalle As Detalle_
    ''' <summary>
    ''' Describes the detail table. Fields 0 to 3 are fixed columns printed left of the clock
    ''' columns, and fields 4 onward are extra columns printed after them. PrintPage indexes fields
    ''' 0 to 3 directly, so at least four fields must be added.
    ''' </summary>
    Structure Detalle_
        Public DataTableRef As DataTable
        Public DataViewRef As DataView
        Public Sort As String
        Public Campos As Campos_()
        ''' <summary>
        ''' Appends a detail field the same way as the master version. CalculaTotal puts the column
        ''' into Totales, and for extra columns a non-empty Formula is what makes a stored value
        ''' print. Formula_cierre is evaluated at each subtotal, and Visible=False hides the column
        ''' while still totalling it.
        ''' </summary>
        Sub add_campo(ByVal db_name, _
                      ByVal header_name, _
                      ByVal width, _
                      Optional ByVal format = "", _
                      Optional ByVal Align = 0, _
                      Optional ByVal CalculaTotal = False, _
                      Optional ByVal Formula = "", _
                      Optional ByVal Formula_cierre = "", _
                      Optional ByVal Visible = True)
            Dim i = 0
            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                i = UBound(Campos) + 1
                ReDim Preserve Campos(i)
            End If
            Campos(i).db_name = db_name
            Campos(i).header_name = header_name
            Campos(i).width = width
            Campos(i).DataTableField = Nothing
            Campos(i).fieldDisplayName = ""
            Campos(i).fieldValueName = ""
            Campos(i).format = format
            Campos(i).align = Align
            Campos(i).CalculaTotal = CalculaTotal
            Campos(i).Formula = Formula
            Campos(i).Formula_Cierre = Formula_cierre
            Campos(i).Visible = Visible
        End Sub
    End Structure
    ''' <summary>
    ''' One report column. Visible is held as a String, so the Boolean passed to the detail
    ''' add_campo is stored as its text and converted back when tested in an If.
    ''' </summary>
    Public Structure Campos_
        Public db_name As String
        Public header_name As String
        Public width As Integer
        Public DataTableField As DataTable
        Public fieldDisplayName As String
        Public fieldValueName As String
        Public format As String
        Public align As Integer
        Public CalculaTotal As Boolean
        Public Formula As String
        Public Formula_Cierre As String
        Public Visible As String
    End Structure
    ''' <summary>
    ''' Late-bound; assigned to the PrintDocument in VisualizarDocumento, so they must hold a
    ''' PageSettings and a PrinterSettings object.
    ''' </summary>
    Public pageSettings
    Public printerSettings
    ''' <summary>
    ''' When True, a detail row is drawn only if one of its CalculaTotal columns parses through DNum
    ''' to a value above 0. Skipped rows still take part in the page-fit check and can still close a
    ''' subtotal period, but they are not added to Totales, because the accumulation happens only
    ''' for drawn rows.
    ''' </summary>
    Public RegistroMayorCero As Boolean = False
    ''' <summary>
    ''' Clock entries table; it needs the columns id_resultados, Fentrada, entrada, salida, tiempo,
    ''' SubCodigo and descripcion. Its DefaultView is re-filtered and re-sorted for each detail row.
    ''' </summary>
    Public MarcajesDataTableRef As DataTable
    Dim PrintDocumentRef As New Printing.PrintDocument
    Dim PrintPreviewDialogRef As New PrintPreviewDialog
    ''' <summary>
    ''' All fonts are created in VisualizarDocumento; PrintPage measures with them, so it cannot run
    ''' before that call.
    ''' </summary>
    Private printFont As Font
    Private printFontItalic As Font
    Private printFontBold As Font
    Private printFontTitulo As Font
    Private printFontHeader As Font
    Private printFontTotales As Font
    Private printFontPagina As Font
    Private printFontFestivos As Font

    ''' <summary>
    ''' Draws one page and sets HasMorePages. Whenever content does not fit above MaxHeight it saves
    ''' the section and rows into Registro and exits, and the next call resumes from exactly that
    ''' point. The last call clears Registro through Inicializar, so re-rendering the document
    ''' starts again from page one.
    ''' </summary>
    Private Sub PrintDocumentRef_PrintPage(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim text As String
        Dim LeftMargin As Single
        Dim TopMargin As Single
        Dim col
        Dim row
        Dim row1
        ' Scratch variable, reused both for a parsed column value and for the height a detail row
        ' needs.
        Dim yPosINI As Single = 0
        Dim GetRow As DataView
        Dim fila_tablaBD
        Dim MaxHeight
        Dim h_tabla As Single = 0
        Dim master_x_offset As Single = 0
        Dim xOffset As Single = 0
        Dim xIncremento As Single = 0
        Dim Imprimir As Boolean
        ' X offset of the subtotal and total columns. The five fixed clock columns are
        ' 50+50+50+60+80 = 290 wide, so LeftMargin + xResultados plus the widths of the visible
        ' columns before a column lands on that column's own x in the table. Subtotals therefore
        ' line up under their columns.
        Dim xResultados = 290

        LeftMargin = ev.MarginBounds.Left
        TopMargin = ev.MarginBounds.Top
        row = 0
        fila_tablaBD = 0

        ' Counts pages for the footer; Inicializar resets it at the end of the job.
        Registro.pageCount = Registro.pageCount + 1
        ' Lower limit for content, leaving two footer-font lines; the footer itself is drawn one
        ' line below this limit.
        MaxHeight = ev.MarginBounds.Bottom - printFontPagina.GetHeight(ev.Graphics) * 2


        'Bucle de paginacion
        text = "Página " + Registro.pageCount.ToString

        '**** Pie de pagina
        h_tabla = ev.PageBounds.Width / 2 - ev.Graphics.MeasureString(text, printFontPagina).Width / 2
        ' The page number is centred: with a 850-wide page and a text 40 wide, it is drawn at x =
        ' 425 - 20 = 405.
        ev.Graphics.DrawString(text, printFontPagina, Brushes.Black, h_tabla, MaxHeight + printFontPagina.GetHeight(ev.Graphics), New StringFormat)

        ' Current vertical position; on pages after the first it starts at the top margin.
        Dim yPos_Temp As Object = TopMargin
        ' Only the first call (section 0) draws the title, sizes the total arrays and moves to
        ' section 1.
        If Registro.Seccion = 0 Then
            'titulos
            yPos_Temp = TopMargin + printFontTitulo.GetHeight(ev.Graphics)
            text = Titulo + " " + Titulo1
            ev.Graphics.DrawString(text, printFontTitulo, Brushes.Black, LeftMargin, yPos_Temp, New StringFormat)
            If Titulo1.Trim > "" Then
                yPos_Temp = yPos_Temp + printFontItalic.GetHeight(ev.Graphics) * 3
                text = Titulo1
                ev.Graphics.DrawString(text, printFontItalic, Brushes.Black, LeftMargin, yPos_Temp, New StringFormat)
            End If

            'inicializamos totales
            ReDim Totales(UBound(Detalle.Campos))
            ReDim TotalesMaestro(UBound(Detalle.Campos))

            ' Content begins at m_Titulo below the top margin, discarding the positions used for
            ' the title lines.
            yPos_Temp = TopMargin + m_Titulo

            'inicializacion de las cabeceras
            Registro.Seccion = 1
            For col = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(col).CalculaTotal Then
                    TotalesMaestro(col) = 0
                End If
            Next
        End If

        'Total acumulado en las filas
        '-----------------------------
        '-----------------------------
        If Maestro.DataViewRef.Count = 0 Then
            ev.HasMorePages = False
            Call Inicializar()
            Exit Sub
        End If

        ' Resumes at the master row saved by the previous page; on the first page this is 0.
        For fila_tablaBD = Registro.MaestroFilaBD To Maestro.DataViewRef.Count - 1
            '-------------------------
            'Tabla principal: Cabecera
            '-------------------------
            'Comprobamos que cabe en el espacio restante de pagina
            If Registro.Seccion = 1 Then
                'Calculamos la altura de la cabecera
                '-----------------------------------
                If Maestro.m_InicioCabecera > 0 Then
                    h_tabla = Maestro.m_InicioCabecera
                Else
                    h_tabla = (UBound(Maestro.Campos) + 1) * printFontBold.GetHeight(ev.Graphics)
                End If
                If yPos_Temp + h_tabla > MaxHeight Then
                    'No nos caben como minimo todos los campos de la cabeceras ->
                    'A la siguiente pagina
                    Registro.Seccion = 1
                    ' Nothing of this master has been drawn yet, so the next page starts at the
                    ' same row in section 1.
                    Registro.MaestroFilaBD = fila_tablaBD
                    ev.HasMorePages = True
                    Exit Sub
                End If
                'Imprimimos las cabeceras
                For col = 0 To UBound(Maestro.Campos)
                    yPos_Temp = yPos_Temp + printFontBold.GetHeight(ev.Graphics)
                    text = Dtext(ev, Maestro.Campos(col).width, Maestro.Campos(col).header_name, printFontBold)
                    ev.Graphics.DrawString(text, printFontBold, Brushes.Black, LeftMargin, yPos_Temp, New StringFormat)
                    '----------------------------------------------------------------------

                    If IsNothing(Maestro.DataViewRef(fila_tablaBD).Item(Maestro.Campos(col).db_name)) Then
                        text = ""
                    ElseIf Not IsNothing(Maestro.Campos(col).DataTableField) Then
                        'Buscamos el valor a mostrar en la tabla asociada al campo
                        GetRow = Maestro.Campos(col).DataTableField.DefaultView
                        ' Sorting the lookup table's DefaultView by fieldValueName is what lets
                        ' Find search that column; Find returns -1 when there is no match, which
                        ' prints an empty value.
                        GetRow.Sort = Maestro.Campos(col).fieldValueName
                        Dim idx = GetRow.Find(Maestro.DataViewRef(fila_tablaBD).Item(Maestro.Campos(col).db_name))
                        If idx >= 0 Then
                            text = GetRow(idx).Item(Maestro.Campos(col).fieldDisplayName).ToString.Trim
                        Else
                            text = ""
                        End If
                    Else
                        text = Me.DTextoFormateado(Maestro.DataViewRef(fila_tablaBD).Item(Maestro.Campos(col).db_name), _
                                                   UCase(Maestro.Campos(col).format))
                    End If
                    ev.Graphics.DrawString(text, printFont, Brushes.Black, LeftMargin + Maestro.Campos(col).width, yPos_Temp, New StringFormat)
                Next col
                '----------------------------
                'FIN Tabla principal: Cabecera
                '-----------------------------

                If Maestro.m_InicioCabecera > 0 Then
                    yPos_Temp = yPos_Temp + Maestro.m_InicioCabecera
                Else
                    'Dejamos 1 linea en blanco entre las dos tablas
                    yPos_Temp = yPos_Temp + printFontHeader.GetHeight(ev.Graphics)
                End If

                '----------------------------------------------------------------
                '----------------------------------------------------------------
                Registro.Seccion = 2
                Registro.DetalleFilaBD = 0

                ' Restricts the detail view to rows of this master. With relation fields A
                ' (detail) and B (master) and a B value of 15, the filter becomes A=15.
                Detalle.DataViewRef.RowFilter = Maestro.NombreCampoRelacionDetalle & "=" & Maestro.DataViewRef(fila_tablaBD).Item(Maestro.NombreCampoRelacionMaestro).ToString
                ID_usuario = Maestro.DataViewRef(fila_tablaBD).Item(Maestro.NombreCampoRelacionMaestro)

                'Ordenamos el DataTable para mostrarlo
                '-------------------------------------
                '-------------------------------------
                If Detalle.Sort > "" Then
                    Detalle.DataViewRef.Sort = Detalle.Sort
                End If
                'inicializamos totales
                For col = 0 To UBound(Detalle.Campos)
                    Totales(col) = 0
                Next
                '------------------------------------------------------------------
            End If

            ' Reached either straight after the master header or on a new page resuming inside a
            ' master; the detail column header is drawn again in both cases.
            If Registro.Seccion = 2 Then
                'Acumuladores ACUMULADOS
                h_tabla = 0

                yPos_Temp = yPos_Temp + printFontHeader.GetHeight(ev.Graphics)
                'Calculamos el ancho de las cabeceras
                For col = 0 To 3
                    text = Dtext(ev, Detalle.Campos(col).width, Detalle.Campos(col).header_name, printFontHeader)
                    ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + h_tabla, yPos_Temp, New StringFormat)
                    ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + h_tabla, yPos_Temp, Detalle.Campos(col).width, printFont.GetHeight(ev.Graphics))
                    h_tabla = h_tabla + Detalle.Campos(col).width
                Next col
                '-------------
                'Hora Entrada
                text = Dtext(ev, 50, "Entrada", printFontHeader)
                ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + h_tabla, yPos_Temp, New StringFormat)
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + h_tabla, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                h_tabla = h_tabla + 50

                text = Dtext(ev, 50, "Salida", printFontHeader)
                ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + h_tabla, yPos_Temp, New StringFormat)
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + h_tabla, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                h_tabla = h_tabla + 50

                text = Dtext(ev, 50, "Tiempo", printFontHeader)
                ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + h_tabla, yPos_Temp, New StringFormat)
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + h_tabla, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                h_tabla = h_tabla + 50

                text = Dtext(ev, 60, "SubCod", printFontHeader)
                ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + h_tabla, yPos_Temp, New StringFormat)
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + h_tabla, yPos_Temp, 60, printFont.GetHeight(ev.Graphics))
                h_tabla = h_tabla + 60

                text = Dtext(ev, 80, "Descripcion", printFontHeader)
                ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + h_tabla, yPos_Temp, New StringFormat)
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + h_tabla, yPos_Temp, 80, printFont.GetHeight(ev.Graphics))
                h_tabla = h_tabla + 80


                'asignamos la anchura de la tabla acumulada
                master_x_offset = h_tabla
                'Campos adicionales
                '   *para cada uno de los campos adicionales que haya:
                If UBound(Detalle.Campos) > 3 Then
                    For col = 4 To UBound(Detalle.Campos)
                        If Detalle.Campos(col).Visible Then
                            'Calculamos el ancho de las cabeceras
                            text = Dtext(ev, Detalle.Campos(col).width, Detalle.Campos(col).header_name, printFontHeader)
                            ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + h_tabla, yPos_Temp, New StringFormat)
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + h_tabla, yPos_Temp, Detalle.Campos(col).width, printFont.GetHeight(ev.Graphics))
                            h_tabla = h_tabla + Detalle.Campos(col).width
                        End If
                    Next col
                End If

                'Filas del detalle
                'Compruebo si cabe en la página la primera fila detalle
                For row = Registro.DetalleFilaBD To Detalle.DataViewRef.Count - 1
                    Imprimir = False

                    ' Decides whether the row is drawn; it depends on RegistroMayorCero.
                    If RegistroMayorCero Then
                        For col = 0 To UBound(Detalle.Campos)
                            If Detalle.Campos(col).CalculaTotal Then
                                yPosINI = DNum(Detalle.DataViewRef(row).Item(Detalle.Campos(col).db_name), UCase(Detalle.Campos(col).format))

                                'Para no imprimir los registros que hay horas = 0 en el pdf
                                If yPosINI > 0 Then
                                    Imprimir = True
                                    Exit For
                                End If
                            End If
                        Next
                    Else
                        Imprimir = True
                    End If

                    'Marcajes del dia 'Tabla Interna(Detalle): Cabecera
                    GetRow = MarcajesDataTableRef.DefaultView
                    GetRow.RowFilter = "id_resultados = " & Detalle.DataViewRef(row).Item("id").ToString
                    GetRow.Sort = "Fentrada"
                    ' Height reserved for the row: with n entries, 5+n+2 lines when n > 0, else 5
                    ' lines. Three entries therefore reserve 10 lines, and no entries reserve 5.
                    yPosINI = GetRow.Count
                    If yPosINI > 0 Then
                        yPosINI = yPosINI + 2
                    End If
                    yPosINI = printFont.GetHeight(ev.Graphics) * (5 + yPosINI)

                    'Comprobamos si cabe en la página
                    If yPos_Temp + yPosINI > MaxHeight Then
                        'No nos cabe la cabecera, pasamos a la siguiente pagina con una nueva cabecera y un nuevo detalle
                        Registro.Seccion = 2
                        Registro.MaestroFilaBD = fila_tablaBD
                        Registro.DetalleFilaBD = row
                        ev.HasMorePages = True
                        Exit Sub
                    ElseIf Imprimir Then
                        Dim colorGrafico = Brushes.Black
                        ' Rows whose tipo_dia is Fes are drawn in red.
                        If Detalle.DataViewRef(row).Item("tipo_dia") = "Fes" Then
                            colorGrafico = Brushes.Red
                        End If

                        'Dividimos el proceso

                        '1) Imprimimos los campos normales
                        '---------------------------------
                        xIncremento = 0
                        ' Moves down one line for the row and remembers its first line, where the
                        ' extra-column values will be written.
                        yPos_Temp = yPos_Temp + printFont.GetHeight(ev.Graphics)
                        Dim yPos_Temp_original As Object = yPos_Temp
                        ' The fixed columns are filled from a lookup table, or through the
                        ' formatter, then cut to fit the column.
                        For col = 0 To 3
                            If IsNothing(Detalle.DataViewRef(row).Item(Detalle.Campos(col).db_name)) Then
                                text = ""
                            ElseIf Not IsNothing(Detalle.Campos(col).DataTableField) Then
                                'Buscamos el valor a mostrar en la tabla asociada al campo
                                text = DValorAsociado(row, col)
                            Else
                                text = Me.DTextoFormateado(Detalle.DataViewRef(row).Item(Detalle.Campos(col).db_name), _
                                                           UCase(Detalle.Campos(col).format))
                            End If
                            text = Dtext(ev, Detalle.Campos(col).width, text, printFont)
                            ev.Graphics.DrawString(text, printFont, colorGrafico, LeftMargin + xIncremento, yPos_Temp, New StringFormat)
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, Detalle.Campos(col).width, printFont.GetHeight(ev.Graphics))

                            xIncremento = xIncremento + Detalle.Campos(col).width

                        Next col

                        ' X position where the clock columns start.
                        xOffset = xIncremento
                        '2) Imprimimos los registros de entrada/salidas
                        '---------------------------------------------
                        'Hora Entrada
                        If GetRow.Count > 0 Then
                            ' Each clock entry takes one line. Empty boxes are redrawn under the
                            ' fixed and extra columns so the grid continues down the row. The y
                            ' position advances between entries but not after the last one, so the
                            ' row ends on its last entry's line.
                            For col = 0 To GetRow.Count - 1
                                xIncremento = 0
                                For row1 = 0 To 3
                                    ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, Detalle.Campos(row1).width, printFont.GetHeight(ev.Graphics))
                                    xIncremento = xIncremento + Detalle.Campos(row1).width
                                Next
                                xIncremento = xOffset

                                text = Dtext(ev, 50, GetRow(col).Item("entrada"), printFont)
                                ev.Graphics.DrawString(text, printFont, colorGrafico, LeftMargin + xIncremento, yPos_Temp, New StringFormat)
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                                xIncremento = xIncremento + 50

                                text = Dtext(ev, 50, GetRow(col).Item("salida"), printFont)
                                ev.Graphics.DrawString(text, printFont, colorGrafico, LeftMargin + xIncremento, yPos_Temp, New StringFormat)
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                                xIncremento = xIncremento + 50

                                text = Dtext(ev, 50, GetRow(col).Item("tiempo"), printFont)
                                ev.Graphics.DrawString(text, printFont, colorGrafico, LeftMargin + xIncremento, yPos_Temp, New StringFormat)
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                                xIncremento = xIncremento + 50

                                text = Dtext(ev, 60, GetRow(col).Item("SubCodigo"), printFont)
                                ev.Graphics.DrawString(text, printFont, colorGrafico, LeftMargin + xIncremento, yPos_Temp, New StringFormat)
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 60, printFont.GetHeight(ev.Graphics))
                                xIncremento = xIncremento + 60

                                text = Dtext(ev, 80, GetRow(col).Item("descripcion"), printFont)
                                ev.Graphics.DrawString(text, printFont, colorGrafico, LeftMargin + xIncremento, yPos_Temp, New StringFormat)
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 80, printFont.GetHeight(ev.Graphics))
                                xIncremento = xIncremento + 80

                                'para cada uno de los campos adicionales que haya:
                                '--------------------------------------------------
                                If UBound(Detalle.Campos) > 3 Then
                                    For row1 = 4 To UBound(Detalle.Campos)
                                        If Detalle.Campos(row1).Visible Then
                                            'Calculamos el ancho de las cabeceras
                                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, Detalle.Campos(row1).width, printFont.GetHeight(ev.Graphics))
                                            xIncremento = xIncremento + Detalle.Campos(row1).width

                                        End If
                                    Next row1
                                End If

                                If col < GetRow.Count - 1 Then
                                    yPos_Temp = yPos_Temp + printFont.GetHeight(ev.Graphics)
                                End If

                            Next col
                        Else
                            ' Without clock entries the row is a single line of empty clock boxes
                            ' plus empty extra boxes.
                            xIncremento = xOffset
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                            xIncremento = xIncremento + 50
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                            xIncremento = xIncremento + 50
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 50, printFont.GetHeight(ev.Graphics))
                            xIncremento = xIncremento + 50
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 60, printFont.GetHeight(ev.Graphics))
                            xIncremento = xIncremento + 60
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, 80, printFont.GetHeight(ev.Graphics))
                            xIncremento = xIncremento + 80
                            ' para cada uno de los campos adicionales que haya:
                            '--------------------------------------------------
                            If UBound(Detalle.Campos) > 3 Then
                                For row1 = 4 To UBound(Detalle.Campos)
                                    If Detalle.Campos(row1).Visible Then
                                        'Calculamos el ancho de las cabeceras
                                        ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, Detalle.Campos(row1).width, printFont.GetHeight(ev.Graphics))
                                        xIncremento = xIncremento + Detalle.Campos(row1).width
                                    End If
                                Next row1
                            End If
                        End If
                        '3) Imprimimos los totales
                        '-------------------------
                        '-------------------------
                        Dim yPosDetalle_original As Object = yPos_Temp
                        If UBound(Detalle.Campos) > 3 Then
                            yPos_Temp = yPos_Temp_original
                            xIncremento = master_x_offset
                            For row1 = 4 To UBound(Detalle.Campos)
                                If Detalle.Campos(row1).Visible Then
                                    If IsNothing(Detalle.DataViewRef(row).Item(Detalle.Campos(row1).db_name)) Then
                                        text = ""
                                    ElseIf Not IsNothing(Detalle.Campos(row1).DataTableField) Then
                                        'Buscamos el valor a mostrar en la tabla asociada al campo
                                        text = DValorAsociado(row, row1)
                                    ElseIf Detalle.Campos(row1).Formula > "" Then
                                        text = Me.DTextoFormateado(Detalle.DataViewRef(row).Item(Detalle.Campos(row1).db_name), _
                                                               UCase(Detalle.Campos(row1).format))
                                    Else
                                        text = ""
                                    End If
                                    text = Dtext(ev, Detalle.Campos(row1).width, text, printFont)

                                    ev.Graphics.DrawString(text, printFont, colorGrafico, LeftMargin + xIncremento, yPos_Temp, New StringFormat)
                                    ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + xIncremento, yPos_Temp, Detalle.Campos(row1).width, printFont.GetHeight(ev.Graphics))
                                    xIncremento = xIncremento + Detalle.Campos(row1).width
                                End If
                                ' Adds up every CalculaTotal column, hidden or not, using DNum.
                                ' For a TEXT_TIEMPO value of "07:30" this adds 450.
                                If Detalle.Campos(row1).CalculaTotal Then
                                    '-------------------------------------
                                    yPosINI = DNum(Detalle.DataViewRef(row).Item(Detalle.Campos(row1).db_name), UCase(Detalle.Campos(row1).format))
                                    Totales(row1) = Totales(row1) + yPosINI
                                End If
                            Next
                        End If
                        ' Restores the row's bottom line so the next row starts below its last
                        ' clock entry.
                        If yPos_Temp < yPosDetalle_original Then
                            yPos_Temp = yPosDetalle_original
                        End If
                    End If

                    'Total acumulado en las columnas
                    '--------------------------------
                    'recorremos todos los totales acumulados y imprimimos solo los que han cambiado
                    Select Case TipoCierre
                        Case 0 'Al final de la tabla
                            If row = Detalle.DataViewRef.Count - 1 Then
                                ImprimirResultadosRegMaestro(xResultados, yPos_Temp, ev, fila_tablaBD, row, MaxHeight, LeftMargin, Fecha_desde, Fecha_hasta)
                            End If
                        Case 1 'al final de cada semana
                            Dim Fecha_temp As Date
                            Fecha_temp = Detalle.DataViewRef(row).Item("Fecha")
                            ' A period closes on a Sunday row or on the master's last row. The
                            ' loop below steps back to that week's Monday: six days from a Sunday,
                            ' or two days from a Wednesday.
                            If Fecha_temp.DayOfWeek = DayOfWeek.Sunday Or row = Detalle.DataViewRef.Count - 1 Then
                                Dim Fecha_Temp_Lunes As Date = Fecha_temp
                                'Buscamos el lunes anterior
                                Do While Not Fecha_Temp_Lunes.DayOfWeek = DayOfWeek.Monday
                                    ' DateSerial with day 0 rolls back to the previous month's
                                    ' last day, so stepping back crosses month boundaries.
                                    Fecha_Temp_Lunes = DateSerial(Fecha_Temp_Lunes.Year, Fecha_Temp_Lunes.Month, Fecha_Temp_Lunes.Day - 1)
                                Loop
                                'Si es inferior al principio, entonces, el principio
                                If Fecha_Temp_Lunes < Fecha_desde Then
                                    Fecha_Temp_Lunes = Fecha_desde
                                End If
                                ImprimirResultadosRegMaestro(xResultados, yPos_Temp, ev, fila_tablaBD, row, MaxHeight, LeftMargin, Fecha_Temp_Lunes, Fecha_temp)

                                'Puesta a cero
                                For col = 0 To UBound(Detalle.Campos)
                                    Totales(col) = 0
                                Next
                            End If
                        ' The period starts at the later of the month's first day and Fecha_desde.
                        ' The printed end is the month's last day, even when the period closes on
                        ' the master's last row earlier in the month.
                        Case 2 'al final de cada mes
                            Dim Fecha_temp As Date
                            Dim Fecha_temp_numdias As Integer
                            Fecha_temp = Detalle.DataViewRef(row).Item("Fecha")
                            Fecha_temp_numdias = Date.DaysInMonth(Fecha_temp.Year, Fecha_temp.Month)
                            ' A month closes on a row dated that month's last day or on the
                            ' employee's last row, as in the weekly case.
                            If Fecha_temp.Day = Fecha_temp_numdias Or row = Detalle.DataViewRef.Count - 1 Then
                                Dim Fecha_temp2 As Date

                                If Fecha_desde < DateSerial(Fecha_temp.Year, Fecha_temp.Month, 1) Then
                                    Fecha_temp2 = DateSerial(Fecha_temp.Year, Fecha_temp.Month, 1)
                                Else
                                    Fecha_temp2 = Fecha_desde
                                End If

                                ImprimirResultadosRegMaestro(xResultados, yPos_Temp, ev, fila_tablaBD, row, MaxHeight, LeftMargin, Fecha_temp2, DateSerial(Fecha_temp.Year, Fecha_temp.Month, Fecha_temp_numdias))

                                'Puesta a cero
                                For col = 0 To UBound(Detalle.Campos)
                                    Totales(col) = 0
                                Next
                            End If

                    End Select
                Next
                ' With one master per page, the next page starts the next master in section 1; row
                ' here is past the last detail row.
                If Maestro.RegistroPorPagina Then
                    'Forzamos que vaya a la siguiente pagina
                    '----------------------------------------------------------------
                    Registro.Seccion = 1
                    Registro.MaestroFilaBD = fila_tablaBD + 1
                    Registro.DetalleFilaBD = row
                    ev.HasMorePages = True
                    Exit Sub
                    '----------------------------------------------------------------
                Else
                    ' Otherwise the next master follows on the same page after the m_FinalCabecera
                    ' gap.
                    yPos_Temp = yPos_Temp + Maestro.m_FinalCabecera
                    Registro.Seccion = 1
                End If
            End If
        Next

        ' Grand totals are printed only when at least one detail column has CalculaTotal.
        Dim encontraYPos As Boolean = False
        Dim h_totales As Single
        For col = 0 To UBound(Detalle.Campos)
            If Detalle.Campos(col).CalculaTotal Then
                encontraYPos = True
                Exit For
            End If
        Next col
        If encontraYPos Then
            yPos_Temp = yPos_Temp + printFontBold.GetHeight(ev.Graphics)
            ' The totals block needs three bold lines below the current position.
            h_totales = printFontBold.GetHeight(ev.Graphics) * 3
            If yPos_Temp + h_totales > MaxHeight Then
                'No nos caben como minimo todos los DetalleOLD
                'A la siguiente pagina
                Registro.Seccion = 3
                Registro.MaestroFilaBD = fila_tablaBD
                Registro.DetalleFilaBD = row
                ev.HasMorePages = True
                Exit Sub
            Else
                yPos_Temp = yPos_Temp + printFontHeader.GetHeight(ev.Graphics)
                'imprimimos las cabeceras de los totales
                h_tabla = 0
                ' Headers are drawn only for visible total columns, but every visible column
                ' advances the x position, keeping alignment with the table.
                For col = 0 To UBound(Detalle.Campos)
                    If Detalle.Campos(col).Visible Then
                        If Detalle.Campos(col).CalculaTotal Then
                            text = Dtext(ev, Detalle.Campos(col).width, Detalle.Campos(col).header_name, printFontHeader)
                            ev.Graphics.DrawString(text, printFontHeader, Brushes.Black, LeftMargin + xResultados + h_tabla, yPos_Temp, New StringFormat)
                        End If
                        h_tabla = h_tabla + Detalle.Campos(col).width
                    End If
                Next
                yPos_Temp = yPos_Temp + printFontHeader.GetHeight(ev.Graphics) * 2
                h_tabla = 0
                'Imprimimos la cabecera acumulada
                Dim titulo_cabecera As Boolean = False
                For col = 0 To UBound(Detalle.Campos)

                    If Detalle.Campos(col).Visible Then
                        If Detalle.Campos(col).CalculaTotal Then
                            If titulo_cabecera = False Then
                                ' The Totales label is drawn once, in a 100-wide space just left
                                ' of the first visible total column.
                                text = Dtext(ev, 100, "Totales:", printFontBold)
                                ev.Graphics.DrawString(text, printFontBold, Brushes.Black, LeftMargin + h_tabla + xResultados - 100, yPos_Temp, New StringFormat)
                                titulo_cabecera = True
                            End If

                            text = Dtext(ev, Detalle.Campos(col).width, DTextoFormateadoTotales(TotalesMaestro(col), UCase(Detalle.Campos(col).format)), printFontBold)
                            ev.Graphics.DrawString(text, printFontBold, Brushes.Black, LeftMargin + h_tabla + xResultados, yPos_Temp, New StringFormat)
                        End If
                        h_tabla = h_tabla + Detalle.Campos(col).width
                    End If
                Next
            End If
        End If

        ' Last page: the job ends and the cursor is reset.
        ev.HasMorePages = False
        Call Inicializar()
        Exit Sub

    End Sub
    ''' <summary>
    ''' Prints one subtotal line for a period, evaluates each column's closing formula and adds the
    ''' results into TotalesMaestro. yPos is passed ByRef, so the caller's vertical position
    ''' advances.
    ''' </summary>
    Private Sub ImprimirResultadosRegMaestro(ByVal xOffset, _
                                             ByRef yPos, _
                                             ByRef ev, _
                                             ByRef cntROW, _
                                             ByRef cntROW1, _
                                             ByRef MaxHeight, _
                                             ByRef LeftMargin, _
                                             ByVal FechaDesdeTemp, _
                                             ByVal FechaHastaTemp)
        Dim text
        Dim col_vacio = False
        Dim col
        ' Finds whether any column is totalled; if none, only the final one-line advance happens.
        For col = 0 To UBound(Detalle.Campos)
            If Detalle.Campos(col).CalculaTotal Then
                col_vacio = True
                Exit For
            End If
        Next
        If col_vacio Then
            yPos = yPos + printFontBold.GetHeight(ev.Graphics) * 2
            ' The evaluator receives each totalled column's current sum under its header name, so
            ' closing formulas can refer to other columns by their header text.
            Dim Compilador As New C_CompiladorEx
            For col = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(col).CalculaTotal Then
                    Compilador.Add(Detalle.Campos(col).header_name, Totales(col))
                End If
            Next col

            'Devolvemos las horas de contrato
            Dim HorasContrato = 0
            ' A connection is opened for each subtotal using the connection string from
            ' M_resultados, and it is closed by Using even when a lookup throws.
            Using cn As New OleDbConnection(M_resultados.CadenaConexionBD)
                cn.Open()
                ' The contract hours and the four prices are fetched for the current master's
                ' relation value and exposed to formulas as _HORASCONTRATO and PRECIOA to PRECIOD.
                HorasContrato = M_resultados.DevuelveHorasContratoPeriodo_(cn, ID_usuario, Fecha_desde, Fecha_hasta)
                Compilador.Add("_HORASCONTRATO", HorasContrato)
                Compilador.Add("PRECIOA", M_resultados.DevuelvePrecio_(cn, ID_usuario, "precioA"))
                Compilador.Add("PRECIOB", M_resultados.DevuelvePrecio_(cn, ID_usuario, "precioB"))
                Compilador.Add("PRECIOC", M_resultados.DevuelvePrecio_(cn, ID_usuario, "precioC"))
                Compilador.Add("PRECIOD", M_resultados.DevuelvePrecio_(cn, ID_usuario, "precioD"))
            End Using


            'Añadimos el numero de dias del mes (tricky)
            Dim ndias As Integer = Date.DaysInMonth(Fecha_desde.Year, Fecha_desde.Month)
            'añadimos un booleano que hemos pasado por todos los dias existentes en un mes
            If M_resultados.MesCompleto(Fecha_desde, Fecha_hasta) Then
                ' _MES is 1 only when the report range runs from day 1 to the last day of the same
                ' month. Like the contract hours, it describes the report range, not the
                ' subtotal's dates.
                Compilador.Add("_MES", 1)
            Else
                Compilador.Add("_MES", 0)
            End If
            Compilador.Add("_DIASMES", ndias)


            'Imprimimos el resultado
            Dim TotalCalculado As Double
            Dim Error_calculo As Boolean
            Dim x_pos = 0
            Dim linea_vacia = False
            ' Columns are evaluated left to right, and each successful result is re-added under
            ' its header name. A formula can therefore use the closed value of an earlier column
            ' but only the raw sum of a later one.
            For col = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(col).CalculaTotal Then
                    If linea_vacia = False Then
                        ' The subtotal label is right-aligned into a 180-wide space that ends
                        ' where the first visible total column begins.
                        text = Dtext(ev, 180, "Subtotal " + Format(FechaDesdeTemp, "dd/MM/yy") + "-" + Format(FechaHastaTemp, "dd/MM/yy") + ":", printFontBold)
                        ev.Graphics.DrawString(text, _
                                           printFontBold, _
                                           Brushes.Black, _
                                           LeftMargin + xOffset + x_pos - 180, _
                                           yPos, _
                                           New StringFormat)
                        linea_vacia = True
                    End If

                    Error_calculo = False
                    ' The formula is upper-cased before evaluation. A False result leaves the sum
                    ' unchanged but prints ERROR, while an exception also sets the sum to 0.
                    If Detalle.Campos(col).Formula_Cierre > "" Then
                        Try
                            If Compilador.CalculaDouble(UCase(Detalle.Campos(col).Formula_Cierre), TotalCalculado) Then
                                Totales(col) = TotalCalculado
                                Compilador.Add(Detalle.Campos(col).header_name, Totales(col))
                            Else
                                Error_calculo = True
                            End If
                        Catch ex As Exception
                            Totales(col) = 0
                            Error_calculo = True
                        End Try
                    End If
                    If Detalle.Campos(col).Visible Then
                        If Error_calculo Then
                            text = Dtext(ev, Detalle.Campos(col).width, "ERROR", printFontBold)
                        Else
                            text = Dtext(ev, Detalle.Campos(col).width, DTextoFormateadoTotales(Totales(col), UCase(Detalle.Campos(col).format)), printFontBold)
                        End If

                        ev.Graphics.DrawString(text, _
                                               printFontBold, _
                                               Brushes.Black, _
                                               LeftMargin + xOffset + x_pos, _
                                               yPos, _
                                               New StringFormat)
                    End If
                End If
                If Detalle.Campos(col).Visible Then
                    x_pos = x_pos + Detalle.Campos(col).width
                End If
                ' Every column's period value, after any closing formula, is added into the grand
                ' totals; columns that are not totalled add 0.
                TotalesMaestro(col) = TotalesMaestro(col) + Totales(col)
            Next col
        End If
        ' Leaves one bold line after the subtotal, and also advances when there was nothing to
        ' print.
        yPos = yPos + printFontBold.GetHeight(ev.Graphics)

    End Sub
    ''' <summary>
    ''' Prepares fonts, views and print settings, then shows the preview. It returns an empty string
    ''' on success or the exception message on failure. Show is not modal, so pages are rendered
    ''' after this returns, and errors raised in PrintPage are not caught here.
    ''' </summary>
    Function VisualizarDocumento() As String
        Try
            'Crear un objeto font para imprimir el texto
            printFontTitulo = New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
            printFontHeader = New System.Drawing.Font("Arial", 8, FontStyle.Bold)
            printFont = New System.Drawing.Font("Arial", 8)
            printFontBold = New Font("Arial", 8, FontStyle.Bold)
            printFontTotales = New System.Drawing.Font("Arial", 8, FontStyle.Bold)
            printFontPagina = New System.Drawing.Font("Arial", 8)
            printFontItalic = New System.Drawing.Font("Arial", 8, FontStyle.Italic)
            printFontFestivos = New System.Drawing.Font("Arial", 8)

            'Si no existe limitacion de pagina por cada registro
            If Not Maestro.RegistroPorPagina Then Maestro.RegistroPorPagina = False

            '-------------------------------------
            'PASO DE LOS DATATABLE A DATAVIEW
            'para poderles asignar RowFilter 
            '-------------------------------
            '-------------------------------
            Maestro.DataViewRef = Maestro.DataTableRef.DefaultView

            'Ordenamos el DataTable para mostrarlo
            '-------------------------------------
            '-------------------------------------
            If Maestro.Sort > "" Then
                Maestro.DataViewRef.Sort = Maestro.Sort
            End If

            'Establecer el tamaño del papel
            PrintDocumentRef.DefaultPageSettings = pageSettings
            PrintDocumentRef.PrinterSettings = printerSettings

            ' The detail view gets its row filter per master inside PrintPage.
            Detalle.DataViewRef = Detalle.DataTableRef.DefaultView

            'Inicializacion de los punteros fila
            Call Inicializar()

            'Agregar un controlador de eventos para el evento PrintPage
            AddHandler PrintDocumentRef.PrintPage, AddressOf Me.PrintDocumentRef_PrintPage

            PrintPreviewDialogRef.Document = PrintDocumentRef
            PrintPreviewDialogRef.FindForm().WindowState = FormWindowState.Maximized
            PrintPreviewDialogRef.FindForm().Text = TituloFormulario
            PrintPreviewDialogRef.PrintPreviewControl.Dock = DockStyle.Fill
            PrintPreviewDialogRef.PrintPreviewControl.Zoom = 1
            ' Shown with Form1 as owner; the preview control fills the dialog at 100% zoom.
            PrintPreviewDialogRef.Show(Form1)

            Return ""

        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Resets the page counter and the resume position; it is used before the job and after its
    ''' last page.
    ''' </summary>
    Private Sub Inicializar()
        Registro.pageCount = 0
        Registro.Seccion = 0
        Registro.MaestroFilaBD = 0
        Registro.DetalleFilaBD = 0
    End Sub
    ''' <summary>
    ''' Resume cursor. Seccion 0 means the job has not started, 1 means the next master header is
    ''' due, 2 means inside the detail of master MaestroFilaBD at row DetalleFilaBD, and 3 means
    ''' only the grand totals remain.
    ''' </summary>
    Private Structure Registro_
        Public Seccion As Integer
        Public pageCount As Integer
        Public MaestroFilaBD As Integer
        Public DetalleFilaBD As Integer
    End Structure
    Private Registro As Registro_

    ''' <summary>
    ''' Cuts the text one character at a time from the end until it measures no wider than width
    ''' with the given font. A DBNull value, or any exception, gives an empty string. The first
    ''' measurement uses the trimmed text and later ones use the untrimmed remainder.
    ''' </summary>
    Private Function Dtext(ByRef ev, ByVal width, ByVal Texto, ByRef fuente) As String
        Try
            Dim Escritura As SizeF

            If Not Texto.Equals(System.DBNull.Value) Then
                Escritura = ev.Graphics.MeasureString(Texto.ToString.Trim, _
                                          fuente)

                While Escritura.Width > width
                    Texto = Mid(Texto, 1, Len(Texto) - 1)
                    Escritura = ev.Graphics.MeasureString(Texto, _
                                              fuente)
                End While
            Else
                Texto = ""
            End If

        Catch ex As Exception
            Texto = ""
        End Try
        Return Texto
    End Function
    ''' <summary>
    ''' Formats a value by upper-case format name. BOOLEAN prints SI for True and nothing otherwise,
    ''' DATE uses dd/MM/yy, DATETIME adds HH:mm:ss, and other names print the trimmed text. Any
    ''' conversion error returns ERR.
    ''' </summary>
    Public Function DTextoFormateado(ByVal Campo, ByVal Formato) As String
        Dim s As String = ""
        Try
            Select Case Formato
                Case "TEXT"
                    s = Campo.ToString.Trim
                Case "BOOLEAN"
                    If Campo = True Then
                        s = "SI"
                    Else
                        s = ""
                    End If
                Case "DATE"
                    s = Format(Campo, "dd/MM/yy")
                Case "DATETIME"
                    s = Format(Campo, "dd/MM/yy HH:mm:ss")
                Case Else
                    s = Campo.ToString.Trim
            End Select

            Return s
        Catch ex As Exception
            Return "ERR"
        End Try

    End Function
    ''' <summary>
    ''' Formats a total. TEXT_TIEMPO treats the value as minutes, so 450 prints 007:30 and 1505
    ''' prints 025:05. TEXT_NUMERICO prints whole numbers as they are and others with two decimals,
    ''' so 7.5 prints 7.50. TEXT_EURO prints two decimals with a euro sign, and errors return ERR.
    ''' </summary>
    Public Function DTextoFormateadoTotales(ByVal Campo, ByVal Formato) As String
        Dim s As String = ""
        Dim horas, minutos
        Try
            Select Case Formato
                Case "TEXT_NUMERICO"
                    If CSng(Campo.ToString) Mod 1 = 0 Then
                        s = Campo.ToString
                    Else
                        s = Format(CSng(Campo.ToString), "0.00")
                    End If
                Case "TEXT_TIEMPO"
                    horas = Int(Campo / 60)
                    minutos = Campo - (horas * 60)
                    s = Format(horas, "000") & ":" & Format(minutos, "00")
                Case "TEXT_EURO"
                    s = Format(Campo, "0.00 €")
                Case Else
                    s = Campo.ToString.Trim
            End Select

            Return s
        Catch ex As Exception
            Return "ERR"
        End Try
    End Function
    ''' <summary>
    ''' Reverses the display formats into a Single for totalling. TEXT_TIEMPO "07:30" gives 450
    ''' minutes, and TEXT_EURO drops the last two characters before converting. Any other format
    ''' counts as 0, and a parse error returns 0, so only these three formats feed totals and the
    ''' RegistroMayorCero test.
    ''' </summary>
    Public Function DNum(ByVal Campo, ByVal Formato) As Single
        Dim aux
        Dim s As Single
        Try
            Select Case Formato
                Case "TEXT_NUMERICO"
                    s = Campo
                Case "TEXT_TIEMPO"
                    aux = Split(Campo, ":")
                    s = CSng(aux(0)) * 60 + CSng(aux(1))
                Case "TEXT_EURO"
                    s = Mid(Campo, 1, Len(Campo) - 2)
                Case Else
                    s = 0
            End Select

            Return s
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Finds the display text for a detail lookup column. It sorts the lookup table's view by
    ''' fieldValueName, finds the row's stored value and returns the trimmed fieldDisplayName, or an
    ''' empty string when the column has no lookup table or no match.
    ''' </summary>
    Private Function DValorAsociado(ByVal Row, ByVal Col) As String
        If IsNothing(Detalle.Campos(Col).DataTableField) Then
            Return ""
        End If
        Dim text As String = ""
        'Buscamos el valor a mostrar en la tabla asociada al campo
        Dim GetRow As DataView = Detalle.Campos(Col).DataTableField.DefaultView
        GetRow.Sort = Detalle.Campos(Col).fieldValueName
        Dim idx = GetRow.Find(Detalle.DataViewRef(Row).Item(Detalle.Campos(Col).db_name))
        If idx >= 0 Then
            text = GetRow(idx).Item(Detalle.Campos(Col).fieldDisplayName).ToString.Trim
        End If
        Return text
    End Function

End Class
