' Prints a master-detail report through a PrintDocument shown in a print preview window. For each
' row of the master view it draws the master fields as label and value lines. It then draws the
' detail rows filtered to that master, keeps running column totals, and closes subtotal lines per
' master, per week or per month, with a grand total at the end. Callers fill Maestro and Detalle
' with add_campo, set the tables, dates, TipoCierre and settings, then call VisualizarDocumento,
' which builds fonts and views, resets the cursor and hooks PrintPage. The PrintPage handler runs
' once per page and resumes from the Registro cursor; when space runs out it saves the cursor,
' sets HasMorePages and returns.
Imports System.Drawing.Printing

Public Class PrinterProduccionTotales
    ''' <summary>
    ''' Holds the relation-key value of the master row whose detail was last entered.
    ''' ImprimirResultadosRegMaestro reads it for its database lookups.
    ''' </summary>
    Private ID_usuario

    Public Maestro As Maestro_
    Public Fecha_desde As Date
    Public Fecha_hasta As Date
    ''' <summary>
    ''' Chooses when subtotal lines are printed in the detail loop: 0 after the last detail row of a
    ''' master, 1 at each Sunday row or last row, and 2 at each month end. Any other value prints no
    ''' subtotal lines while detail sums still accumulate in Totales.
    ''' </summary>
    Public TipoCierre As Byte = 0
    Public Detalle As Detalle_

    ''' <summary>
    ''' Running sums for the current subtotal period, indexed like Detalle.Campos. They are sized on
    ''' the first page, zeroed when a master row starts, and zeroed again after each weekly or
    ''' monthly subtotal.
    ''' </summary>
    Public Totales As Single()
    ''' <summary>
    ''' Grand totals per detail column. ImprimirResultadosRegMaestro adds Totales into them after
    ''' each subtotal, and they are printed once after the last master row.
    ''' </summary>
    Public TotalesMaestro() As Single
    ''' <summary>
    ''' When False, detail rows are summed but not drawn. The detail header then draws only visible
    ''' columns from index 4 on, still advancing x for the earlier visible ones.
    ''' </summary>
    Public ImprimirDetalles As Boolean = True
    ''' <summary>
    ''' Offset below the top margin where the body starts on the first page, whatever height the
    ''' title lines actually took.
    ''' </summary>
    Public m_Titulo As Integer
    Public Titulo As String = ""
    Public Titulo1 As String = ""
    Public TituloFormulario As String = ""

    'Detección de fin de Maestro y Detalle para imprimir totales
    Public RegistroMayorCero As Boolean = False 'variable de control para imprimir solo Detalle con Valores Mayores que cero
    'Region "Estructuras de definición de datos a imprimir"

    Public Structure Maestro_
        Public DataTableRef As DataTable
        ''' <summary>
        ''' Set from DataTableRef.DefaultView in VisualizarDocumento, so paging runs over the
        ''' table's shared default view.
        ''' </summary>
        Public DataViewRef As DataView


        Public Campos() As Campos_ 'un campo por cada campo maestro

        ''' <summary>
        ''' The detail RowFilter is built as NombreCampoRelacionDetalle, "=", then this master
        ''' column's value as plain text with no quotes, for example "IdUsuario=5".
        ''' </summary>
        Public NombreCampoRelacionMaestro As String
        Public NombreCampoRelacionDetalle As String
        Public Sort As String 'Ordenación del Maestro
        ''' <summary>
        ''' When True, each master row finishes its page and the next master row starts on a fresh
        ''' page.
        ''' </summary>
        Public RegistroPorPagina As Boolean
        ''' <summary>
        ''' Above zero, this is both the space required before a master header and the gap added
        ''' after it. Otherwise the requirement is master field count times the bold line height,
        ''' and the gap is one header-font line.
        ''' </summary>
        Public m_InicioCabecera As Integer
        Public m_Detalle As Integer
        ''' <summary>
        ''' Extra vertical gap added after a master's detail block when the next master continues on
        ''' the same page.
        ''' </summary>
        Public m_FinalCabecera As Integer
        ''' <summary>
        ''' Appends one master field; the array grows by one each call, so call order is printed
        ''' line order. When Campos is Nothing, the first call creates element 0.
        ''' </summary>
        Public Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, Optional ByVal format = "", Optional ByVal Align = 0)
            Dim c = 0
            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                c = UBound(Campos) + 1
                ReDim Preserve Campos(c)
            End If
            Campos(c).db_name = db_name
            Campos(c).header_name = header_name
            Campos(c).width = width
            Campos(c).DataTableField = Nothing
            Campos(c).fieldDisplayName = ""
            Campos(c).fieldValueName = ""
            Campos(c).format = format
            Campos(c).align = Align
            Campos(c).CalculaTotal = False
        End Sub
        ''' <summary>
        ''' Lookup overload: the db_name value is found in dataTableField by the fieldValueName
        ''' column, and the fieldDisplayName column is printed instead.
        ''' </summary>
        Public Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, ByRef dataTableField, ByVal fieldDisplayName, ByVal fieldValueName)
            Dim c = 0
            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                c = UBound(Campos) + 1
                ReDim Preserve Campos(c)
            End If
            Campos(c).db_name = db_name
            Campos(c).header_name = header_name
            Campos(c).width = width
            Campos(c).DataTableField = dataTableField
            Campos(c).fieldDisplayName = fieldDisplayName
            Campos(c).fieldValueName = fieldValueName
            Campos(c).format = ""
            Campos(c).align = 0
            Campos(c).CalculaTotal = False
        End Sub
    End Structure

    Public Structure Detalle_
        Public DataTableRef As DataTable
        Public DataViewRef As DataView
        Public Sort As String
        Public Campos() As Campos_
        ''' <summary>
        ''' Appends a detail column with a lookup table, a totals flag, a closing formula and
        ''' visibility. Format stays empty, so DNum returns 0 for this column's values.
        ''' </summary>
        Public Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, ByRef dataTableField, ByVal fieldDisplayName, ByVal fieldValueName, ByVal CalculaTotal, ByVal Formula_cierre, ByVal Visible)
            Dim c = 0
            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                c = UBound(Campos) + 1
                ReDim Preserve Campos(c)
            End If
            Campos(c).db_name = db_name
            Campos(c).header_name = header_name
            Campos(c).width = width
            Campos(c).DataTableField = dataTableField
            Campos(c).fieldDisplayName = fieldDisplayName
            Campos(c).fieldValueName = fieldValueName
            Campos(c).format = ""
            Campos(c).align = 0
            Campos(c).CalculaTotal = CalculaTotal
            Campos(c).Formula_Cierre = Formula_cierre
            Campos(c).Visible = Visible
        End Sub
        ''' <summary>
        ''' Appends a plain detail column; by default it is visible, with no total and no formula. A
        ''' non-empty Formula_cierre replaces the column's subtotal with the formula result.
        ''' </summary>
        Public Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, Optional ByVal format = "", Optional ByVal Align = 0, Optional ByVal CalculaTotal = False, Optional ByVal Formula_cierre = "", Optional ByVal Visible = True)
            Dim c = 0
            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                c = UBound(Campos) + 1
                ReDim Preserve Campos(c)
            End If
            Campos(c).db_name = db_name
            Campos(c).header_name = header_name
            Campos(c).width = width
            Campos(c).DataTableField = Nothing
            Campos(c).fieldDisplayName = ""
            Campos(c).fieldValueName = ""
            Campos(c).format = format
            Campos(c).align = Align
            Campos(c).CalculaTotal = CalculaTotal
            Campos(c).Formula_Cierre = Formula_cierre
            Campos(c).Visible = Visible
        End Sub
    End Structure

    ''' <summary>
    ''' Describes one field, shared by master and detail. For detail columns, width is both the
    ''' truncation limit and the x advance. For master fields, width is the x offset of the value
    ''' from its label.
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
        Public Formula_Cierre As String
        Public Visible As Boolean
    End Structure

    'EndRegion
    Public pageSettings
    ''' <summary>
    ''' Both setting objects are assigned to the PrintDocument in VisualizarDocumento, so they must
    ''' be set before that call.
    ''' </summary>
    Public printerSettings

    ''' <summary>
    ''' Cursor kept between PrintPage calls. Seccion 0 means the title is not yet printed, 1 means
    ''' the next master header is due, and 2 means printing is inside master MaestroFilaBD from
    ''' detail row DetalleFilaBD. Seccion 3 makes the main loop skip its body, so the next page goes
    ''' straight to the grand total.
    ''' </summary>
    Private Structure Registro_
        Public Seccion As Integer
        Public pageCount As Integer
        Public MaestroFilaBD As Integer
        Public DetalleFilaBD As Integer
    End Structure

    Dim Registro As Registro_
    ''' <summary>
    ''' Created once with the instance; VisualizarDocumento attaches the page handler and hands the
    ''' document to the preview.
    ''' </summary>
    Private PrintDocumentRef As New PrintDocument
    Private PrintPreviewDialogRef As New PrintPreviewDialog

    ''' <summary>
    ''' Draws one page by resuming from Registro. Each stage first checks that its height fits above
    ''' MaxHeight; if not, it stores section and rows, sets HasMorePages and returns. The stages are
    ''' title, master header, detail header, detail rows, subtotals and grand total. The next call
    ''' continues from that point, so per-page state lives in fields and not in locals.
    ''' </summary>
    Private Sub PrintDocumentRef_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim yPos As Single = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim TEMPLeftMargin As Single = 0
        Dim TEMPYPos As Single = 0
        Dim pos2 As Single = 0
        Dim texto As String
        Dim topMargin As Single = ev.MarginBounds.Top
        yPos = ev.MarginBounds.Top
        Dim cntROW As Object = 0
        Dim cntROW1 As Object = 0
        ' Incremented before drawing, so the first page shows 1; Inicializar zeroes it when the
        ' document ends.
        Registro.pageCount += 1


        'variable utilizada para definir la franja inferior donde se visualizará la página actual
        Dim MaxHeight = ev.MarginBounds.Bottom - printFontPagina.GetHeight(ev.Graphics) * 2
        Dim c As Object
        'Imprimir Página
        '-----------------------------------------------------------------------------------
        texto = "Página " & Registro.pageCount.ToString
        ' Centred on the full page width, not the margins: with a page 850 wide and text 40 wide,
        ' pos2 = 425 - 20 = 405. The text sits one page-font line below MaxHeight, inside the
        ' footer band.
        pos2 = ev.PageBounds.Width / 2 - ev.Graphics.MeasureString(texto, printFontPagina).Width / 2
        ev.Graphics.DrawString(texto, printFontPagina, System.Drawing.Brushes.Black, pos2, (MaxHeight + printFontPagina.GetHeight(ev.Graphics)), New StringFormat)
        '================================================================================================#
        '==============CABECERA PERIODO==(INIC)==========================================================#
        '================================================================================================#
        If Registro.Seccion = 0 Then
            ' Only runs on the first page; the title line joins Titulo and Titulo1.
            yPos += printFontTitulo.GetHeight(ev.Graphics)
            texto = Titulo + " " + Titulo1
            ev.Graphics.DrawString(texto, printFontTitulo, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
            ' Any non-blank Titulo1 is also drawn again in italics three italic lines lower.
            If Titulo1.Trim > "" Then
                yPos += printFontItalic.GetHeight(ev.Graphics) * 3
                texto = Titulo1
                ev.Graphics.DrawString(texto, printFontItalic, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
            End If
            'inicializar totales
            ReDim Totales(UBound(Detalle.Campos))
            ' Both arrays are sized from Detalle.Campos, so detail columns must exist before
            ' printing starts.
            ReDim Me.TotalesMaestro(UBound(Detalle.Campos))
            ' The body starts at a fixed offset, m_Titulo, rather than below the measured title
            ' lines.
            yPos = topMargin + m_Titulo
            Registro.Seccion = 1

            For c = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(c).CalculaTotal Then
                    TotalesMaestro(c) = 0
                End If
            Next

        End If
        '================================================================================================#
        '==============CABECERA PERIODO==(FIN)===========================================================#
        '================================================================================================#
        If Maestro.DataViewRef.Count = 0 Then
            ' With no master rows, the page keeps its number and title, the document ends, and the
            ' cursor is reset.
            ev.HasMorePages = False
            Inicializar()
            Exit Sub
        End If
        '================================================================================================#
        '==============BUCLE PRINCIPAL=(INIC)============================================================#
        '================================================================================================#
        For cntROW = Registro.MaestroFilaBD To Maestro.DataViewRef.Count - 1

            ' Section 1: print the header of master row cntROW, then set up its detail view.
            If Registro.Seccion = 1 Then
                '------------------------------------------------------------------------------------
                'Calculo de espacio necesario para la cabecera de maestro
                'Utilizará para sus medidas o bien el valor cargado en el campo m_InicioCabecera 
                'que deberá ser calculado en base al controlador o bien multiplicará la altura en puntos
                'de la letra del Maestro por el número de Columnas a imprimir
                Dim yPosCabecera
                If Maestro.m_InicioCabecera > 0 Then
                    yPosCabecera = Maestro.m_InicioCabecera
                Else
                    yPosCabecera = (UBound(Maestro.Campos) + 1) * printFontBold.GetHeight(ev.Graphics)
                End If
                ' If the header does not fit, the same master row is retried at the top of the
                ' next page.
                If (yPos + yPosCabecera > MaxHeight) Then
                    Registro.Seccion = 1
                    Registro.MaestroFilaBD = cntROW
                    ev.HasMorePages = True
                    Exit Sub
                End If
                'Imprimir Cabecera Maestro=(INIC)-----------------------------------------------
                For c = 0 To UBound(Maestro.Campos)
                    ' Each master field takes one bold line, with the label at the left margin and
                    ' the value at leftMargin plus the field width.
                    yPos += printFontBold.GetHeight(ev.Graphics)
                    texto = Dtext(ev, Maestro.Campos(c).width, Maestro.Campos(c).header_name, printFontBold)
                    ev.Graphics.DrawString(texto, printFontBold, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
                    If IsNothing(Maestro.DataViewRef(cntROW)(Maestro.Campos(c).db_name)) Then
                        texto = ""
                    Else

                        ' Lookup: the lookup table's default view is sorted on its value column so
                        ' that Find can search it, then the key is found. A key that is not found
                        ' prints empty.
                        If Not IsNothing(Maestro.Campos(c).DataTableField) Then
                            Dim dv As DataView = Maestro.Campos(c).DataTableField.DefaultView
                            dv.Sort = Maestro.Campos(c).fieldValueName
                            Dim f
                            f = dv.Find(Maestro.DataViewRef(cntROW)(Maestro.Campos(c).db_name))
                            If f >= 0 Then
                                texto = dv(f)(Maestro.Campos(c).fieldDisplayName).ToString.Trim
                            Else
                                texto = ""
                            End If
                        Else
                            texto = DTextoFormateado(Maestro.DataViewRef(cntROW)(Maestro.Campos(c).db_name), UCase(Maestro.Campos(c).format))
                        End If
                    End If
                    ' Master values are drawn in the regular font and are not truncated.
                    ev.Graphics.DrawString(texto, printFont, System.Drawing.Brushes.Black, leftMargin + Maestro.Campos(c).width, yPos, New StringFormat)
                Next
                If Maestro.m_InicioCabecera > 0 Then
                    yPos += Maestro.m_InicioCabecera
                Else
                    yPos += printFontHeader.GetHeight(ev.Graphics)
                End If

                ' Detail printing starts at row 0 of this master.
                Registro.Seccion = 2
                Registro.DetalleFilaBD = 0
                ' The filter replaces any previous one on the detail default view and stays set
                ' after printing.
                Detalle.DataViewRef.RowFilter = Maestro.NombreCampoRelacionDetalle & "=" & Maestro.DataViewRef(cntROW).Item(Maestro.NombreCampoRelacionMaestro).ToString
                ' A page break inside the detail resumes in section 2 without passing here again,
                ' so ID_usuario keeps this master's key across pages.
                ID_usuario = Maestro.DataViewRef(cntROW).Item(Maestro.NombreCampoRelacionMaestro)

                'ordenación del Detalle
                If Detalle.Sort > "" Then
                    Detalle.DataViewRef.Sort = Detalle.Sort
                End If

                ' Subtotals restart for each master row.
                For c = 0 To UBound(Detalle.Campos)
                    Totales(c) = 0
                Next
                '---------------------------------------------------------------------------
                'imprimir cabecera de detalle
            End If

            '////////////////////////////////////////////////////////////////////////////////////
            '/////// ~~~~~~ problemas con salto de página (inico) ~~~~~~~ /////////////////////////
            '////////////////////////////////////////////////////////////////////////////////////
            'CABECERA DE DETALLE

            If Registro.Seccion = 2 Then

                ' The detail header needs two header-font lines; c is reused here as a height.
                c = printFontHeader.GetHeight(ev.Graphics) * 2

                ' Breaking here keeps section 2 and the saved detail row. The column header is
                ' therefore redrawn at the top of each continuation page before the remaining
                ' rows.
                If (yPos + c > MaxHeight) Then
                    Registro.MaestroFilaBD = cntROW
                    Registro.Seccion = 2
                    ev.HasMorePages = True
                    Exit Sub
                End If
                TEMPLeftMargin = 0
                yPos = yPos + printFontHeader.GetHeight(ev.Graphics)
                For c = 0 To UBound(Detalle.Campos)
                    ' Invisible columns are skipped and take no horizontal space.
                    If Detalle.Campos(c).Visible Then
                        ' Equivalent to ImprimirDetalles Or c >= 4.
                        If ((Not ImprimirDetalles) And (c >= 4)) Or (ImprimirDetalles) Then
                            texto = Dtext(ev, Detalle.Campos(c).width, Detalle.Campos(c).header_name, printFontHeader)
                            ev.Graphics.DrawString(texto, printFontHeader, System.Drawing.Brushes.Black, leftMargin + TEMPLeftMargin, yPos, New StringFormat)
                        End If
                        TEMPLeftMargin = TEMPLeftMargin + Detalle.Campos(c).width
                    End If
                Next
                '==================;===;========================================================================================;====================;=========;========================================#
                '==============CUERPO==(INIC)!!!================================================================================#
                '=============================================================================================================#
                'Bucle Cuerpo Detalle
                '-----------------------------------------------------
                For cntROW1 = Registro.DetalleFilaBD To Detalle.DataViewRef.Count - 1
                    '---------------------------------------------------------------------------
                    'Salida automática de página por superación del pié de página
                    'Bucle Cuerpo Detalle
                    'Imprimir Registro
                    '---------------------------------------------------------------------------
                    '   1.- averiguar si existe al menos una columna en Totales y en función del resultado mostrar el registro


                    c = printFont.GetHeight(ev.Graphics) + printFontBold.GetHeight(ev.Graphics) * 3
                    ' One row height plus three bold line heights are kept free before each row so
                    ' that the row, and a subtotal after it, stay above the footer band.
                    If (yPos + c > MaxHeight) Then
                        ' The row that did not fit becomes the first row on the next page. Totales
                        ' are fields, so the partial sums carry over.
                        Registro.Seccion = 2
                        Registro.MaestroFilaBD = cntROW
                        Registro.DetalleFilaBD = cntROW1
                        ev.HasMorePages = True
                        Exit Sub
                    End If

                    ' With RegistroMayorCero set, a row is drawn and summed only if some total
                    ' column parses above zero through DNum. Rows whose totals are all zero or
                    ' unparsable are left out of both the output and the totals.
                    Dim ImprimirRegistroDeDetalle = False
                    If RegistroMayorCero Then
                        For c = 0 To UBound(Detalle.Campos)
                            If Detalle.Campos(c).CalculaTotal Then
                                Dim _value = DNum(Detalle.DataViewRef(cntROW1)(Detalle.Campos(c).db_name), UCase(Detalle.Campos(c).format))
                                If _value > 0 Then
                                    ImprimirRegistroDeDetalle = True
                                    Exit For
                                End If
                            End If
                        Next
                    Else
                        ImprimirRegistroDeDetalle = True
                    End If
                    '-------
                    If ImprimirRegistroDeDetalle Then
                        TEMPLeftMargin = 0
                        ' When details are hidden, yPos does not advance and nothing is drawn, but
                        ' the summing below still runs.
                        If ImprimirDetalles Then
                            yPos = yPos + printFont.GetHeight(ev.Graphics)
                        End If
                        For c = 0 To UBound(Detalle.Campos)

                            If (ImprimirDetalles) Then
                                If Detalle.Campos(c).Visible Then

                                    If IsNothing(Detalle.DataViewRef(cntROW1)(Detalle.Campos(c).db_name)) Then
                                        texto = ""
                                    Else

                                        ' Lookup columns print the display value of the matching
                                        ' lookup row, or empty if there is no match.
                                        If Not IsNothing(Detalle.Campos(c).DataTableField) Then
                                            texto = DValorAsociado(cntROW1, c)
                                        Else
                                            texto = DTextoFormateado(Detalle.DataViewRef(cntROW1)(Detalle.Campos(c).db_name), UCase(Detalle.Campos(c).format))
                                        End If
                                    End If

                                    ' Truncates the cell text so it fits its column width.
                                    texto = Dtext(ev, Detalle.Campos(c).width, texto, printFont)
                                    ev.Graphics.DrawString(texto, printFont, System.Drawing.Brushes.Black, leftMargin + TEMPLeftMargin, yPos, New StringFormat)
                                    '   .- hay que sumar el ancho de la columna
                                    TEMPLeftMargin = TEMPLeftMargin + Detalle.Campos(c).width
                                End If
                            End If

                            ' Each total column adds its parsed value in its own format. A
                            ' TEXT_TIEMPO cell "2:30" adds 150, so time totals are kept in
                            ' minutes.
                            If Detalle.Campos(c).CalculaTotal Then
                                Dim r As Single = DNum(Detalle.DataViewRef(cntROW1)(Detalle.Campos(c).db_name), UCase(Detalle.Campos(c).format))
                                Totales(c) += r
                            End If
                        Next
                    End If
                    '---------------------------------------------------------------------------
                    '------------------------------------------------------------------------------
                    'Imprimir Registro Totales de detalle
                    Select Case TipoCierre
                        Case 0 'Se imprime registro de totales despues de imprimir el último registro
                            ' A subtotal is written once, after the master's last detail row,
                            ' covering the whole report period.
                            If cntROW1 = Detalle.DataViewRef.Count - 1 Then
                                ImprimirResultadosRegMaestro(yPos, ev, cntROW, cntROW1, MaxHeight, leftMargin, Fecha_desde, Fecha_hasta)
                            End If
                        Case 1 'Cada semana
                            ' Weekly and monthly closing need a detail column named "Fecha".
                            Dim FechaTempF = CDate(Detalle.DataViewRef(cntROW1)("Fecha"))
                            ' The week closes on a Sunday row or on the last row of the master.
                            If (FechaTempF.DayOfWeek = DayOfWeek.Sunday) Or (cntROW1 = Detalle.DataViewRef.Count - 1) Then
                                Dim FechaTempI2 = FechaTempF
                                ' Steps back one day at a time to Monday; from Sunday the 14th
                                ' this gives Monday the 8th. A day of 0 in DateSerial rolls back
                                ' into the previous month.
                                Do Until (FechaTempI2.DayOfWeek = DayOfWeek.Monday)
                                    FechaTempI2 = DateSerial(FechaTempI2.Year, FechaTempI2.Month, FechaTempI2.Day - 1)
                                Loop
                                ' The week start is clamped so it never precedes the report start.
                                If FechaTempI2 < Fecha_desde Then
                                    FechaTempI2 = Fecha_desde
                                End If
                                ImprimirResultadosRegMaestro(yPos, ev, cntROW, cntROW1, MaxHeight, leftMargin, FechaTempI2, FechaTempF)
                                'inicializar totales
                                For c = 0 To UBound(Detalle.Campos)
                                    ' Weekly sums restart after each subtotal.
                                    Totales(c) = 0
                                Next
                            End If
                        Case 2 'Cada mes
                            ' A row dated on the last day of its month, the last row, or a row
                            ' followed by one of another month closes that month. The
                            ' start date is the 1st, or Fecha_desde if that is later.
                            Dim FechaTempF = CDate(Detalle.DataViewRef(cntROW1)("Fecha"))
                            ' The month end is the last calendar day, for example 29 for February
                            ' 2024.
                            Dim DiasMes = System.DateTime.DaysInMonth(FechaTempF.Year, FechaTempF.Month)
                            ' OrElse short-circuits, so the next row is only read when the current
                            ' row is not the last. Example: a February 2024 row dated the 27th
                            ' followed by a row on 3 March gives "202402" versus "202403", which
                            ' closes February.
                            If FechaTempF.Day = DiasMes OrElse cntROW1 = Detalle.DataViewRef.Count - 1 OrElse Format(CDate(Detalle.DataViewRef(cntROW1 + 1)("Fecha")), "yyyyMM") <> Format(FechaTempF, "yyyyMM") Then
                                Dim FechaTempI As Date
                                ' The start is the 1st of the month or Fecha_desde, whichever is
                                ' later. The end passed below is always the month's last day.
                                If (Fecha_desde < DateSerial(FechaTempF.Year, FechaTempF.Month, 1)) Then
                                    FechaTempI = DateSerial(FechaTempF.Year, FechaTempF.Month, 1)
                                Else
                                    FechaTempI = Fecha_desde
                                End If

                                ImprimirResultadosRegMaestro(yPos, ev, cntROW, cntROW1, MaxHeight, leftMargin, FechaTempI, DateSerial(FechaTempF.Year, FechaTempF.Month, DiasMes))
                                'inicializar totales
                                For c = 0 To UBound(Detalle.Campos)
                                    ' Monthly sums restart after each subtotal.
                                    Totales(c) = 0
                                Next
                            End If
                    End Select
                    '------------------------------------------------------------------------------
                Next
                '-------------------------------------------------------------------------------------------
                '---------------------------------------------------------------------------
                'Cambio de registro de Maestro
                If Maestro.RegistroPorPagina Then
                    ' The next master row begins on a new page. DetalleFilaBD is reset to 0 when
                    ' that master's detail starts.
                    Registro.Seccion = 1
                    Registro.MaestroFilaBD = cntROW + 1
                    Registro.DetalleFilaBD = cntROW1
                    ev.HasMorePages = True
                    Exit Sub
                Else
                    ' Masters sharing a page are separated by m_FinalCabecera.
                    yPos = yPos + CType(Maestro.m_FinalCabecera, Single)
                    ' Back to section 1 so the next loop pass prints the next master header on
                    ' this page.
                    Registro.Seccion = 1
                End If
            End If
            '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
            '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
            '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Next
        '================================================================================================#
        '==============BUCLE PRINCIPAL=(FIN)=============================================================#
        '================================================================================================#
        Dim ImprimirTotalMaestro As Object = False
        For c = 0 To UBound(Detalle.Campos) 'Averigurar si al menos existe una columna con total a imprimir

            If Detalle.Campos(c).CalculaTotal Then
                ImprimirTotalMaestro = True
                Exit For
            End If
        Next
        ' The grand total needs one bold line plus three more above the footer. If that does not
        ' fit, section 3 sends it to the next page.
        If ImprimirTotalMaestro Then
            yPos = yPos + printFontBold.GetHeight(ev.Graphics)
            Dim MinYF As Object = printFontBold.GetHeight(ev.Graphics) * 3
            If (yPos + MinYF > MaxHeight) Then
                Registro.Seccion = 3
                Registro.MaestroFilaBD = cntROW
                Registro.DetalleFilaBD = cntROW1
                ev.HasMorePages = True
                Exit Sub
            End If
            yPos = yPos + printFontHeader.GetHeight(ev.Graphics)

            'limpiar columnas par ano imprimir registro de detalles


            TEMPLeftMargin = 0
            ' Only the headers of total columns are drawn; other visible columns only advance x,
            ' so the headers line up with the detail columns.
            For c = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(c).Visible Then
                    If Detalle.Campos(c).CalculaTotal Then

                        texto = Dtext(ev, Detalle.Campos(c).width, Detalle.Campos(c).header_name, printFontHeader)
                        ev.Graphics.DrawString(texto, printFontHeader, System.Drawing.Brushes.Black, leftMargin + TEMPLeftMargin, yPos, New StringFormat)

                    End If
                    TEMPLeftMargin = TEMPLeftMargin + Detalle.Campos(c).width
                End If
            Next
            yPos = yPos + printFontHeader.GetHeight(ev.Graphics) * 2
            TEMPLeftMargin = 0
            Dim TotalesCaption = False
            ' The "Totales:" caption is drawn 100 units left of the first visible total column,
            ' inside a 100-unit truncation box.
            For c = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(c).Visible Then
                    If Detalle.Campos(c).CalculaTotal Then
                        If TotalesCaption = False Then
                            texto = Dtext(ev, 100, "Totales:", printFontBold)
                            ev.Graphics.DrawString(texto, printFontBold, System.Drawing.Brushes.Black, leftMargin + TEMPLeftMargin - 100, yPos, New StringFormat)
                            TotalesCaption = True
                        End If
                        ' Grand totals use the same formatting as subtotals, so TEXT_TIEMPO
                        ' minutes print as hhh:mm.
                        texto = Dtext(ev, Detalle.Campos(c).width, DTextoFormateadoTotales(TotalesMaestro(c), UCase(Detalle.Campos(c).format)), printFontBold)
                        ev.Graphics.DrawString(texto, printFontBold, System.Drawing.Brushes.Black, leftMargin + TEMPLeftMargin, yPos, New StringFormat)
                    End If
                    TEMPLeftMargin = TEMPLeftMargin + Detalle.Campos(c).width
                End If
            Next
        End If
        ' The document ends here, and the cursor reset makes a later print run start again at the
        ' first master row and page 1.
        ev.HasMorePages = False
        Inicializar()
    End Sub

    ''' <summary>
    ''' Draws one subtotal line for the period FechaDesdeTemp to FechaHastaTemp and adds each
    ''' column's result into TotalesMaestro. The position values are passed ByRef, so the caller
    ''' sees the new yPos. If no column has CalculaTotal, the method only advances yPos one bold
    ''' line.
    ''' </summary>
    Private Sub ImprimirResultadosRegMaestro(ByRef yPos, ByRef ev, ByRef cntROW, ByRef cntROW1, ByRef MaxHeight, ByRef LeftMargin, ByVal FechaDesdeTemp, ByVal FechaHastaTemp)
        Dim texto
        Dim c

        'imprimir total registro detallle
        Dim ImprimirTotalRegistro = False
        For c = 0 To UBound(Detalle.Campos)

            If Detalle.Campos(c).CalculaTotal Then
                ImprimirTotalRegistro = True
                Exit For

            End If

        Next
        If ImprimirTotalRegistro Then
            'totales subtotal 
            yPos = yPos + printFontBold.GetHeight(ev.Graphics) * 2




            ' If the line does not fit, the cursor is set to the current master and detail rows
            ' and another page is requested. The method then returns without drawing or adding to
            ' TotalesMaestro.
            Dim MinYF2 = printFontBold.GetHeight(ev.Graphics)
            If (yPos + MinYF2 > MaxHeight) Then
                Registro.Seccion = 2
                Registro.MaestroFilaBD = cntROW
                Registro.DetalleFilaBD = cntROW1

                ev.HasMorePages = True
                Exit Sub
            End If

            ' Closing formulas are evaluated with a list of named values. Each total column is
            ' registered under its header_name with its current sum, so formulas refer to columns
            ' by header name.
            Dim pc As New C_CompiladorEx
            For c = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(c).CalculaTotal Then
                    pc.Add(Detalle.Campos(c).header_name, Totales(c))
                End If
            Next
            Dim horasContrato As Object = 0
            ' A connection is opened for each subtotal line. The figures read here use the overall
            ' Fecha_desde and Fecha_hasta, not the subtotal period.
            Using Connection As New OleDb.OleDbConnection(CadenaConexionBD)
                Connection.Open()
                horasContrato = M_resultados.DevuelveHorasContratoPeriodo_(Connection, ID_usuario, Fecha_desde, Fecha_hasta)
                pc.Add("_HORASCONTRATO", horasContrato)
                ' Four prices for the current master key are registered under the names PRECIOA to
                ' PRECIOD.
                pc.Add("PRECIOA", DevuelvePrecio_(Connection, ID_usuario, "precioA"))
                pc.Add("PRECIOB", DevuelvePrecio_(Connection, ID_usuario, "precioB"))
                pc.Add("PRECIOC", DevuelvePrecio_(Connection, ID_usuario, "precioC"))
                pc.Add("PRECIOD", DevuelvePrecio_(Connection, ID_usuario, "precioD"))
            End Using

            ' _DIASMES is the day count of Fecha_desde's month, for example 31 for any January
            ' start.
            Dim diasMes = Date.DaysInMonth(Me.Fecha_desde.Year, Me.Fecha_desde.Month)

            ' _MES is 1 or 0 depending on M_resultados.MesCompleto for the overall report period.
            If M_resultados.MesCompleto(Me.Fecha_desde, Me.Fecha_hasta) Then
                pc.Add("_MES", 1)
            Else
                pc.Add("_MES", 0)
            End If

            pc.Add("_DIASMES", diasMes)

            Dim TEMPLeftMargin = 0
            Dim TotalesCaption = false
            Dim ERROR_ = false
            For c = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(c).CalculaTotal Then
                    If TotalesCaption = False Then


                        ' The caption with the period dates is drawn 180 units left of the first
                        ' visible total column.
                        texto = Dtext(ev, 180, "Subtotal " & Format(FechaDesdeTemp, "dd/MM/yy") & "-" & Format(FechaHastaTemp, "dd/MM/yy") & ":", printFontBold)
                        ev.Graphics.DrawString(texto, printFontBold, System.Drawing.Brushes.Black, LeftMargin + TEMPLeftMargin - 180, yPos, New StringFormat)
                        TotalesCaption = true
                    End If

                    ERROR_ = false
                    ' When evaluation succeeds, the result replaces the column's sum and is
                    ' registered again under its header name. Columns are processed in order, so a
                    ' formula can use the closed value of an earlier column.
                    If Detalle.Campos(c).Formula_Cierre > "" Then

                        Try
                            Dim valor As Double
                            If pc.CalculaDouble(UCase(Detalle.Campos(c).Formula_Cierre), valor) Then
                                Totales(c) = valor
                                pc.Add(Detalle.Campos(c).header_name, Totales(c))

                            Else

                                ' When the formula cannot be computed, "ERROR" is printed and the
                                ' raw sum stays in Totales.
                                ERROR_ = true

                            End If
                        Catch ex As Exception
                            ' After an exception the column counts as 0 and prints "ERROR".
                            Totales(c) = 0
                            ERROR_ = true
                        End Try
                    End If

                    If Detalle.Campos(c).Visible Then
                        If ERROR_ Then
                            texto = Dtext(ev, Detalle.Campos(c).width, "ERROR", printFontBold)
                        Else

                            texto = Dtext(ev, Detalle.Campos(c).width, DTextoFormateadoTotales(Totales(c), UCase(Detalle.Campos(c).format)), printFontBold)
                        End If
                        ev.Graphics.DrawString(texto, printFontBold, System.Drawing.Brushes.Black, LeftMargin + TEMPLeftMargin, yPos, New StringFormat)
                    End If

                End If
                ' x advances only for visible columns, matching the detail header layout.
                If Detalle.Campos(c).Visible Then
                    TEMPLeftMargin += Detalle.Campos(c).width
                End If
                ' Every column's period value, including formula results, goes into the grand
                ' total. A formula column therefore totals its per-period results.
                TotalesMaestro(c) = TotalesMaestro(c) + Totales(c)
            Next

        End If
        ' Runs even when no subtotal was drawn, leaving one bold line of space.
        yPos += printFontBold.GetHeight(ev.Graphics)

    End Sub

    ''' <summary>
    ''' Prepares the fonts and views, resets the cursor and opens the preview; pages are produced
    ''' when the preview renders the document. It returns an empty string on success or the
    ''' exception message on failure.
    ''' </summary>
    Public Function VisualizarDocumento() As String
        Try
            printFontTitulo = New System.Drawing.Font("Arial", 14, (FontStyle.Italic Or FontStyle.Bold))
            printFontHeader = New System.Drawing.Font("Arial", 8, (FontStyle.Underline Or FontStyle.Bold))
            Me.printFont = New System.Drawing.Font("Arial", 8)
            Me.printFontBold = New System.Drawing.Font("Arial", 8, (FontStyle.Bold))
            Me.printFontTotales = New System.Drawing.Font("Arial", 8, (FontStyle.Bold))
            Me.printFontPagina = New System.Drawing.Font("Arial", 8)
            Me.printFontItalic = New System.Drawing.Font("Arial", 8, (FontStyle.Italic))

            'Control de Cada PageFor determinar forzado de fin de página olores totales
            If Not Maestro.RegistroPorPagina Then Maestro.RegistroPorPagina = 0
            ' Both views are the tables' default views, so the master sort and the detail filter
            ' and sort are applied to shared views.
            Maestro.DataViewRef = Maestro.DataTableRef.DefaultView
            If Maestro.Sort > "" Then Maestro.DataViewRef.Sort = Maestro.Sort
            ' pageSettings and printerSettings must be set beforehand, since both are assigned
            ' here.
            Me.PrintDocumentRef.DefaultPageSettings = pageSettings
            Me.PrintDocumentRef.PrinterSettings = printerSettings

            Detalle.DataViewRef = Detalle.DataTableRef.DefaultView
            ' The cursor must be reset before the first PrintPage call.
            Inicializar()

            AddHandler PrintDocumentRef.PrintPage, AddressOf PrintDocumentRef_PrintPage

            PrintPreviewDialogRef.Document = PrintDocumentRef

            ' The dialog is itself a form, so it is maximized and its title set to
            ' TituloFormulario.
            Dim frm = PrintPreviewDialogRef.FindForm
            frm.WindowState = FormWindowState.Maximized
            frm.Text = TituloFormulario


            Dim pc As PrintPreviewControl
            pc = PrintPreviewDialogRef.PrintPreviewControl
            pc.Dock = System.Windows.Forms.DockStyle.Fill
            pc.Zoom = 1
            ' Opens the preview without blocking, owned by Form1, so this returns before pages are
            ' printed.
            PrintPreviewDialogRef.Show(Form1)
            Return ""

        Catch ex As Exception
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Resets the page cursor; runs before the preview opens and when a document ends or finds no
    ''' master rows.
    ''' </summary>
    Private Sub Inicializar()
        Registro.pageCount = 0
        Registro.Seccion = 0
        Registro.MaestroFilaBD = 0
        Registro.DetalleFilaBD = 0
    End Sub

    ''' <summary>
    ''' Removes characters from the end until the measured width fits width. Text measuring 130 in a
    ''' width of 100 loses characters until it measures 100 or less. Empty text measures 0 and is
    ''' returned at once.
    ''' </summary>
    Private Function Dtext(ByRef ev,
                           ByVal width,
                           ByVal Texto,
                           ByRef fuente) As String
        Dim sF As SizeF
        'Calcular tamaño de campos
        sF = ev.Graphics.MeasureString(Texto.ToString.Trim, fuente)
        Do While sF.Width > width
            Texto = Mid(Texto, 1, Len(Texto) - 1)
            sF = ev.Graphics.MeasureString(Texto, fuente)
        Loop
        Return Texto
    End Function


    ''' <summary>
    ''' Turns a value into text using an upper-case format name. TEXT and unknown formats give the
    ''' trimmed string, and BOOLEAN gives "SI" for true and empty otherwise. DATE and DATETIME use
    ''' day/month/two-digit year, and any conversion exception gives "ERR".
    ''' </summary>
    Public Function DTextoFormateado(ByVal Campo, ByVal Formato) As String
        Dim T As String = ""
        Try
            Select Case Formato
                Case "TEXT"
                    T = Campo.ToString.Trim
                Case "BOOLEAN"
                    If Campo = True Then
                        T = "SI"
                    Else
                        T = ""
                    End If
                Case "DATE"
                    T = Format(Campo, "dd/MM/yy")
                Case "DATETIME"
                    T = Format(Campo, "dd/MM/yy HH:mm:ss")
                Case Else
                    T = Campo.ToString.Trim
            End Select
            Return T
        Catch ex As Exception
            Return "ERR"
        End Try
    End Function

    ''' <summary>
    ''' Formats a total. TEXT_NUMERICO prints whole numbers as they are and others with two
    ''' decimals, so 12 gives "12" and 12.5 gives "12.50". TEXT_TIEMPO turns minutes into hhh:mm, so
    ''' 150 gives "002:30". TEXT_EURO adds two decimals and a euro suffix. Any exception gives
    ''' "ERR".
    ''' </summary>
    Public Function DTextoFormateadoTotales(ByVal Campo, ByVal Formato) As String
        Dim T As String = ""
        Dim tt_
        Dim ttmm_
        Try
            Select Case Formato
                Case "TEXT_NUMERICO"
                    If CType(Campo.ToString, Single) Mod 1 = 0 Then
                        T = Campo.ToString
                    Else
                        T = Format(CType(Campo.ToString, Single), "0.00")
                    End If
                Case "TEXT_TIEMPO"
                    tt_ = Int(Campo / 60) 'Horas
                    ttmm_ = (Campo - (tt_ * 60))  'Minutos
                    T = Format(tt_, "000") & ":" & Format(ttmm_, "00")
                Case "TEXT_EURO"
                    T = Format(Campo, "0.00 €")
                Case Else
                    T = Campo.ToString.Trim
            End Select
            Return T
        Catch ex As Exception
            Return "ERR"
        End Try
    End Function

    ''' <summary>
    ''' Parses a cell for summing. TEXT_NUMERICO converts directly, TEXT_TIEMPO reads "h:mm" as
    ''' minutes so "2:30" gives 150, and TEXT_EURO drops the last two characters before converting.
    ''' Other formats and failed conversions return 0, so a total column adds something only with
    ''' one of these three formats.
    ''' </summary>
    Public Function DNum(ByVal Campo, ByVal Formato) As Single
        Try
            Select Case Formato
                Case "TEXT_NUMERICO"
                    Return CType(Campo, Single)
                Case "TEXT_TIEMPO"
                    Dim hmm_ = Split(Campo, ":")
                    Return (hmm_(0) * 60) + (hmm_(1))
                Case "TEXT_EURO"
                    Return CSng(Mid(Campo, 1, Len(Campo) - 2))
                Case Else
                    Return 0
            End Select
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Detail counterpart of the master lookup: it sorts the lookup table's default view on the
    ''' value column, finds the detail cell, and returns the trimmed display value. It returns empty
    ''' when there is no lookup table or no match.
    ''' </summary>
    Private Function DValorAsociado(ByVal Row As Object, ByVal Col As Object) As String
        If IsNothing(Detalle.Campos(Col).DataTableField) Then Return ""
        Dim r = ""

        Dim dv As DataView = Detalle.Campos(Col).DataTableField.DefaultView
        dv.Sort = Detalle.Campos(Col).fieldValueName
        Dim f
        f = dv.Find(Detalle.DataViewRef(Row)(Detalle.Campos(Col).db_name))
        If f >= 0 Then
            r = dv(f)(Detalle.Campos(Col).fieldDisplayName).ToString.Trim
        End If
        Return r
    End Function

    'Variables

    Private printFont As System.Drawing.Font
    ''' <summary>
    ''' The fonts are created in VisualizarDocumento; PrintPage relies on them existing before the
    ''' first page.
    ''' </summary>
    Private printFontItalic As Font
    Private printFontBold As Font
    Private printFontTitulo As Font
    Private printFontHeader As Font
    Private printFontTotales As Font
    Private printFontPagina As Font
End Class
