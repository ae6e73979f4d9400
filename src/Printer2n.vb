' Prints a master-detail report from two DataTables into a print preview, spread over as many
' pages as it needs. Maestro_ and Detalle_ hold the field lists that callers fill with add_campo.
' For each master row, a block of label/value lines is printed, followed by that row's detail rows
' as columns. VisualizarDocumento builds the fonts and views, wires PrintDocumentRef_PrintPage and
' shows the preview. PrintDocumentRef_PrintPage draws one page per call and resumes from the
' cursor held in Registro. ImprimirResultadosRegMaestro prints subtotals, by formula where one is
' set, and adds them into TotalesMaestro for the closing grand-total line.
Imports System.Drawing.Text
Imports System.Drawing
Imports System.Drawing.Printing

Public Class Printer2n
    ''' <summary>
    ''' Holds the relation value of the master row being printed. It is set before that row's
    ''' details are drawn and is passed to the M_resultados queries when a subtotal is computed.
    ''' </summary>
    Private ID_usuario
    ''' <summary>
    ''' The report period. It bounds the start date shown in each weekly and monthly subtotal label,
    ''' and both bounds are passed to the contract-hours query.
    ''' </summary>
    Public Fecha_desde As Date
    Public Fecha_hasta As Date
    ''' <summary>
    ''' Chooses when subtotals close: 0 closes once after a master's last detail row, 1 closes
    ''' weekly and 2 closes monthly. Any other value prints no subtotal.
    ''' </summary>
    Public TipoCierre As Byte = 0

    ''' <summary>
    ''' Running sums for the current subtotal block, indexed like Detalle.Campos. They are reset for
    ''' each master and after each weekly or monthly close.
    ''' </summary>
    Public Totales() As Single
    ''' <summary>
    ''' Grand totals across all blocks, fed only by ImprimirResultadosRegMaestro after any closing
    ''' formula has replaced a column's value.
    ''' </summary>
    Public TotalesMaestro() As Single

    ''' <summary>
    ''' When False, detail rows are not drawn and take no vertical space, but they are still
    ''' totalled. Column headers are then drawn only from index 4 onward.
    ''' </summary>
    Public ImprimirDetalles As Boolean = True

    ''' <summary>
    ''' Offset below the top margin where content starts on the first page, so the title area height
    ''' is fixed here rather than measured from the drawn title.
    ''' </summary>
    Public m_Titulo As Integer
    Public Titulo As String = ""
    Public Titulo1 As String = ""
    Public TituloFormulario As String = ""
    ''' <summary>
    ''' Configuration of the master block: the fields shown as label/value lines, and the pair of
    ''' relation fields used to filter the detail view to the current master.
    ''' </summary>
    Structure Maestro_
        Dim DataTableRef As DataTable
        Dim DataViewRef As DataView
        Dim Campos() As Campos_
        Public NombreCampoRelacionMaestro As String
        Public NombreCampoRelacionDetalle As String
        Public Sort As String
        Public RegistroPorPagina As Boolean 'Forzar un salto de pagina cuando cambia de Maestro
        ''' <summary>
        ''' When greater than zero, this is both the height reserved before drawing a master header
        ''' and the gap added after it. Otherwise the reserve is the field count times the bold line
        ''' height.
        ''' </summary>
        Public m_InicioCabecera As Integer
        Public m_Detalle As Integer
        ''' <summary>
        ''' Vertical gap added after a master's detail rows when masters are not forced onto
        ''' separate pages.
        ''' </summary>
        Public m_FinalCabecera As Integer
        ''' <summary>
        ''' Appends one field by growing the array by one with ReDim Preserve. The IsNothing branch
        ''' covers the first call, so call order is print order.
        ''' </summary>
        Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, Optional ByVal format = "", Optional ByVal Align = 0)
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
        ''' Lookup variant: the printed value is the fieldDisplayName of the row in dataTableField
        ''' whose fieldValueName equals the master value, or blank when no row matches.
        ''' </summary>
        Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, ByRef dataTableField, ByVal fieldDisplayName, ByVal fieldValueName)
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

    ''' <summary>
    ''' Column configuration for detail rows. Campos order is the left-to-right column order, and
    ''' each visible column's width moves the next column to the right.
    ''' </summary>
    Structure Detalle_
        Dim DataTableRef As DataTable
        Dim DataViewRef As DataView
        Dim Sort As String
        Dim Campos() As Campos_

        ''' <summary>
        ''' Lookup variant with totalling options. The value shown comes from DValorAsociado instead
        ''' of being formatted directly.
        ''' </summary>
        Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, ByRef dataTableField, ByVal fieldDisplayName, ByVal fieldValueName, ByVal CalculaTotal, ByVal Formula_cierre, ByVal Visible)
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
            Campos(i).CalculaTotal = CalculaTotal
            Campos(i).Formula_Cierre = Formula_cierre
            Campos(i).Visible = Visible
        End Sub

        ' Para los tipos de datos en los que no es necesario asimilarlos
        ' a un DataTable auxiliar
        Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, Optional ByVal format = "", Optional ByVal Align = 0, Optional ByVal CalculaTotal = False, Optional ByVal Formula_cierre = "", Optional ByVal Visible = True)
            ' Same append pattern. Visible defaults to True here, while the lookup overload above
            ' requires it to be given.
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
            Campos(i).Formula_Cierre = Formula_cierre
            Campos(i).Visible = Visible
        End Sub
    End Structure

    ''' <summary>
    ''' Field description shared by master and detail lists. The width is in the same page units as
    ''' the margins used for drawing.
    ''' </summary>
    Structure Campos_
        Dim db_name As String
        Dim header_name As String
        Dim width As Integer
        Dim DataTableField As DataTable 'Tabla Adicional en la que buscar el Valor.
        Dim fieldDisplayName As String 'Campo a mostrar en la tabla adicional
        Dim fieldValueName As String 'Campo del valor a visualizar en la tabla adicional
        Dim format As String 'Formato de Visualizacion.
        Dim align As Integer ' 0 - no alinear, 1 -izda, 2 -dcha, 3-Centrada (No implementada)
        ''' <summary>
        ''' Marks a column that is summed through DNum with its format. Its header then also appears
        ''' on the subtotal and grand-total lines.
        ''' </summary>
        Dim CalculaTotal As Boolean
        ''' <summary>
        ''' Expression evaluated at each subtotal. Its result replaces the summed value of this
        ''' column, both for printing and for TotalesMaestro.
        ''' </summary>
        Dim Formula_Cierre As String
        ''' <summary>
        ''' Hidden columns take no horizontal space but are still totalled and still offered to
        ''' formulas under their header_name.
        ''' </summary>
        Dim Visible As Boolean
    End Structure

    Public Maestro As Maestro_
    Public Detalle As Detalle_
    ''' <summary>
    ''' Both settings objects are copied onto PrintDocumentRef in VisualizarDocumento, so they must
    ''' be set before it is called.
    ''' </summary>
    Public pageSettings
    Public printerSettings
    ''' <summary>
    ''' Only values greater than zero count, so a row whose totalled columns are all zero or
    ''' negative is neither drawn nor summed. Such a row can still close a weekly or monthly block.
    ''' </summary>
    Public RegistroMayorCero As Boolean = False  ' SI se elige, no imprimir Registros en los que todos los detalles sean 0

    ''' <summary>
    ''' Cursor that carries the page number, section and master/detail row indices between
    ''' successive PrintPage calls.
    ''' </summary>
    Dim Registro As Registro_
    Dim PrintDocumentRef As New System.Drawing.Printing.PrintDocument()
    Dim PrintPreviewDialogRef As New PrintPreviewDialog()
    ''' <summary>
    ''' All fonts are created in VisualizarDocumento, so PrintPage depends on that having run first.
    ''' </summary>
    Dim printFont As Font
    Dim printFontItalic As Font
    Dim printFontBold As Font
    Dim printFontTitulo As Font
    Dim printFontHeader As Font
    Dim printFontTotales As Font

    Dim printFontPagina As Font

    ''' <summary>
    ''' Each call draws one page. When the next item does not fit, it saves the section and row
    ''' indices in Registro and sets HasMorePages before returning. When everything is drawn, it
    ''' ends the document and resets the cursor.
    ''' </summary>
    Private Sub PrintDocumentRef_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim i, j, yPos, CntRow, CntRow1, MaxHeight
        Dim str
        Dim H1 As Single = 0
        Dim H2 As Single = 0
        Dim H3 As Single = 0
        Dim H4 As Single = 0
        Dim H5 As Single = 0
        Dim EncontradoValores As Boolean

        Dim LeftMargin As Single = ev.MarginBounds.Left
        Dim TopMargin As Single = ev.MarginBounds.Top
        Dim Alto As Single = 0
        Dim X As Single = 0

        CntRow = 0
        CntRow1 = 0

        'Titulo de la pagina
        Registro.pageCount = Registro.pageCount + 1
        ' Content must stay above two page-font lines from the bottom margin. The page number is
        ' drawn on the second of those lines, below MaxHeight.
        MaxHeight = ev.MarginBounds.Bottom - printFontPagina.GetHeight(ev.Graphics) * 2
        str = "Página " + Registro.pageCount.ToString
        ' Centres the page number on the full page width, not on the margin box.
        X = (ev.PageBounds.Width / 2) - (ev.Graphics.MeasureString(str, printFontPagina).Width) / 2
        ev.Graphics.DrawString(str, printFontPagina, Brushes.Black, X, MaxHeight + printFontPagina.GetHeight(ev.Graphics), New StringFormat())


        yPos = TopMargin
        ' Section 0 occurs only on the first page of a run. It draws the title, allocates the
        ' totals arrays and moves to section 1.
        If Registro.Seccion = 0 Then
            'Titulo del formulario
            yPos = TopMargin + (printFontTitulo.GetHeight(ev.Graphics))
            str = Titulo + " " + Titulo1
            ev.Graphics.DrawString(str, printFontTitulo, Brushes.Black, LeftMargin, yPos, New StringFormat())

            ' A non-blank Titulo1 is drawn a second time, in italics, three italic lines below the
            ' title.
            If Titulo1.Trim > "" Then
                yPos = yPos + (printFontItalic.GetHeight(ev.Graphics) * 3)
                str = Titulo1
                ev.Graphics.DrawString(str, printFontItalic, Brushes.Black, LeftMargin, yPos, New StringFormat())
            End If
            ' Allocates zeroed arrays sized to the detail columns. At least one detail column must
            ' exist for UBound to succeed.
            ReDim Totales(UBound(Detalle.Campos))
            ReDim TotalesMaestro(UBound(Detalle.Campos))
            yPos = TopMargin + m_Titulo

            Registro.Seccion = 1
            For i = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(i).CalculaTotal Then
                    TotalesMaestro(i) = 0
                End If
            Next
        End If

        ' Cabecera de Maestro
        If Maestro.DataViewRef.Count = 0 Then
            ' With no master rows the document ends on this page, which shows only the title and
            ' the page number, and the cursor is reset.
            ev.HasMorePages = False
            Inicializar()
            Exit Sub
        End If

        ' Resumes from the master row saved by the previous page break.
        For i = Registro.MaestroFilaBD To Maestro.DataViewRef.Count - 1
            If Registro.Seccion = 1 Then
                If Maestro.m_InicioCabecera > 0 Then
                    X = Maestro.m_InicioCabecera
                Else
                    X = (UBound(Maestro.Campos) + 1) * printFontBold.GetHeight(ev.Graphics)
                End If

                ' When the whole master header cannot fit, the page breaks before any of it is
                ' drawn. Section 1 makes the next page redraw this master's header.
                If yPos + X > MaxHeight Then
                    Registro.Seccion = 1
                    Registro.MaestroFilaBD = i
                    ev.HasMorePages = True
                    Exit Sub
                End If

                For j = 0 To UBound(Maestro.Campos)
                    yPos = yPos + printFontBold.GetHeight(ev.Graphics)
                    str = Dtext(ev, Maestro.Campos(j).width, Maestro.Campos(j).header_name, printFontBold)
                    ev.Graphics.DrawString(str, printFontBold, Brushes.Black, LeftMargin, yPos, New StringFormat())
                    ' Null or DBNull values print as blank.
                    If IsNothing(Maestro.DataViewRef(i).Item(Maestro.Campos(j).db_name)) OrElse IsDBNull(Maestro.DataViewRef(i).Item(Maestro.Campos(j).db_name)) Then
                        str = ""
                    Else
                        If Not IsNothing(Maestro.Campos(j).DataTableField) Then
                            ' DataView.Find needs the view sorted on the key column, so the lookup
                            ' view is sorted by fieldValueName before searching for the master
                            ' value.
                            Dim DataView1 As DataView = Maestro.Campos(j).DataTableField.DefaultView
                            DataView1.Sort = Maestro.Campos(j).fieldValueName
                            Dim row = DataView1.Find(Maestro.DataViewRef.Item(i).Item(Maestro.Campos(j).db_name))
                            If row >= 0 Then
                                str = DataView1.Item(row).Item(Maestro.Campos(j).fieldDisplayName).ToString.Trim

                            Else
                                str = ""
                            End If
                        Else
                            str = DTextoFormateado(Maestro.DataViewRef(i).Item(Maestro.Campos(j).db_name), UCase(Maestro.Campos(j).format))
                        End If
                    End If
                    ' The label is clipped to the field width, and the value starts at that same
                    ' width. Master fields are stacked one per line rather than laid out in
                    ' columns.
                    ev.Graphics.DrawString(str, printFont, Brushes.Black, LeftMargin + Maestro.Campos(j).width, yPos, New StringFormat())
                Next

                If Maestro.m_InicioCabecera > 0 Then
                    yPos = yPos + Maestro.m_InicioCabecera
                Else
                    yPos = yPos + printFontHeader.GetHeight(ev.Graphics)
                End If

                ' Inicializar los totales a Cero
                Registro.Seccion = 2
                Registro.DetalleFilaBD = 0
                ' Limits the detail view to this master's rows with an expression of the form
                ' DetailField=value, where the value's ToString is inserted without quotes. For
                ' example, a value of 7 gives "IdDetalle=7".
                Detalle.DataViewRef.RowFilter = Maestro.NombreCampoRelacionDetalle + "=" + Maestro.DataViewRef(i).Item(Maestro.NombreCampoRelacionMaestro).ToString
                ' Captured for the per-master queries made when subtotals are printed.
                ID_usuario = Maestro.DataViewRef(i).Item(Maestro.NombreCampoRelacionMaestro)
                If Detalle.Sort > "" Then Detalle.DataViewRef.Sort = Detalle.Sort
                ' Each master starts its first subtotal block from zero.
                For x = 0 To UBound(Detalle.Campos)
                    Totales(x) = 0
                Next
            End If

            ' Cabecera de Detalle
            If Registro.Seccion = 2 Then
                ' Two header-font lines must fit before the detail headers are drawn. Otherwise
                ' the break keeps section 2, so the master header is not repeated.
                X = printFontHeader.GetHeight(ev.Graphics) * 2
                If yPos + X > MaxHeight Then
                    Registro.MaestroFilaBD = i
                    Registro.Seccion = 2
                    ev.HasMorePages = True
                    Exit Sub
                End If
                H2 = 0
                yPos = yPos + printFontHeader.GetHeight(ev.Graphics)

                For j = 0 To UBound(Detalle.Campos)
                    If Detalle.Campos(j).Visible Then
                        ' With ImprimirDetalles off, only headers at index 4 and above are drawn.
                        ' H2 still advances for every visible column, so the drawn headers keep
                        ' their positions.
                        If (Not ImprimirDetalles And j >= 4) Or (ImprimirDetalles) Then
                            str = Dtext(ev, Detalle.Campos(j).width, Detalle.Campos(j).header_name, printFontHeader)
                            ev.Graphics.DrawString(str, printFontHeader, Brushes.Black, LeftMargin + H2, yPos, New StringFormat())
                        End If
                        H2 = H2 + Detalle.Campos(j).width
                    End If
                Next

                '------------------------------------------------------------------------------------------------------
                '       Detalles propiamente dichos
                '------------------------------------------------------------------------------------------------------
                For j = Registro.DetalleFilaBD To Detalle.DataViewRef.Count - 1

                    ' Space for the row line plus its subtotal block is reserved so a row is not
                    ' printed where its subtotal line cannot follow.
                    X = printFont.GetHeight(ev.Graphics) + printFontBold.GetHeight(ev.Graphics) * 3
                    ' On a break inside the details, j is saved so the next page resumes at this
                    ' row under fresh column headers.
                    If yPos + X > MaxHeight Then
                        Registro.Seccion = 2
                        Registro.MaestroFilaBD = i
                        Registro.DetalleFilaBD = j
                        ev.HasMorePages = True
                        Exit Sub
                    End If
                    ' Decides whether this row is drawn and summed. Without RegistroMayorCero
                    ' every row qualifies.
                    EncontradoValores = False
                    If RegistroMayorCero Then
                        For k = 0 To UBound(Detalle.Campos)
                            If Detalle.Campos(k).CalculaTotal Then
                                H3 = DNum(Detalle.DataViewRef.Item(j).Item(Detalle.Campos(k).db_name), UCase(Detalle.Campos(k).format))
                                If H3 > 0 Then
                                    EncontradoValores = True
                                    Exit For
                                End If
                            End If
                        Next
                    Else
                        EncontradoValores = True
                    End If

                    If EncontradoValores Then
                        H2 = 0  'Acumulador Horizontal (Columnas)


                        ' The row advances the vertical position only when detail lines are drawn.
                        If ImprimirDetalles Then yPos = yPos + printFont.GetHeight(ev.Graphics)
                        For k = 0 To UBound(Detalle.Campos)
                            If ImprimirDetalles Then
                                If Detalle.Campos(k).Visible Then
                                    If IsNothing(Detalle.DataViewRef.Item(j).Item(Detalle.Campos(k).db_name)) OrElse IsDBNull(Detalle.DataViewRef.Item(j).Item(Detalle.Campos(k).db_name)) Then
                                        str = ""
                                    Else
                                        If Not IsNothing(Detalle.Campos(k).DataTableField) Then
                                            ' A column with a lookup table prints the associated
                                            ' display text instead of the raw value.
                                            str = DValorAsociado(j, k)
                                        Else
                                            str = DTextoFormateado(Detalle.DataViewRef.Item(j).Item(Detalle.Campos(k).db_name), UCase(Detalle.Campos(k).format))
                                        End If

                                    End If
                                    ' Each cell is clipped to its column width by Dtext before
                                    ' drawing.
                                    ev.Graphics.DrawString(Dtext(ev, Detalle.Campos(k).width, str, printFont), printFont, Brushes.Black, LeftMargin + H2, yPos, New StringFormat())
                                    H2 = H2 + Detalle.Campos(k).width
                                End If
                            End If
                            ' Summing happens for every qualifying row, even for hidden columns
                            ' and when detail lines are not drawn.
                            If Detalle.Campos(k).CalculaTotal Then
                                H3 = DNum(Detalle.DataViewRef.Item(j).Item(Detalle.Campos(k).db_name), UCase(Detalle.Campos(k).format))
                                Totales(k) = Totales(k) + H3
                            End If
                        Next

                    End If

                    ' condiciones de cierre
                    Select Case TipoCierre
                        Case 0
                            ' En un solo bloque
                            If j = Detalle.DataViewRef.Count - 1 Then
                                ' Single-block mode: one subtotal after the master's last detail
                                ' row, labelled with the full report period.
                                ImprimirResultadosRegMaestro(yPos, ev, i, j, MaxHeight, LeftMargin, Fecha_desde, Fecha_hasta)
                            End If

                        Case 1 ' Cesion Semanal
                            ' Weekly mode needs a Fecha column and rows in date order, for example
                            ' through Detalle.Sort. (7 - DayOfWeek) Mod 7 reaches the week's
                            ' Sunday: a Wednesday (3) adds 4 days, and a Sunday (0) adds 0.
                            Dim fechaX As Date = Detalle.DataViewRef(j).Item("Fecha")
                            ' Weekly blocks run Monday to Sunday. The last row, or a row whose
                            ' next row falls in a later week, also closes a block.
                            If fechaX.DayOfWeek = DayOfWeek.Sunday _
                            OrElse j = Detalle.DataViewRef.Count - 1 _
                            OrElse CDate(Detalle.DataViewRef(j + 1).Item("Fecha")).Date > fechaX.Date.AddDays((7 - CInt(fechaX.DayOfWeek)) Mod 7) Then

                                ' Walks back one day at a time to the Monday that starts the row's
                                ' week. For a Thursday this takes three steps.
                                Dim tmpFechaD As Date = fechaX
                                Do Until tmpFechaD.DayOfWeek = DayOfWeek.Monday
                                    tmpFechaD = DateSerial(tmpFechaD.Year, tmpFechaD.Month, tmpFechaD.Day - 1)
                                Loop
                                ' The label start never precedes the report start, so a first
                                ' partial week begins at Fecha_desde.
                                If tmpFechaD < Fecha_desde Then tmpFechaD = Fecha_desde
                                ' The label ends at the closing row's date, which is the Sunday
                                ' only if a row falls on that day.
                                ImprimirResultadosRegMaestro(yPos, ev, i, j, MaxHeight, LeftMargin, tmpFechaD, fechaX)
                                ' Totales restarts after each weekly close. The closed values are
                                ' already added to TotalesMaestro.
                                For k = 0 To UBound(Detalle.Campos)
                                    Totales(k) = 0  ' Inicializa Nuevamente los Totales.
                                Next
                            End If
                        Case 2
                            ' Cesion Mensual
                            Dim fechaX As Date = Detalle.DataViewRef(j).Item("Fecha")
                            ' Number of days in the row's month, used both to detect the month's
                            ' last day and as the label end.
                            Dim diasM As Integer = DateTime.DaysInMonth(fechaX.Year, fechaX.Month)
                            ' Subtotals close on a row dated the last day of its month, on the last
                            ' row, or when the next row falls in a later month.
                            If fechaX.Day = diasM _
                            OrElse j = Detalle.DataViewRef.Count - 1 _
                            OrElse CDate(Detalle.DataViewRef(j + 1).Item("Fecha")).Date > DateSerial(fechaX.Year, fechaX.Month, diasM) Then
                                Dim tmpFechaD As Date
                                ' The label starts on the 1st of the month, or on Fecha_desde when
                                ' that falls later in the same month. For example, a period
                                ' starting on the 15th labels its first month from the 15th.
                                If (Fecha_desde < DateSerial(fechaX.Year, fechaX.Month, 1)) Then
                                    tmpFechaD = DateSerial(fechaX.Year, fechaX.Month, 1)
                                Else
                                    tmpFechaD = Fecha_desde
                                End If
                                ' The label end is always the month's last day, whatever the date
                                ' of the closing row.
                                ImprimirResultadosRegMaestro(yPos, ev, i, j, MaxHeight, LeftMargin, tmpFechaD, DateSerial(fechaX.Year, fechaX.Month, diasM))
                                For k = 0 To UBound(Detalle.Campos)
                                    Totales(k) = 0  ' Inicializa Nuevamente los Totales.
                                Next
                            End If

                    End Select
                Next

                ' With one master per page, the next call starts at the following master in
                ' section 1. After the last master, that call skips the loop and draws only the
                ' grand totals.
                If Maestro.RegistroPorPagina Then
                    'Forzar un salto de pagina
                    Registro.Seccion = 1 ' Repetir cabecera
                    Registro.MaestroFilaBD = i + 1
                    Registro.DetalleFilaBD = j
                    ev.HasMorePages = True
                    Exit Sub
                End If
                yPos = yPos + Maestro.m_FinalCabecera
                Registro.Seccion = 1
            End If
        Next

        'Totales generales
        Dim IMRG As Boolean = False
        ' The grand-total block is drawn only when at least one column is totalled.
        For k = 0 To UBound(Detalle.Campos)
            If Detalle.Campos(k).CalculaTotal Then
                IMRG = True
                Exit For
            End If
        Next
        If IMRG Then
            yPos = yPos + printFontBold.GetHeight(ev.Graphics)
            X = printFontBold.GetHeight(ev.Graphics) * 3
            ' If the grand totals do not fit, section 3 defers them. The saved master index is
            ' past the last row, so the next page skips the loop and prints only the totals.
            If yPos + X > MaxHeight Then
                Registro.Seccion = 3
                Registro.MaestroFilaBD = i
                Registro.DetalleFilaBD = j
                ev.HasMorePages = True
                Exit Sub
            End If

            yPos = yPos + printFontHeader.GetHeight(ev.Graphics)
            H2 = 0
            For k = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(k).Visible Then
                    If Detalle.Campos(k).CalculaTotal Then
                        ' Headers are repeated only above totalled columns, positioned by the
                        ' accumulated widths of visible columns.
                        str = Dtext(ev, Detalle.Campos(k).width, Detalle.Campos(k).header_name, printFontHeader)
                        ev.Graphics.DrawString(str, printFontHeader, Brushes.Black, LeftMargin + H2, yPos, New StringFormat())
                    End If
                    H2 = H2 + Detalle.Campos(k).width
                End If
            Next

            yPos = yPos + (2 * printFontHeader.GetHeight(ev.Graphics))
            H2 = 0
            ' Ensures the label is drawn once, before the first visible totalled column.
            Dim TotInd As Boolean = 0
            For k = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(k).Visible Then
                    If Detalle.Campos(k).CalculaTotal Then
                        If TotInd = False Then
                            ' The label occupies the 100 units immediately to the left of the
                            ' first visible totalled column.
                            str = Dtext(ev, 100, "Totales:", printFontBold)
                            ev.Graphics.DrawString(str, printFontBold, Brushes.Black, LeftMargin + H2 - 100, yPos, New StringFormat())
                            TotInd = True
                        End If
                        ' Shows the sum of the printed subtotals, so columns with formulas total
                        ' their formula results, not the raw sums.
                        str = DTextoFormateadoTotales(TotalesMaestro(k), UCase(Detalle.Campos(k).format))
                        str = Dtext(ev, Detalle.Campos(k).width, str, printFontBold)
                        ev.Graphics.DrawString(str, printFontBold, Brushes.Black, LeftMargin + H2, yPos, New StringFormat())
                    End If
                    H2 = H2 + Detalle.Campos(k).width
                End If
            Next

        End If

        ' Ending resets the cursor and page count, so a later render of the same document, such as
        ' printing from the preview, starts again at page one.
        ev.HasMorePages = False
        Inicializar()


    End Sub
    ''' <summary>
    ''' Prints one subtotal line and adds this block into TotalesMaestro. yPos is passed ByRef, so
    ''' the caller continues below the line. cntROW and cntROW1 are the master and detail indices
    ''' saved if the line does not fit.
    ''' </summary>
    Private Sub ImprimirResultadosRegMaestro(ByRef yPos, ByRef ev, ByRef cntROW, ByRef cntROW1, ByRef MaxHeight, ByRef LeftMargin, ByVal FechaDesdeTemp, ByVal FechaHastaTemp)
        Dim a, b
        Dim c = False
        Dim ResultadoFormula As Double
        For k = 0 To UBound(Detalle.Campos)
            If Detalle.Campos(k).CalculaTotal Then
                c = True : Exit For
            End If
        Next
        If c Then
            ' Leaves two bold lines of space above the subtotal line, then needs one more bold
            ' line to draw it.
            yPos += (2 * printFontBold.GetHeight(ev.Graphics))
            b = printFontBold.GetHeight(ev.Graphics)
            If yPos + b > MaxHeight Then
                Registro.Seccion = 2
                Registro.MaestroFilaBD = cntROW
                Registro.DetalleFilaBD = cntROW1
                ev.HasMorePages = True
                Exit Sub
            End If
            ' A new evaluator is filled for each subtotal. Every totalled column's current sum is
            ' registered under its header_name, so formulas refer to other columns by header text.
            Dim ArbolX As New C_CompiladorEx
            For k = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(k).CalculaTotal Then
                    ArbolX.Add(Detalle.Campos(k).header_name, Totales(k))
                End If
            Next

            Dim Dias As Object = 0
            ' Opens a connection for each subtotal. The queries use the current master's
            ' ID_usuario and the full report period, not the dates of this block.
            Using _Conn As New OleDb.OleDbConnection(M_resultados.CadenaConexionBD)
                _Conn.Open()
                Dias = M_resultados.DevuelveHorasContratoPeriodo_(_Conn, ID_usuario, Fecha_desde, Fecha_hasta)
                ArbolX.Add("_HORASCONTRATO", Dias)
                ArbolX.Add("PRECIOA", M_resultados.DevuelvePrecio_(_Conn, ID_usuario, "precioA"))
                ArbolX.Add("PRECIOB", M_resultados.DevuelvePrecio_(_Conn, ID_usuario, "precioB"))
                ArbolX.Add("PRECIOC", M_resultados.DevuelvePrecio_(_Conn, ID_usuario, "precioC"))
                ArbolX.Add("PRECIOD", M_resultados.DevuelvePrecio_(_Conn, ID_usuario, "precioD"))
            End Using
            Dim DiasMes As Integer
            ' Days in the month of Fecha_desde, exposed to formulas as _DIASMES.
            DiasMes = DateTime.DaysInMonth(Fecha_desde.Year, Fecha_desde.Month)
            ' _MES is 1 when M_resultados.MesCompleto accepts the report period, otherwise 0.
            If M_resultados.MesCompleto(Fecha_desde, Fecha_hasta) Then
                ArbolX.Add("_MES", 1)
            Else
                ArbolX.Add("_MES", 0)
            End If
            ArbolX.Add("_DIASMES", DiasMes)

            Dim H2 = 0  'Accumulador horizontal (Columnas)
            Dim Temp As Boolean = False
            ' Imprimir el encabezado
            For k = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(k).CalculaTotal Then
                    If Temp = False Then
                        ' The block's date range is drawn once, in the 180 units left of the first
                        ' totalled column, in the form "Subtotal dd/MM/yy-dd/MM/yy:".
                        a = Dtext(ev, 180, "Subtotal " + Format(FechaDesdeTemp, "dd/MM/yy") + "-" + Format(FechaHastaTemp, "dd/MM/yy") + ":", printFontBold)
                        ev.Graphics.DrawString(a, printFontBold, Brushes.Black, LeftMargin + H2 - 180, yPos, New StringFormat())
                        Temp = True
                    End If
                    Dim _EncontradoError As Boolean = False
                    ' Formulas run in column order, and each result is re-registered under its
                    ' header. A later column's formula therefore sees earlier formula results
                    ' rather than raw sums.
                    If Detalle.Campos(k).Formula_Cierre > "" Then
                        ' Calcula el Valor mediante formula
                        Try
                            ' The formula is upper-cased before evaluation. A False return keeps
                            ' the summed value but prints ERROR, while an exception zeroes the
                            ' value.
                            If ArbolX.CalculaDouble(UCase(Detalle.Campos(k).Formula_Cierre), ResultadoFormula) Then
                                Totales(k) = ResultadoFormula
                                ArbolX.Add(Detalle.Campos(k).header_name, Totales(k))
                            Else
                                _EncontradoError = True
                            End If
                        Catch ex As Exception
                            Totales(k) = 0
                            _EncontradoError = True
                        End Try
                    End If
                    If Detalle.Campos(k).Visible Then
                        If _EncontradoError Then
                            a = Dtext(ev, Detalle.Campos(k).width, "ERROR", printFontBold)
                        Else
                            a = Dtext(ev, Detalle.Campos(k).width, DTextoFormateadoTotales(Totales(k), UCase(Detalle.Campos(k).format)), printFontBold)
                        End If

                        ev.Graphics.DrawString(a, printFontBold, Brushes.Black, LeftMargin + H2, yPos, New StringFormat())
                    End If
                End If
                ' Visible columns advance the horizontal position whether or not they are
                ' totalled, keeping subtotals under their columns.
                If Detalle.Campos(k).Visible Then H2 = H2 + Detalle.Campos(k).width
                ' Every column is accumulated. Columns that are not totalled carry zero, because
                ' nothing is summed into them.
                TotalesMaestro(k) += Totales(k)

            Next
        End If
        ' Advances one bold line after the block, even when no column is totalled.
        yPos += printFontBold.GetHeight(ev.Graphics)

    End Sub
    ''' <summary>
    ''' Returns an empty string on success or the exception message on failure. Shown code shows the
    ''' preview without blocking, so the return value reports setup only.
    ''' </summary>
    Public Function VisualizarDocumento() As String
        Try
            printFontTitulo = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
            printFontHeader = New Font("Arial", 8, FontStyle.Bold Or FontStyle.Underline)
            printFont = New Font("Arial", 8)
            printFontBold = New Font("Arial", 8, FontStyle.Bold)
            printFontTotales = New Font("Arial", 8, FontStyle.Bold)
            printFontPagina = New Font("Arial", 8)
            printFontItalic = New Font("Arial", 8, FontStyle.Italic)

            If Not Maestro.RegistroPorPagina Then Maestro.RegistroPorPagina = False

            ' The master rows are read through the table's DefaultView, with the optional sort
            ' applied before printing.
            Maestro.DataViewRef = Maestro.DataTableRef.DefaultView
            If Maestro.Sort > "" Then Maestro.DataViewRef.Sort = Maestro.Sort

            PrintDocumentRef.DefaultPageSettings = pageSettings
            PrintDocumentRef.PrinterSettings = printerSettings
            ' The detail view gets its RowFilter per master during printing.
            Detalle.DataViewRef = Detalle.DataTableRef.DefaultView
            ' The cursor must start at section 0 so the first page draws the title and allocates
            ' the totals arrays.
            Inicializar()

            AddHandler PrintDocumentRef.PrintPage, AddressOf PrintDocumentRef_PrintPage

            PrintPreviewDialogRef.Document = PrintDocumentRef
            PrintPreviewDialogRef.FindForm.WindowState = FormWindowState.Maximized
            PrintPreviewDialogRef.FindForm.Text = TituloFormulario
            PrintPreviewDialogRef.PrintPreviewControl.Dock = DockStyle.Fill
            PrintPreviewDialogRef.PrintPreviewControl.Zoom = 1
            ' Shows the preview non-modally, owned by Form1. Rendering then drives the PrintPage
            ' handler.
            PrintPreviewDialogRef.Show(Form1)
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Seccion values: 0 means the title is pending, 1 the next master header, 2 column headers and
    ''' detail rows, and 3 only the grand totals.
    ''' </summary>
    Private Structure Registro_
        Dim Seccion As Integer
        Dim pageCount As Integer
        Dim MaestroFilaBD As Integer
        Dim DetalleFilaBD As Integer
    End Structure

    ''' <summary>
    ''' Puts the cursor back to the first page, the title section and the first master and detail
    ''' rows.
    ''' </summary>
    Private Sub Inicializar()
        Registro.pageCount = 0
        Registro.Seccion = 0
        Registro.MaestroFilaBD = 0
        Registro.DetalleFilaBD = 0
    End Sub

    ''' <summary>
    ''' Drops characters from the end until the measured text fits the width. For example, a
    ''' 10-character header measuring 120 units in a 100-unit column loses trailing characters until
    ''' it measures 100 or less.
    ''' </summary>
    Private Function Dtext(ByRef ev, ByVal width, ByVal Texto, ByRef fuente) As String
        Dim tmpSizeF As SizeF
        tmpSizeF = ev.Graphics.MeasureString(Texto.ToString.Trim, fuente)
        Do While tmpSizeF.Width > width
            Texto = Mid(Texto, 1, Len(Texto) - 1)
            tmpSizeF = ev.Graphics.MeasureString(Texto, fuente)
        Loop
        Return Texto
    End Function

    ''' <summary>
    ''' Formats a cell by its upper-cased format key. BOOLEAN prints SI for True and blank
    ''' otherwise, and DATE and DATETIME use day-first patterns. Any other key prints the trimmed
    ''' text, and any conversion failure prints ERR.
    ''' </summary>
    Public Function DTextoFormateado(ByVal Campo, ByVal Formato) As String
        Dim Valor As String = ""
        Try
            Select Case Formato
                Case "TEXT"
                    Valor = Campo.ToString.Trim
                Case "BOOLEAN"
                    If Campo = True Then
                        Valor = "SI"
                    Else
                        Valor = ""
                    End If

                Case "DATE"
                    Valor = Format(Campo, "dd/MM/yy")

                Case "DATETIME"
                    Valor = Format(Campo, "dd/MM/yy HH:mm:ss")

                Case Else
                    Valor = Campo.ToString.Trim
            End Select
            Return Valor
        Catch
            Return "ERR"

        End Try
    End Function
    ''' <summary>
    ''' Formats a total. TEXT_NUMERICO prints whole values as they are and fractions with two
    ''' decimals, so 3 prints as 3 and 2.5 as 2.50. TEXT_EURO appends the euro sign. Failures print
    ''' ERR.
    ''' </summary>
    Public Function DTextoFormateadoTotales(ByVal Campo, ByVal Formato) As String
        Dim Valor As String = ""
        Try
            Select Case Formato
                Case "TEXT_NUMERICO"
                    If CSng(Campo.ToString()) Mod 1 = 0 Then
                        Valor = Campo.ToString
                    Else
                        Valor = Format(CSng(Campo.ToString), "0.00")
                    End If
                Case "TEXT_TIEMPO"
                    Dim Horas, Minutos
                    ' Totals for TEXT_TIEMPO are minutes. For example, 135 splits into 2 hours and
                    ' 15 minutes and prints as 002:15.
                    Horas = Int(Campo / 60)             '(hay que tener cuidado al cambiar Long por Single o marc de tipo Null)
                    Minutos = Campo - (Horas * 60)
                    Valor = Format(Horas, "000") + ":" + Format(Minutos, "00")

                Case "TEXT_EURO"
                    Valor = Format(Campo, "0.00 €")

                Case Else
                    Valor = Campo.ToString.Trim
            End Select
            Return Valor
        Catch
            Return "ERR"

        End Try
    End Function

    ''' <summary>
    ''' Turns a cell into the number that is summed. Formats other than the three handled keys give
    ''' 0, so a totalled column needs one of them. Any parse failure also gives 0.
    ''' </summary>
    Public Function DNum(ByVal Campo, ByVal Formato) As Single
        Try
            Select Case Formato
                Case "TEXT_NUMERICO"
                    Return CSng(Campo)
                Case "TEXT_TIEMPO"
                    Dim result
                    result = Split(Campo, ":")
                    ' A time of 2:15 becomes 2 * 60 + 15 = 135 minutes, matching the minute totals
                    ' formatted by DTextoFormateadoTotales.
                    Return CSng(result(0)) * 60 + CSng(result(1))

                Case "TEXT_EURO"
                    ' Drops the last two characters, a space and the currency sign in the form
                    ' produced by TEXT_EURO, before converting.
                    Return CSng(Mid(Campo, 1, Len(Campo) - 2))

            End Select
            Return 0
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Returns the display text linked to a detail cell through its lookup table. It sorts the
    ''' lookup view by fieldValueName so Find can search it, and returns blank when no row matches.
    ''' </summary>
    Private Function DValorAsociado(ByVal Row, ByVal Col) As String
        If IsNothing(Detalle.Campos(Col).DataTableField) Then Return ""
        Dim Valor As String = ""
        Dim DataView1 = Detalle.Campos(Col).DataTableField.DefaultView
        DataView1.Sort = Detalle.Campos(Col).fieldValueName
        Dim DVrow = DataView1.Find(Detalle.DataViewRef.Item(Row).Item(Detalle.Campos(Col).db_name))
        If DVrow >= 0 Then _
        Valor = DataView1.Item(DVrow).Item(Detalle.Campos(Col).fieldDisplayName).ToString.Trim
        Return Valor
    End Function
End Class
