' Builds a paginated print preview of a master/detail report: for each master row (a user id) it
' prints a block of label/value lines, then a grid of that user's detail rows with the time
' records linked to each row, then period subtotals and a final totals block. The caller fills
' Maestro and Detalle through add_campo, sets their tables, MarcajesDataTableRef, the page and
' printer settings, the date range and TipoCierre, then calls VisualizarDocumento. The preview
' then raises PrintPage once per page, and the Registro cursor carries the section, master row and
' detail row between calls so that a page that runs out of room resumes where it stopped. Totaled
' detail values collect in Totales, are closed per user, week or month by
' ImprimirResultadosRegMaestro (optionally through a closing formula), and are added into
' TotalesMaestro for the grand totals.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Math
Imports System.Windows.Forms

Public Class PrinterProduccion
    ''' <summary>
    ''' Untyped, so it holds an Object. It is set to the id of the master row whose header was last
    ''' printed and is read by ImprimirResultadosRegMaestro to look up contract hours and prices, so
    ''' it must be set before any subtotal is closed. Because it is a field, it keeps its value on a
    ''' later page that resumes inside the same master's detail rows.
    ''' </summary>
    Private ID_usuario

    ''' <summary>
    ''' Report range start. It is used for contract hours, for _MES and _DIASMES, and as the lower
    ''' clamp for weekly and monthly subtotal periods.
    ''' </summary>
    Public Fecha_desde As Date
    Public Fecha_hasta As DateTime
    ''' <summary>
    ''' Selects when subtotals close. 0 closes once after a master's last detail row; 1 closes on
    ''' each Sunday row and on the last row; 2 closes on each last-day-of-month row and on the last
    ''' row. Any other value prints no subtotals, and then nothing reaches TotalesMaestro.
    ''' </summary>
    Public TipoCierre As Byte = 0

    ''' <summary>
    ''' Both arrays are indexed like Detalle.Campos and are re-created with that size on the first
    ''' page. Totales holds the current period's sums and is zeroed per master and after each weekly
    ''' or monthly close. TotalesMaestro only grows, one addition per close.
    ''' </summary>
    Public Totales() As Single, TotalesMaestro() As Single

    Public ImprimirDetalles As Boolean = True

    ''' <summary>
    ''' Vertical offset below the top margin where the body starts on the first page, whatever
    ''' height the title actually took.
    ''' </summary>
    Public m_Titulo As Integer
    Public Titulo$ = ""
    Public Titulo1$ = ""
    Public TituloFormulario$ = ""

    ''' <summary>
    ''' Both are Structures held in public fields, so callers configure them in place, e.g.
    ''' Maestro.add_campo(...), rather than through a copy.
    ''' </summary>
    Public Maestro As Maestro_, Detalle As Detalle_
    Public pageSettings, printerSettings

    Public RegistroMayorCero As Boolean = False

    ''' <summary>
    ''' Time-record table. Its DefaultView is filtered by id_resultados to the current detail row's
    ''' id. PrintPage reads its tiempo (text in H:MM form), Fentrada, entrada, salida, SubCodigo and
    ''' descripcion columns.
    ''' </summary>
    Public MarcajesDataTableRef As DataTable


    Public Sub New()
    End Sub

    ''' <summary>
    ''' One document and one preview dialog per instance; VisualizarDocumento wires them together
    ''' and attaches the PrintPage handler.
    ''' </summary>
    Private PrintDocumentRef As PrintDocument = New PrintDocument
    Private PrintPreviewDialogRef As PrintPreviewDialog = New PrintPreviewDialog

    ''' <summary>
    ''' All fonts are created in VisualizarDocumento, and PrintPage measures with them on every
    ''' page, so they must exist before the first page is rendered.
    ''' </summary>
    Private printFont As Font
    Private printFontItalic As Font
    Private printFontBold As Font
    Private printFontTitulo As Font
    Private printFontHeader As Font
    Private printFontTotales As Font
    Private printFontPagina As Font

    ''' <summary>
    ''' Describes the master table and the fields printed in each master's header block: one line
    ''' per field, with its header_name as the label and its value drawn width units to the right of
    ''' the label.
    ''' </summary>
    Public Structure Maestro_
        Public DataTableRef As DataTable
        Public DataViewRef As DataView
        Public Campos() As Campos_
        Public NombreCampoRelacionMaestro As String
        Public NombreCampoRelacionDetalle As String
        Public Sort As String

        ''' <summary>
        ''' When True, each printed master ends its page, so the next master starts on a new page.
        ''' </summary>
        Public RegistroPorPagina As Boolean

        ''' <summary>
        ''' m_InicioCabecera, when above zero, is both the height reserved before printing a master
        ''' header and the gap added after it. m_FinalCabecera is the gap added after a master's
        ''' detail block.
        ''' </summary>
        Public m_InicioCabecera As Integer, m_Detalle As Integer, m_FinalCabecera As Integer

        ''' <summary>
        ''' Appends one plain field. ReDim Preserve grows the array by one per call, so the first
        ''' call fills index 0 and field order is call order. The lookup members are cleared so that
        ''' PrintPage formats the raw value with format.
        ''' </summary>
        Public Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, Optional ByVal format = "", Optional ByVal Align = 0)
            Dim n = 0

            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                n = UBound(Campos) + 1
                ReDim Preserve Campos(CInt(n))
            End If

            Campos(n).db_name = db_name
            Campos(n).header_name = header_name
            Campos(n).width = width

            Campos(n).DataTableField = Nothing
            Campos(n).fieldDisplayName = ""
            Campos(n).fieldValueName = ""

            Campos(n).format = format
            Campos(n).align = Align
            Campos(n).CalculaTotal = False
        End Sub
        ''' <summary>
        ''' Appends a lookup field: the master value is searched for in dataTableField's DefaultView
        ''' sorted by fieldValueName, and the matching row's fieldDisplayName is printed. Only the
        ''' table reference is stored, so later changes to that table show up in the report.
        ''' </summary>
        Public Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, ByRef dataTableField, ByVal fieldDisplayName, ByVal fieldValueName)
            Dim n = 0

            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                n = UBound(Campos) + 1
                ReDim Preserve Campos(CInt(n))
            End If

            Campos(n).db_name = db_name
            Campos(n).header_name = header_name
            Campos(n).width = width

            Campos(n).DataTableField = dataTableField
            Campos(n).fieldDisplayName = fieldDisplayName
            Campos(n).fieldValueName = fieldValueName

            Campos(n).format = ""
            Campos(n).align = 0
            Campos(n).CalculaTotal = False
        End Sub

    End Structure
    ''' <summary>
    ''' Detail fields. Indexes 0 to 2 are always printed as the leading columns, and PrintPage reads
    ''' them without checking, so at least three fields must be added. Fields from index 3 on follow
    ''' the fixed time-record columns and are drawn only when Visible.
    ''' </summary>
    Public Structure Detalle_
        Public DataTableRef As DataTable
        Public DataViewRef As DataView
        Public Sort As String

        Public Campos() As Campos_

        ''' <summary>
        ''' CalculaTotal adds the field's parsed value into Totales. A non-empty Formula is what
        ''' makes a field at index 3 or above show its own value. Formula_cierre is evaluated when a
        ''' subtotal closes.
        ''' </summary>
        Public Sub add_campo(ByVal db_name, ByVal header_name, ByVal width, Optional ByVal format = "", Optional ByVal Align = 0, Optional ByVal CalculaTotal = False, Optional ByVal Formula = "", Optional ByVal Formula_cierre = "",
         Optional ByVal Visible = True)
            Dim n = 0

            If IsNothing(Campos) Then
                ReDim Preserve Campos(0)
            Else
                n = UBound(Campos) + 1
                ReDim Preserve Campos(CInt(n))
            End If

            Campos(n).db_name = db_name
            Campos(n).header_name = header_name
            Campos(n).width = width

            Campos(n).DataTableField = Nothing
            Campos(n).fieldDisplayName = ""
            Campos(n).fieldValueName = ""

            Campos(n).format = format
            Campos(n).align = Align
            Campos(n).CalculaTotal = CalculaTotal
            Campos(n).Formula = Formula
            Campos(n).Formula_Cierre = Formula_cierre
            Campos(n).Visible = Visible
        End Sub
    End Structure
    ''' <summary>
    ''' One column definition, shared by master and detail. For the master, width is the label
    ''' column width; for the detail, it is the grid cell width.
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
    ''' Page cursor kept between PrintPage calls. Seccion 0 means the first page has not started, 1
    ''' means the next master header is due, 2 means the code is inside the current master's detail
    ''' rows, and 3 means only the final totals remain.
    ''' </summary>
    Private Structure Registro_
        Public Seccion As Integer
        Public pageCount As Integer
        Public MaestroFilaBD As Integer
        Public DetalleFilaBD As Integer
    End Structure

    Private Registro As Registro_

    ''' <summary>
    ''' Renders one page. It draws the page number, then continues from the saved section and rows
    ''' until content would pass MaxHeight, saves its position and sets HasMorePages. After the last
    ''' master it prints the grand totals and resets the cursor.
    ''' </summary>
    Private Sub PrintDocumentRef_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        Dim N = 0, n1 = 0
        Dim footer As String
        Dim yPos As Single = 0, LeftMargin As Single, TopMargin As Single
        Dim iPos As Single = 0, iPosX As Single = 0
        Dim wsng As Single = 0, MaxHeight As Single
        ' Static, so it survives between pages. It records whether any master was printed at all,
        ' which decides whether the final totals block appears. It is cleared only in section 0.
        Static BolRegMayorCero As Boolean = False
        Dim xOffset = 330


        ' pageCount starts at 0 after Inicializar, so the first page reads "Página 1".
        Registro.pageCount += 1

        ' Content must stay above MaxHeight, which is two footer-font lines above the bottom
        ' margin. The page number is drawn one line below it.
        MaxHeight = ev.MarginBounds.Bottom - printFontPagina.GetHeight(ev.Graphics) * 2

        footer = "Página " & Registro.pageCount.ToString()
        ' Centres the footer: half the page width minus half the text width. For example, a page
        ' 850 wide and text 50 wide gives x = 400.
        wsng = CSng(ev.PageBounds.Width / 2 - ev.Graphics.MeasureString(footer, printFontPagina).Width / 2)
        ev.Graphics.DrawString(footer, printFontPagina, Brushes.Black, wsng, MaxHeight + CSng(printFontPagina.GetHeight(ev.Graphics)), New StringFormat())

        LeftMargin = ev.MarginBounds.Left
        TopMargin = ev.MarginBounds.Top
        yPos = TopMargin

        ' Runs only on the first page: it draws the title and sets up the totals arrays before any
        ' master is processed.
        If Registro.Seccion = 0 Then
            yPos = TopMargin + printFontTitulo.GetHeight(ev.Graphics)
            footer = Titulo & " " & Titulo1
            ev.Graphics.DrawString(footer, printFontTitulo, Brushes.Black, LeftMargin, yPos, New StringFormat())

            ' String comparison with "" is True for any non-blank text, so the italic subtitle
            ' line is drawn only when Titulo1 has content.
            If Titulo1.Trim() > "" Then
                yPos += printFontItalic.GetHeight(ev.Graphics) * 3
                footer = Titulo1
                ev.Graphics.DrawString(footer, printFontItalic, Brushes.Black, LeftMargin, yPos, New StringFormat())
            End If

            ' ReDim without Preserve creates zero-filled arrays sized to the detail field count,
            ' which is why Detalle.Campos must be filled before printing.
            ReDim Totales(UBound(Detalle.Campos))
            ReDim TotalesMaestro(UBound(Detalle.Campos))

            yPos = TopMargin + m_Titulo
            Registro.Seccion = 1
            BolRegMayorCero = False

            For k = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(k).CalculaTotal = True Then
                    TotalesMaestro(k) = 0
                End If
            Next
        End If

        ' With no master rows, the page holds only the page number and title, and the cursor is
        ' reset for a later run.
        If Maestro.DataViewRef.Count = 0 Then
            ev.HasMorePages = False
            Inicializar()
            Exit Sub
        End If

        ' Resumes at the master row saved when the previous page ran out of room.
        For N = Registro.MaestroFilaBD To Maestro.DataViewRef.Count - 1

            If Registro.Seccion = 1 Then
                Dim yPos1

                ID_usuario = Maestro.DataViewRef(N).Item("id") 'para recuperar el ID_usuario del maestro y pasarlo como parámetro

                ' Restricts the detail view to this master's rows. The id is concatenated
                ' unquoted, so id_usuario is compared as a number.
                Detalle.DataViewRef.RowFilter = "id_usuario=" & Maestro.DataViewRef(N).Item("id").ToString()

                ' A master is printed only if at least one of its detail rows has a time record
                ' with positive minutes. DNum returns 0 for unparsable times, so those count as
                ' empty.
                Dim DetalleContieneRegistrosMayoresCero As Boolean = False
                ' DefaultView is the table's single shared view, so this filter is overwritten
                ' later by the per-row filter in the detail loop, and each use sets its own filter
                ' first.
                Dim dataView As DataView = MarcajesDataTableRef.DefaultView

                For n2 = 0 To Detalle.DataViewRef.Count - 1
                    dataView.RowFilter = "id_resultados = " & Detalle.DataViewRef(n2).Item("id").ToString

                    For k = 0 To dataView.Count - 1
                        If DNum(dataView(k).Item("tiempo"), "TEXT_TIEMPO") > 0 Then
                            DetalleContieneRegistrosMayoresCero = True
                            Exit For
                        End If
                    Next

                    If DetalleContieneRegistrosMayoresCero = True Then
                        Exit For
                    End If
                Next

                If DetalleContieneRegistrosMayoresCero = True Then
                    BolRegMayorCero = True
                    For n2 = 0 To UBound(Detalle.Campos)
                        Totales(n2) = 0
                    Next

                    ' Height needed for the header block: m_InicioCabecera when set, otherwise one
                    ' bold line per master field. For example, 3 fields at a bold height of 13
                    ' give 39.
                    If Maestro.m_InicioCabecera > 0 Then
                        yPos1 = Maestro.m_InicioCabecera
                    Else
                        yPos1 = (UBound(Maestro.Campos) + 1) * printFontBold.GetHeight(ev.Graphics)
                    End If


                    ' The header does not fit, so the code saves this master row in section 1. The
                    ' next page starts by re-evaluating and printing this same master.
                    If (yPos + yPos1) > MaxHeight Then
                        Registro.Seccion = 1
                        Registro.MaestroFilaBD = N
                        ev.HasMorePages = True
                        Exit Sub
                    End If

                    '-------------------------------------------------------imprimir cabecera MAESTRO

                    For k = 0 To UBound(Maestro.Campos)
                        yPos += printFontBold.GetHeight(ev.Graphics)
                        footer = Dtext(ev, Maestro.Campos(k).width, Maestro.Campos(k).header_name, printFontBold)
                        ev.Graphics.DrawString(footer, printFontBold, Brushes.Black, LeftMargin, yPos, New StringFormat())

                        ' Each master field takes its own line: first the label is truncated to
                        ' the field width, then the value is looked up or formatted.
                        If IsNothing(Maestro.DataViewRef(N).Item(Maestro.Campos(k).db_name)) Then
                            footer = ""
                        Else
                            If IsNothing(Maestro.Campos(k).DataTableField) = False Then
                                ' Sorting the lookup view by the value column is what lets Find
                                ' search by that column. Find returns -1 when the value is absent,
                                ' which leaves the value blank.
                                With Maestro.Campos(k).DataTableField.DefaultView
                                    .Sort = Maestro.Campos(k).fieldValueName
                                    Dim index = .Find(Maestro.DataViewRef(N).Item(Maestro.Campos(k).db_name))

                                    If index >= 0 Then
                                        footer = .Item(index).Item(Maestro.Campos(k).fieldDisplayName).ToString().Trim()
                                    Else
                                        footer = ""
                                    End If
                                End With
                            Else
                                footer = DTextoFormateado(Maestro.DataViewRef(N).Item(Maestro.Campos(k).db_name), UCase(Maestro.Campos(k).format))
                            End If
                        End If

                        ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + Maestro.Campos(k).width, yPos, New StringFormat())
                    Next

                    If Maestro.m_InicioCabecera > 0 Then
                        yPos += Maestro.m_InicioCabecera
                    Else
                        yPos += printFontHeader.GetHeight(ev.Graphics)
                    End If
                    ' The master header is done; detail printing starts at the first detail row.
                    Registro.Seccion = 2
                    Registro.DetalleFilaBD = 0

                End If
            End If

            ' This block runs each time section 2 is entered, so the column header row is repeated
            ' at the top of every page where a master's detail continues.
            If Registro.Seccion = 2 Then
                iPos = 0

                yPos += printFontHeader.GetHeight(ev.Graphics)
                ' The first three detail fields form the leading header cells, followed by the
                ' five fixed time-record columns with hard-coded widths of 50, 50, 50, 60 and 120.
                For k = 0 To 2

                    footer = Dtext(ev, Detalle.Campos(k).width, Detalle.Campos(k).header_name, printFontHeader)
                    ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                    ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, Detalle.Campos(k).width, printFont.GetHeight(ev.Graphics))
                    iPos += Detalle.Campos(k).width
                Next


                footer = Dtext(ev, 50, "Entrada", printFontHeader)
                ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                iPos += 50

                footer = Dtext(ev, 50, "Salida", printFontHeader)
                ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                iPos += 50

                footer = Dtext(ev, 50, "Tiempo", printFontHeader)
                ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                iPos += 50

                footer = Dtext(ev, 60, "SubCod", printFontHeader)
                ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 60, printFont.GetHeight(ev.Graphics))
                iPos += 60

                footer = Dtext(ev, 120, "Descripcion", printFontHeader)
                ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 120, printFont.GetHeight(ev.Graphics))
                iPos += 120

                ' iPosX keeps the x position where the visible extra fields (index 3 and above)
                ' begin, so their values can be drawn there later on the detail row's first line.
                iPosX = iPos
                '----------------------------------campos visibles detalle-----------------------------------
                If UBound(Detalle.Campos) > 2 Then
                    For k = 3 To UBound(Detalle.Campos.ToArray)

                        If Detalle.Campos(k).Visible = True Then
                            footer = Dtext(ev, Detalle.Campos(k).width, Detalle.Campos(k).header_name, printFontHeader)
                            ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, Detalle.Campos(k).width, printFont.GetHeight(ev.Graphics))
                            iPos += Detalle.Campos(k).width
                        End If
                    Next
                End If

                ' Resumes at the detail row saved when the previous page ran out of room;
                ' otherwise it starts at 0, as set after the header.
                For n1 = Registro.DetalleFilaBD To Detalle.DataViewRef.Count - 1

                    ' Selects this detail row's time records, ordered by Fentrada, so they print
                    ' in chronological order.
                    Dim dataView1 As DataView = MarcajesDataTableRef.DefaultView
                    dataView1.RowFilter = "id_resultados = " & Detalle.DataViewRef(n1).Item("id").ToString

                    dataView1.Sort = "Fentrada"

                    Dim RegistroContieneValoresMayoresCero As Boolean = False
                    For k = 0 To dataView1.Count - 1
                        If DNum(dataView1(k).Item("tiempo"), "TEXT_TIEMPO") > 0 Then
                            RegistroContieneValoresMayoresCero = True
                            Exit For
                        End If
                    Next

                    ' Detail rows without a positive time are not drawn and add nothing to
                    ' Totales. They still reach the Select Case below, so a week or month can
                    ' close on such a row.
                    If RegistroContieneValoresMayoresCero = True Then
                        Dim cntROW
                        Dim Subtotal
                        Dim yPos2

                        ' Space check: the number of records plus 2 when there are any, plus 5
                        ' more lines. For example, 4 records at a height of 12 need (4+2+5)*12 =
                        ' 132. If that passes MaxHeight, the row moves to the next page.
                        cntROW = dataView1.Count

                        If cntROW > 0 Then
                            cntROW = cntROW + 2
                        End If

                        Subtotal = printFont.GetHeight(ev.Graphics) * (cntROW + 5)

                        ' The code saves the master and detail row in section 2. Totales is a
                        ' field, so the current master's running sums carry over to the next page.
                        If (yPos + Subtotal) > MaxHeight Then
                            Registro.Seccion = 2
                            Registro.MaestroFilaBD = N
                            Registro.DetalleFilaBD = n1
                            ev.HasMorePages = True
                            Exit Sub
                        End If

                        iPos = 0
                        yPos += printFont.GetHeight(ev.Graphics)

                        ' yPos2 remembers this row's first line, because the record lines move
                        ' yPos down before the extra fields are drawn back on that first line.
                        yPos2 = yPos
                        For k = 0 To 2
                            If IsNothing(Detalle.DataViewRef(n1).Item(Detalle.Campos(k).db_name)) Then
                                footer = ""
                            Else
                                If IsNothing(Detalle.Campos(k).DataTableField) = False Then
                                    footer = DValorAsociado(n1, k)
                                Else
                                    footer = DTextoFormateado(Detalle.DataViewRef(n1).Item(Detalle.Campos(k).db_name), UCase(Detalle.Campos(k).format))
                                End If
                            End If
                            footer = Dtext(ev, Detalle.Campos(k).width, footer, printFont)
                            ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, Detalle.Campos(k).width, printFont.GetHeight(ev.Graphics))

                            iPos += Detalle.Campos(k).width
                        Next

                        ' iPosYEntrada is the x position where the Entrada column starts, after
                        ' the three leading fields.
                        Dim iPosYEntrada = iPos

                        If dataView1.Count > 0 Then

                            ' One line per time record. Each line redraws the empty boxes under
                            ' the three leading fields and the visible extra fields, so the grid
                            ' stays continuous down the whole block.
                            For n3 = 0 To dataView1.Count - 1
                                iPos = 0
                                For k = 0 To 2
                                    ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, Detalle.Campos(k).width, printFont.GetHeight(ev.Graphics))
                                    iPos += Detalle.Campos(k).width
                                Next


                                iPos = iPosYEntrada

                                footer = Dtext(ev, 50, dataView1(n3).Item("entrada"), printFont)
                                ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                                iPos += 50

                                footer = Dtext(ev, 50, dataView1(n3).Item("salida"), printFont)
                                ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                                iPos += 50

                                footer = Dtext(ev, 50, dataView1(n3).Item("tiempo"), printFont)
                                ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                                iPos += 50

                                footer = Dtext(ev, 60, dataView1(n3).Item("SubCodigo"), printFont)
                                ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 60, printFont.GetHeight(ev.Graphics))
                                iPos += 60


                                footer = Dtext(ev, 120, dataView1(n3).Item("descripcion"), printFont)
                                ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                                ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 120, printFont.GetHeight(ev.Graphics))
                                iPos += 120
                                If UBound(Detalle.Campos) > 2 Then
                                    For k = 3 To UBound(Detalle.Campos.ToArray)
                                        If Detalle.Campos(k).Visible = True Then
                                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, Detalle.Campos(k).width, printFont.GetHeight(ev.Graphics))
                                            iPos += Detalle.Campos(k).width
                                        End If
                                    Next
                                End If

                                ' yPos advances only between records, so it ends on the last
                                ' record's line. The next detail row adds one line at its start.
                                If n3 < dataView1.Count - 1 Then
                                    yPos += printFont.GetHeight(ev.Graphics)
                                End If
                            Next
                        Else
                            iPos = iPosYEntrada

                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                            iPos += 50

                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                            iPos += 50

                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 50, printFont.GetHeight(ev.Graphics))
                            iPos += 50

                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 60, printFont.GetHeight(ev.Graphics))
                            iPos += 60

                            ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, 120, printFont.GetHeight(ev.Graphics))
                            iPos += 120

                            If UBound(Detalle.Campos) > 2 Then
                                For k = 3 To UBound(Detalle.Campos.ToArray)
                                    If Detalle.Campos(k).Visible = True Then
                                        ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, Detalle.Campos(k).width, printFont.GetHeight(ev.Graphics))
                                        iPos += Detalle.Campos(k).width
                                    End If
                                Next
                            End If
                        End If


                        ' Keeps the y position after the record lines, because yPos is rewound to
                        ' yPos2 to draw the extra fields.
                        Dim iPosYPlus = yPos

                        If UBound(Detalle.Campos) > 2 Then
                            yPos = yPos2
                            iPos = iPosX

                            For k = 3 To UBound(Detalle.Campos.ToArray)
                                If Detalle.Campos(k).Visible = True Then
                                    If IsNothing(Detalle.DataViewRef(n1).Item(Detalle.Campos(k).db_name)) Then
                                        footer = ""
                                    Else
                                        If IsNothing(Detalle.Campos(k).DataTableField) = False Then
                                            footer = DValorAsociado(n1, k)
                                        Else
                                            ' A field's value is shown only when its Formula is
                                            ' non-empty; otherwise the cell stays blank, although
                                            ' the value can still be totaled below.
                                            If Detalle.Campos(k).Formula > "" Then
                                                footer = DTextoFormateado(Detalle.DataViewRef(n1).Item(Detalle.Campos(k).db_name), UCase(Detalle.Campos(k).format))
                                            Else
                                                footer = ""
                                            End If
                                        End If
                                    End If

                                    footer = Dtext(ev, Detalle.Campos(k).width, footer, printFont)
                                    ev.Graphics.DrawString(footer, printFont, Brushes.Black, LeftMargin + iPos, yPos, New StringFormat())
                                    ev.Graphics.DrawRectangle(Pens.Silver, LeftMargin + iPos, yPos, Detalle.Campos(k).width, printFont.GetHeight(ev.Graphics))
                                    iPos += Detalle.Campos(k).width
                                End If
                                ' Every CalculaTotal field from index 3 on is summed whether or
                                ' not it is visible. The value is parsed by the field's format;
                                ' for example, TEXT_TIEMPO "1:30" adds 90. Fields 0 to 2 are never
                                ' totaled here.
                                If Detalle.Campos(k).CalculaTotal = True Then
                                    Dim numero As Single = DNum(Detalle.DataViewRef(n1).Item(Detalle.Campos(k).db_name), UCase(Detalle.Campos(k).format))
                                    Totales(k) += numero
                                End If
                            Next

                        End If

                        ' Continues below whichever is lower: the last record line or the
                        ' extra-field line.
                        If yPos < iPosYPlus Then
                            yPos = iPosYPlus
                        End If
                    End If


                    Select Case TipoCierre
                        Case 0
                            ' Per-user close: after the master's last detail row, using the full
                            ' report range as the subtotal period. Totales is zeroed when the next
                            ' master is printed.
                            If n1 = Detalle.DataViewRef.Count - 1 Then
                                ImprimirResultadosRegMaestro(xOffset, yPos, ev, N, n1, MaxHeight, LeftMargin, Fecha_desde, Fecha_hasta)

                            End If
                        Case 1
                            Dim dfecha As Date

                            ' Weekly and monthly closes need a Fecha column in the detail rows.
                            dfecha = Detalle.DataViewRef(n1).Item("Fecha")

                            ' DayOfWeek 0 is Sunday. The loop walks back to that week's Monday;
                            ' DateSerial with day 0 rolls into the previous month. For example,
                            ' Sunday the 14th gives Monday the 8th, raised to Fecha_desde if the
                            ' range starts later.
                            If (dfecha.DayOfWeek = 0) Or (n1 = Detalle.DataViewRef.Count - 1) Then
                                Dim FechaTMP As Date = dfecha

                                Do While FechaTMP.DayOfWeek <> DayOfWeek.Monday
                                    FechaTMP = DateSerial(FechaTMP.Year, FechaTMP.Month, FechaTMP.Day - 1)
                                Loop
                                If FechaTMP < Fecha_desde Then
                                    FechaTMP = Fecha_desde
                                End If

                                ImprimirResultadosRegMaestro(xOffset, yPos, ev, N, n1, MaxHeight, LeftMargin, FechaTMP, dfecha)

                                ' Totales is zeroed after the close so the next week starts from
                                ' nothing; the closed values were already added into
                                ' TotalesMaestro.
                                For k = 0 To UBound(Detalle.Campos)
                                    Totales(k) = 0
                                Next

                            End If

                        Case 2
                            Dim dfecha As Date, Dias

                            dfecha = Detalle.DataViewRef(n1).Item("Fecha")
                            Dias = DateTime.DaysInMonth(dfecha.Year, dfecha.Month)

                            ' Monthly close on the month's last day or the last row. The period
                            ' starts on the 1st unless Fecha_desde is later; for example, with a
                            ' range starting 10 March and a row on 31 March, the subtotal reads
                            ' 10/03-31/03.
                            If (dfecha.Day = Dias) Or (n1 = Detalle.DataViewRef.Count - 1) Then
                                Dim Fecha1 As Date

                                If Fecha_desde < DateSerial(dfecha.Year, dfecha.Month, 1) Then
                                    Fecha1 = DateSerial(dfecha.Year, dfecha.Month, 1)
                                Else
                                    Fecha1 = Fecha_desde
                                End If


                                ImprimirResultadosRegMaestro(xOffset, yPos, ev, N, n1, MaxHeight, LeftMargin, Fecha1, dfecha)

                                For k = 0 To UBound(Detalle.Campos)
                                    Totales(k) = 0
                                Next

                            End If
                    End Select
                Next

                ' When each master gets its own page, the code moves on to the next master and
                ' forces a new page.
                If Maestro.RegistroPorPagina = True Then
                    Registro.Seccion = 1
                    Registro.MaestroFilaBD = N + 1
                    Registro.DetalleFilaBD = n1
                    ev.HasMorePages = True
                    Exit Sub
                End If

                ' The code adds the trailing gap and returns to section 1, so the next loop
                ' iteration prints the next master's header.
                yPos += Maestro.m_FinalCabecera
                Registro.Seccion = 1
            End If
        Next
        '-------------------------------------------imprimir totales maestro----------------------------
        If BolRegMayorCero = True Then
            yPos += printFontBold.GetHeight(ev.Graphics)
            Dim TotalesHeigth = printFontBold.GetHeight(ev.Graphics) * 3
            If (yPos + TotalesHeigth) > MaxHeight Then
                ' Section 3 with MaestroFilaBD equal to the master count makes the next page skip
                ' the master loop and print only these totals.
                Registro.Seccion = 3
                Registro.MaestroFilaBD = N
                Registro.DetalleFilaBD = n1
                ev.HasMorePages = True
                Exit Sub
            End If

            yPos += printFontHeader.GetHeight(ev.Graphics)


            iPos = 0

            ' Header row for the totals. Only visible fields advance x, and only totaled fields
            ' get a label, so the columns line up with the subtotal values drawn at xOffset.
            For k = 0 To UBound(Detalle.Campos)

                If Detalle.Campos(k).Visible = True Then
                    If (Detalle.Campos(k).CalculaTotal = True) Then
                        footer = Dtext(ev, Detalle.Campos(k).width, Detalle.Campos(k).header_name, printFontHeader)
                        ev.Graphics.DrawString(footer, printFontHeader, Brushes.Black, LeftMargin + xOffset + iPos, yPos, New StringFormat())
                    End If
                    iPos += Detalle.Campos(k).width
                End If

            Next

            '----------------------------imprimir los totales maestro
            yPos += printFontHeader.GetHeight(ev.Graphics) * 2

            iPos = 0

            ' The "Totales:" label is drawn once, 100 units left of the first visible totaled
            ' column.
            Dim bPrimerTotal As Boolean = False

            For k = 0 To UBound(Detalle.Campos)

                If Detalle.Campos(k).Visible = True Then
                    If (Detalle.Campos(k).CalculaTotal = True) Then
                        If bPrimerTotal = False Then
                            footer = Dtext(ev, 100, "Totales:", printFontBold)
                            ev.Graphics.DrawString(footer, printFontBold, Brushes.Black, LeftMargin + iPos + xOffset - 100, yPos, New StringFormat())
                            bPrimerTotal = True
                        End If

                        footer = Dtext(ev, Detalle.Campos(k).width, DTextoFormateadoTotales(TotalesMaestro(k), UCase(Detalle.Campos(k).format)), printFontBold)
                        ev.Graphics.DrawString(footer, printFontBold, Brushes.Black, LeftMargin + iPos + xOffset, yPos, New StringFormat())

                    End If

                    iPos += Detalle.Campos(k).width
                End If
            Next
        End If

        ' Last page. Resetting the cursor lets printing from the preview render the document again
        ' from page one.
        ev.HasMorePages = False


        Inicializar()
    End Sub

    ''' <summary>
    ''' Prints one subtotal line for a period. It evaluates each totaled field's closing formula,
    ''' writes the results back into Totales and adds every field into TotalesMaestro. yPos is
    ''' ByRef, so the caller continues below the subtotal line.
    ''' </summary>
    Private Sub ImprimirResultadosRegMaestro(ByVal xOffset, ByRef yPos, ByRef ev, ByRef cntROW, ByRef cntROW1, ByRef MaxHeight, ByRef LeftMargin, ByVal FechaDesdeTemp, ByVal FechaHastaTemp)
        Dim footer
        Dim reg As Boolean = False
        ' With no totaled field, nothing is drawn or accumulated, and only one bold line of space
        ' is added.
        For k = 0 To UBound(Detalle.Campos)
            If Detalle.Campos(k).CalculaTotal = True Then
                reg = True
                Exit For
            End If
        Next
        If reg = True Then
            yPos += printFontBold.GetHeight(ev.Graphics) * 2

            Dim iPos = 0
            Dim NumerosMes As Integer
            Dim compiladorEx As New C_CompiladorEx
            ' Registers each totaled field's current sum under its header name, so closing
            ' formulas can refer to other columns by header.
            For k = 0 To UBound(Detalle.Campos)
                If Detalle.Campos(k).CalculaTotal = True Then
                    compiladorEx.Add(Detalle.Campos(k).header_name, Totales(k))
                End If
            Next

            Dim HorasContrato As Object = 0

            ' A connection is opened for each close. Contract hours use the whole report range,
            ' not the subtotal period, together with the ID_usuario of the current master.
            Using conn As New System.Data.OleDb.OleDbConnection(CadenaConexionBD)
                conn.Open()

                HorasContrato = DevuelveHorasContratoPeriodo_(conn, ID_usuario, Fecha_desde, Fecha_hasta)
                compiladorEx.Add("_HORASCONTRATO", HorasContrato)
                compiladorEx.Add("PRECIOA", DevuelvePrecio_(conn, ID_usuario, "precioA"))
                compiladorEx.Add("PRECIOB", DevuelvePrecio_(conn, ID_usuario, "precioB"))
                compiladorEx.Add("PRECIOC", DevuelvePrecio_(conn, ID_usuario, "precioC"))
                compiladorEx.Add("PRECIOD", DevuelvePrecio_(conn, ID_usuario, "precioD"))
            End Using

            NumerosMes = DateTime.DaysInMonth(Fecha_desde.Year, Fecha_desde.Month)
            ' _MES is 1 only when the range starts on day 1 and ends on the last day of
            ' Fecha_desde's month. _DIASMES is always the length of Fecha_desde's month, e.g. 30 for
            ' a 30-day month.
            If M_resultados.MesCompleto(Fecha_desde, Fecha_hasta) Then
                compiladorEx.Add("_MES", 1)
            Else
                compiladorEx.Add("_MES", 0)
            End If
            compiladorEx.Add("_DIASMES", NumerosMes)

            Dim numero As Double
            Dim bTotalesError As Boolean

            Dim bMostradoCabeceraSubtotal As Boolean

            iPos = 0
            bMostradoCabeceraSubtotal = False

            For k = 0 To UBound(Detalle.Campos)
                ' The subtotal label with the period dates is drawn once, 180 units left of the
                ' first totaled column.
                If Detalle.Campos(k).CalculaTotal = True Then
                    If bMostradoCabeceraSubtotal = False Then
                        footer = Dtext(ev, 180, "Subtotal " & Format(FechaDesdeTemp, "dd/MM/yy") & "-" & Format(FechaHastaTemp, "dd/MM/yy") & ":", printFontBold)
                        ev.Graphics.DrawString(footer, printFontBold, Brushes.Black, LeftMargin + xOffset + iPos - 180, yPos, New StringFormat())
                        bMostradoCabeceraSubtotal = True
                    End If


                    bTotalesError = False

                    ' Fields are processed in order: a formula result replaces Totales(k) and is
                    ' registered again under its header, so later formulas see the closed value
                    ' while earlier ones saw the raw sum. A False result keeps the raw sum but
                    ' prints ERROR; an exception zeros the value.
                    If Detalle.Campos(k).Formula_Cierre > "" Then
                        Try
                            If compiladorEx.CalculaDouble(UCase(Detalle.Campos(k).Formula_Cierre), numero) Then
                                Totales(k) = CSng(numero)
                                compiladorEx.Add(Detalle.Campos(k).header_name, Totales(k))
                            Else
                                bTotalesError = True
                            End If
                        Catch ex As Exception
                            Totales(k) = 0
                            bTotalesError = True
                        End Try
                    End If



                    If Detalle.Campos(k).Visible = True Then
                        If bTotalesError = True Then
                            footer = Dtext(ev, Detalle.Campos(k).width, "ERROR", printFontBold)
                        Else
                            footer = Dtext(ev, Detalle.Campos(k).width, DTextoFormateadoTotales(Totales(k), UCase(Detalle.Campos(k).format)), printFontBold)

                        End If

                        ev.Graphics.DrawString(footer, printFontBold, Brushes.Black, LeftMargin + xOffset + iPos, yPos, New StringFormat())
                    End If

                End If

                ' x advances for every visible field, totaled or not, matching the layout of the
                ' grid and the final totals.
                If Detalle.Campos(k).Visible = True Then
                    iPos += Detalle.Campos(k).width
                End If

                ' Every field is added, including ones marked ERROR; non-totaled fields contribute
                ' zero because Totales is never raised for them.
                TotalesMaestro(k) += Totales(k)
            Next
        End If
        yPos += printFontBold.GetHeight(ev.Graphics)

    End Sub

    ''' <summary>
    ''' Creates the fonts, binds both tables' DefaultViews, applies the master sort and the page and
    ''' printer settings, resets the cursor, attaches PrintPage and shows the preview as a non-modal
    ''' window owned by Form1. It returns "" on success or the exception message.
    ''' </summary>
    Public Function VisualizarDocumento() As String
        Try
            printFontTitulo = New Font("Arial", 14, (FontStyle.Bold Or FontStyle.Italic))
            printFontHeader = New Font("Arial", 8, FontStyle.Bold)

            printFont = New Font("Arial", 8)
            printFontBold = New Font("Arial", 8, FontStyle.Bold)
            printFontTotales = New Font("Arial", 8, FontStyle.Bold)
            printFontPagina = New Font("Arial", 8)
            printFontItalic = New Font("Arial", 8, FontStyle.Italic)

            If Maestro.RegistroPorPagina = False Then
                Maestro.RegistroPorPagina = False
            End If

            Maestro.DataViewRef = Maestro.DataTableRef.DefaultView

            If Maestro.Sort > "" Then
                Maestro.DataViewRef.Sort = Maestro.Sort
            End If

            PrintDocumentRef.DefaultPageSettings = pageSettings
            PrintDocumentRef.PrinterSettings = printerSettings

            ' The detail view is the table's shared DefaultView; PrintPage replaces its RowFilter
            ' for each master.
            Detalle.DataViewRef = Detalle.DataTableRef.DefaultView

            Inicializar()
            AddHandler PrintDocumentRef.PrintPage, AddressOf Me.PrintDocumentRef_PrintPage

            PrintPreviewDialogRef.Document = PrintDocumentRef

            PrintPreviewDialogRef.FindForm.WindowState = Windows.Forms.FormWindowState.Maximized
            PrintPreviewDialogRef.FindForm.Text = TituloFormulario
            PrintPreviewDialogRef.PrintPreviewControl.Dock = DockStyle.Fill
            PrintPreviewDialogRef.PrintPreviewControl.Zoom = 1
            PrintPreviewDialogRef.Show(Form1) 'del padre


            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function


    ''' <summary>
    ''' Puts the cursor back at the first page, first master and first detail row. It is called
    ''' before showing the preview and again after the last page.
    ''' </summary>
    Private Sub Inicializar()
        Registro.pageCount = 0
        Registro.Seccion = 0
        Registro.MaestroFilaBD = 0
        Registro.DetalleFilaBD = 0
    End Sub


    ''' <summary>
    ''' Fits text to a width: DBNull becomes "", and otherwise the last character is removed until
    ''' the measured width is no more than width. For example, if "Descripcion" measures 55 in a
    ''' width of 50, characters are dropped until it fits.
    ''' </summary>
    Private Function Dtext(ByRef ev, ByVal width, ByVal Texto, ByRef fuente) As String
        If Texto.Equals(System.DBNull.Value) = True Then
            Texto = ""
        Else
            Dim medida As SizeF = ev.Graphics.MeasureString(Texto.ToString().Trim(), fuente)
            While medida.Width > width
                Texto = Mid(Texto, 1, Len(Texto) - 1)
                medida = ev.Graphics.MeasureString(Texto, fuente)
            End While
        End If
        Return Texto
    End Function

    ''' <summary>
    ''' Formats a value for display by its upper-cased format name: TEXT and unknown formats print
    ''' trimmed text, BOOLEAN prints "SI" only for True, and DATE and DATETIME use
    ''' day/month/two-digit year. Any exception yields "ERR".
    ''' </summary>
    Public Function DTextoFormateado(ByVal Campo, ByVal Formato) As String
        Dim texto = ""

        Try
            Select Case Formato
                Case "TEXT"
                    texto = Campo.ToString().Trim()
                Case "BOOLEAN"
                    If Campo = True Then
                        texto = "SI"
                    Else
                        texto = ""
                    End If
                Case "DATE"
                    texto = Format(Campo, "dd/MM/yy")
                Case "DATETIME"
                    texto = Format(Campo, "dd/MM/yy HH:mm:ss")
                Case Else
                    texto = Campo.ToString().Trim()
            End Select
            Return texto
        Catch ex As Exception
            Return "ERR"
        End Try
    End Function

    ''' <summary>
    ''' Formats a Single total. TEXT_NUMERICO prints whole numbers as is and others with two
    ''' decimals (3 gives "3", 2.5 gives "2.50"). TEXT_TIEMPO turns minutes into HHH:MM (135 gives
    ''' "002:15"). TEXT_EURO uses two decimals and the euro sign. Errors give "ERR".
    ''' </summary>
    Public Function DTextoFormateadoTotales(ByVal Campo, ByVal Formato) As String
        Dim texto = ""
        Dim horas, minutos
        Try

            Select Case Formato
                Case "TEXT_NUMERICO"
                    If CSng(Campo.ToString()) Mod 1 = 0 Then
                        texto = Campo.ToString()
                    Else
                        texto = Format(CSng(Campo.ToString()), "0.00")
                    End If


                Case "TEXT_TIEMPO"
                    horas = Int(Campo / 60)
                    minutos = Campo - horas * 60

                    texto = Format(horas, "000") & ":" & Format(minutos, "00")

                Case "TEXT_EURO"

                    texto = Format(Campo, "0.00 €")
                Case Else

                    texto = Campo.ToString().Trim()
            End Select
            Return texto
        Catch ex As Exception
            Return "ERR"
        End Try
    End Function

    ''' <summary>
    ''' Parses a value into a Single by format. TEXT_TIEMPO splits on ":" into minutes ("7:45" gives
    ''' 465). TEXT_EURO drops the last two characters before converting. Unknown formats, including
    ''' TEXT, give 0, and any conversion error gives 0.
    ''' </summary>
    Public Function DNum(ByVal Campo, ByVal Formato) As Single
        Dim numero As Single
        Dim horas
        Try
            Select Case Formato
                Case "TEXT_NUMERICO"
                    numero = CSng(Campo)
                Case "TEXT_TIEMPO"
                    horas = Split(Campo, ":")
                    numero = CSng(horas(0)) * 60 + CSng(horas(1))

                Case "TEXT_EURO"
                    numero = Mid(Campo, 1, Len(Campo) - 2)
                Case Else
                    numero = 0
            End Select
            Return numero
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Lookup for detail field Col on detail row Row, the same as the master path: it sorts the
    ''' lookup table's DefaultView by the value column, finds the row's value and returns the
    ''' display column trimmed, or "" when there is no lookup table or no match.
    ''' </summary>
    Private Function DValorAsociado(ByVal Row, ByVal Col) As String
        If IsNothing(Detalle.Campos(Col).DataTableField) Then
            Return ""
        End If

        Dim texto = ""
        With Detalle.Campos(Col).DataTableField.DefaultView

            .Sort = Detalle.Campos(Col).fieldValueName
            Dim index = .Find(Detalle.DataViewRef(Row).Item(Detalle.Campos(Col).db_name))
            If index >= 0 Then
                texto = .Item(index).Item(Detalle.Campos(Col).fieldDisplayName).ToString().Trim()
            End If
        End With

        Return texto

    End Function

End Class
