' Builds one day's result row for a user from that day's clock punches. Punches are loaded into a
' local table, sorted by time and grouped into entry/exit pairs in an array of Parejas_. A second
' pass closes or bridges pairs next to incidences that IsIncidenciaLaboral accepts, and a filter
' keeps only the pairs that match the subcode and the reference incidence table. Kept pairs with
' an incidence of type 5 or 6 become C_Franjas intervals, which add detail rows and per-incidence
' minute totals. The totals then go into a C_CompiladorEx, whose formulas fill the named columns
' of the summary row.
Imports System.Data.OleDb

Partial Module M_resultados

    'Calcula el resultado para un día de producción, aunque el inicio no sea a las 00 del día
    'en el que se inicia
    Private Sub CalcularResultadoDiaProduccion_(ByRef Connection As OleDbConnection, ByVal Fecha As Date, ByVal IDusuario As Integer, ByRef temp_resultados As DataTable, ByRef temp_resultados_detalle As DataTable, ByRef formulas As DataTable, ByVal SubCodigo As Integer, ByRef TableIncidenciasRef As DataTable)
        Dim formula As String
        Dim nombre_hora As String
        Dim HT As Integer, HN As Integer, HX As Integer, HND As Integer, HNN As Integer, HXD As Integer, HXN As Integer
        Dim compilador_ex As C_CompiladorEx
        ' Indexed by Fecha.DayOfWeek, where Sunday is 0, so Monday (1) gives "L" and Sunday gives
        ' "D".
        Dim dia() As String = {"D", "L", "M", "X", "J", "V", "S"}
        Dim row_resultados As DataRow, franjas As C_Franjas
        Dim dv_marcajes As DataView
        Dim f_ As Date
        Dim item_, id_resultado
        Dim i, j, k, l As Integer
        Dim parejas_() As M_resultados.Parejas_
        Dim marcajes() As M_resultados.Parejas_
        Dim retraso As Integer
        Dim incidencia As Integer
        Dim ausencia As Integer
        Dim parejas_incompletas As Integer
        Dim tipo_incidencia
        'Variables útiles
        Dim dato_
        Dim _semana_completa
        Dim _jornada
        Dim _curso_completo
        Dim _descripcion
        Dim _vacaciones, _laboral, _festivo, _presencia

        _vacaciones = 0
        _laboral = 0
        _festivo = 0
        _presencia = 0

        ' Receives the punches for Fecha and IDusuario from SeleccionarMarcajesControlHorario_.
        ' FechaHora is the sort key used below.
        Dim TableMarcajesControlHorario = New DataTable
        TableMarcajesControlHorario.Columns.Add("id", GetType(Integer))
        TableMarcajesControlHorario.Columns.Add("numero_terminal", GetType(Byte))
        TableMarcajesControlHorario.Columns.Add("codigo_incidencia", GetType(Byte))
        TableMarcajesControlHorario.Columns.Add("entrada_salida", GetType(Byte))
        TableMarcajesControlHorario.Columns.Add("tarjeta", GetType(Integer))
        TableMarcajesControlHorario.Columns.Add("subcodigo", GetType(Integer))
        TableMarcajesControlHorario.Columns.Add("tipo", GetType(Byte))
        TableMarcajesControlHorario.Columns.Add("habilitado", GetType(Boolean))
        TableMarcajesControlHorario.Columns.Add("id_usuario", GetType(Integer))

        TableMarcajesControlHorario.Columns.Add("FechaHora", GetType(Date))

        SeleccionarMarcajesControlHorario_(Connection, Fecha, IDusuario, TableMarcajesControlHorario)
        Dim num As Integer = 0

        ' Both arrays start with one element in Estado 0, so UBound is 0 even with no punches, and
        ' later loops still visit that empty slot. Estado means 0 = empty, 1 = entry only, 2 =
        ' exit only, 3 = complete pair.
        ReDim Preserve parejas_(num)
        parejas_(num).Estado = 0

        ReDim Preserve marcajes(num)
        marcajes(num).Estado = 0


        'Lee todas los marcajes
        If TableMarcajesControlHorario.Rows.Count > 0 Then
            _presencia = 1
        Else
            _presencia = 0
        End If

        dv_marcajes = TableMarcajesControlHorario.DefaultView
        ' Sorting by time makes pairing follow chronological order, so an exit closes the latest
        ' open entry.
        dv_marcajes.Sort = "FechaHora"

        For k = 0 To dv_marcajes.Count - 1
            ' Entrada_Salida 0 is an entry and 1 is an exit. Any other value matches no case and
            ' the punch is ignored.
            dato_ = dv_marcajes(k).Item("Entrada_Salida")

            Select Case dato_
                Case 0
                    ' An entry opens a new slot unless the current one is empty, so two entries in
                    ' a row leave the first at Estado 1. Example: entries at 08:00 and 09:00 and
                    ' an exit at 13:00 give [08:00, Estado 1] and [09:00–13:00, Estado 3].
                    If marcajes(num).Estado <> 0 Then
                        num += 1
                        ReDim Preserve marcajes(num)
                        marcajes(num).Estado = 0
                    End If
                    marcajes(num).Fentrada = dv_marcajes(k).Item("FechaHora")
                    marcajes(num).IncidenciaEntrada = dv_marcajes(k).Item("codigo_incidencia")
                    marcajes(num).Estado = 1
                    marcajes(num).SubCodigo = dv_marcajes(k).Item("subcodigo")
                Case 1
                    ' An exit starts a new slot only when the current one already has an exit.
                    ' After an entry it completes the pair (3); on an empty slot it gives an
                    ' exit-only slot (2).
                    If marcajes(num).Estado = 2 Or marcajes(num).Estado = 3 Then
                        num += 1
                        ReDim Preserve marcajes(num)
                        marcajes(num).Estado = 0
                    End If
                    marcajes(num).Fsalida = dv_marcajes(k).Item("FechaHora")
                    marcajes(num).IncidenciaSalida = dv_marcajes(k).Item("codigo_incidencia")
                    If marcajes(num).Estado = 1 Then
                        marcajes(num).Estado = 3
                    Else
                        marcajes(num).Estado = 2
                    End If

            End Select
        Next

        ' The For bound and ultimo_marcaje are fixed here, so pairs appended inside the loop are
        ' not revisited and not treated as neighbours.
        Dim ultimo_marcaje As Integer = UBound(marcajes, 1)
        For i = 0 To UBound(marcajes, 1)
            Select Case marcajes(i).Estado
                Case 1
                    If i < ultimo_marcaje Then
                        ' An open entry followed by another entry is closed at the next entry's
                        ' time. If its own incidence qualifies, the closing incidence is copied
                        ' from the entry. Otherwise it is closed with incidence 0, but only when
                        ' the next entry's incidence qualifies. The last slot stays open.
                        If (marcajes(i + 1).Estado = 1 Or marcajes(i + 1).Estado = 3) And IsIncidenciaLaboral(Connection, marcajes(i).IncidenciaEntrada) Then
                            marcajes(i).Fsalida = marcajes(i + 1).Fentrada
                            marcajes(i).IncidenciaSalida = marcajes(i).IncidenciaEntrada
                            marcajes(i).Estado = 3
                        Else
                            If (marcajes(i + 1).Estado = 1 Or marcajes(i + 1).Estado = 3) And IsIncidenciaLaboral(Connection, marcajes(i + 1).IncidenciaEntrada) Then
                                marcajes(i).Fsalida = marcajes(i + 1).Fentrada
                                marcajes(i).IncidenciaSalida = 0
                                marcajes(i).Estado = 3
                            End If
                        End If
                    End If
                Case 2
                    If i > 0 Then
                        ' An exit-only slot after a complete pair whose exit incidence qualifies
                        ' gets that exit time as its start and incidence 0.
                        If marcajes(i - 1).Estado = 3 And IsIncidenciaLaboral(Connection, marcajes(i - 1).IncidenciaSalida) Then
                            marcajes(i).Fentrada = marcajes(i - 1).Fsalida
                            marcajes(i).IncidenciaEntrada = 0
                            marcajes(i).Estado = 3
                        End If
                    End If
                Case 3
                    If i < ultimo_marcaje Then
                        If IsIncidenciaLaboral(Connection, marcajes(i).IncidenciaSalida) Then
                            ' Two consecutive complete pairs where the first leaves on a
                            ' qualifying incidence get a new pair that covers the gap between
                            ' them. It is appended at the end of the array with incidences 0 and
                            ' the default SubCodigo of 0.
                            If marcajes(i).Estado = 3 And IsIncidenciaLaboral(Connection, marcajes(i).IncidenciaSalida) And marcajes(i + 1).Estado = 3 Then
                                l = UBound(marcajes, 1) + 1
                                ReDim Preserve marcajes(l)
                                marcajes(l).Estado = 0
                                marcajes(l).IncidenciaEntrada = 0
                                marcajes(l).IncidenciaSalida = 0
                                marcajes(l).Fentrada = marcajes(i).Fsalida
                                marcajes(l).Fsalida = marcajes(i + 1).Fentrada
                                marcajes(l).Estado = 3
                            End If
                        End If
                    End If

            End Select
            ' Traces every slot after repair. Debug.Print only emits in debug builds.
            Debug.Print(i.ToString & "   " & marcajes(i).Fentrada.ToString & "  ->  " & marcajes(i).Fsalida.ToString)
        Next

        k = 0
        ' A slot is kept only when both checks add one. It must match SubCodigo, or any subcode
        ' when SubCodigo is 0 or less. Its entry incidence must also appear in
        ' TableIncidenciasRef's Codigo column. Gap pairs appended above have incidence 0 and
        ' subcode 0, so they pass only if code 0 is listed and SubCodigo is not positive.
        For i = 0 To UBound(marcajes, 1)
            incidencia = 0
            If SubCodigo > 0 Then
                If marcajes(i).SubCodigo = SubCodigo Then
                    incidencia = incidencia + 1
                End If
            Else
                incidencia = incidencia + 1
            End If

            For j = 0 To TableIncidenciasRef.Rows.Count - 1
                If TableIncidenciasRef.Rows(j).Item("Codigo") = marcajes(i).IncidenciaEntrada Then
                    incidencia = incidencia + 1
                    Exit For
                End If
            Next

            'Si es una pareja válida, almacenarla
            If incidencia = 2 Then
                ' parejas_ is refilled from index 0. If no slot passes, it keeps its single Estado
                ' 0 element.
                ReDim Preserve parejas_(k)
                parejas_(k) = marcajes(i)
                k += 1
            End If
        Next


        parejas_incompletas = 0
        'Buscar parejas incompletas
        For i = 0 To UBound(parejas_, 1)
            ' The flag ends as 1 exactly when some kept pair is entry-only or exit-only, because
            ' the loop exits at the first such pair.
            If parejas_(i).Estado = 0 Or parejas_(i).Estado = 3 Then
                parejas_incompletas = 0
            Else
                parejas_incompletas = 1
                Exit For
            End If
        Next

        'Cargar las franjas
        franjas = New C_Franjas(Fecha)

        tipo_incidencia = 0
        For i = 0 To UBound(parejas_, 1)
            ' Only complete pairs with a nonzero entry incidence whose type is 5 or 6 become
            ' intervals. The incidence is stored as the interval's Tag.
            If parejas_(i).Estado = 3 Then
                tipo_incidencia = 0

                If parejas_(i).IncidenciaEntrada > 0 Then
                    tipo_incidencia = SeleccionarIncidenciaTipo_(Connection, parejas_(i).IncidenciaEntrada)

                    If tipo_incidencia = 5 Or tipo_incidencia = 6 Then
                        franjas.AddSubCodigo(parejas_(i).Fentrada, parejas_(i).Fsalida, parejas_(i).IncidenciaEntrada, parejas_(i).SubCodigo)
                    End If
                End If
            End If
        Next

        'Sumar el tiempo por tipo de jornada
        Dim info_jornada(99) As Integer, estado_jornada(99) As Byte

        'Inicializar la información de las jornadas
        For i = 1 To 99
            ' Both arrays have indices 0 to 99. Index 0 is skipped here but is already 0 by
            ' default, and it is still exported as I00 and ISI00.
            info_jornada(i) = 0 'El número de minutos para la jornada
            estado_jornada(i) = 0 'El estado de la semana. 0=Sin trabajar, 1=Trabajada
        Next


        Dim AUS1 As Integer = 0
        Dim AUS2 As Integer = 0

        HT = 0

        Dim ITNJ As Integer
        Dim ITJ As Integer

        Dim INJ As Integer
        Dim IJ As Integer


        row_resultados = temp_resultados.NewRow
        row_resultados("id_usuario") = IDusuario
        ' Tipo_Dia is always "Lab" and LABORAL is always 1 for this calculation, and FESTIVO is 0.
        row_resultados("Dia") = dia(Val(Fecha.DayOfWeek)).ToString
        row_resultados("Fecha") = Fecha
        row_resultados("Tipo_Dia") = "Lab"

        _laboral = 1

        _festivo = 0

        row_resultados("horario") = ""
        If parejas_incompletas = 0 Then
            row_resultados("Estado") = ""
        Else
            row_resultados("Estado") = "Error, parejas incompletas"
        End If
        temp_resultados.Rows.Add(row_resultados)
        ' The id is read from the row just added, so temp_resultados must fill that column on Add.
        ' It links detail rows to this summary row.
        id_resultado = temp_resultados.Rows(temp_resultados.Rows.Count - 1).Item("id")


        'Recorrer las franjas. Ver si son IJ, INJ, ITNJ ó ITJ para sumar o trabajar
        IJ = 0 : INJ = 0 : ITNJ = 0 : ITJ = 0
        For i = 0 To franjas.Count - 1
            dato_ = 0 : _semana_completa = "" : _jornada = 0 : _curso_completo = 0
            dato_ = franjas.Franjas(i).Tag
            ' SeleccionarIncidencia_ fills _semana_completa and _jornada by reference. Only
            ' _jornada 5 (detail type 10, added to ITNJ) and 6 (detail type 11, added to ITJ) are
            ' counted. Example: Tag 7 gives the description "07 - " followed by the returned text.
            If SeleccionarIncidencia_(Connection, dato_, _semana_completa, _jornada, _curso_completo) Then
                Select Case _jornada
                    Case 5


                        _descripcion = ""
                        _descripcion = Format(dato_, "00") + " - " + _semana_completa
                        ADD_detalle(id_resultado, Format(franjas.Franjas(i).Inicio, "HH:mm"), Format(franjas.Franjas(i).Final, "HH:mm"), franjas.Franjas(i).Tiempo, _descripcion, 10, franjas.Franjas(i).Inicio, franjas.Franjas(i).SubCodigo, temp_resultados_detalle)
                        ITNJ += franjas.Franjas(i).Tiempo

                        ' Tags above 99 still add to ITNJ but would overrun info_jornada, so they
                        ' are skipped here.
                        If dato_ <= 99 Then
                            info_jornada(dato_) = info_jornada(dato_) + franjas.Franjas(i).Tiempo
                            estado_jornada(dato_) = 1
                        End If

                    Case 6

                        _descripcion = ""
                        _descripcion = Format(dato_, "00") + " - " + _semana_completa
                        ADD_detalle(id_resultado, Format(franjas.Franjas(i).Inicio, "HH:mm"), Format(franjas.Franjas(i).Final, "HH:mm"), franjas.Franjas(i).Tiempo, _descripcion, 11, franjas.Franjas(i).Inicio, franjas.Franjas(i).SubCodigo, temp_resultados_detalle)
                        ITJ += franjas.Franjas(i).Tiempo

                        If dato_ <= 99 Then
                            ' Minutes add up per incidence code, and ISI marks that code as
                            ' present for the day.
                            info_jornada(dato_) = info_jornada(dato_) + franjas.Franjas(i).Tiempo
                            estado_jornada(dato_) = 1
                        End If


                End Select

            End If
        Next

        For i = 0 To UBound(parejas_, 1)
            ' Each incomplete pair gets a detail row of type 12 with a warning text. Only the
            ' known time is filled, and f_ holds that timestamp.
            If parejas_(i).Estado <> 3 And parejas_(i).Estado <> 0 Then
                If parejas_(i).Estado = 1 Then
                    f_ = parejas_(i).Fentrada
                    dato_ = parejas_(i).Fentrada
                    item_ = Nothing
                    _semana_completa = "¡Falta salida!"
                Else
                    f_ = parejas_(i).Fsalida
                    dato_ = Nothing
                    item_ = parejas_(i).Fsalida
                    _semana_completa = "¡Falta entrada!"
                End If


                ADD_detalle(id_resultado, Format(dato_, "HH:mm"), Format(item_, "HH:mm"), DBNull.Value, _semana_completa, 12, f_, DBNull.Value, temp_resultados_detalle)

            End If
        Next

        compilador_ex = New C_CompiladorEx

        'Buscar el row_resultados
        row_resultados = temp_resultados.Rows.Find(id_resultado)
        If Not (row_resultados Is Nothing) Then
            'Se ha encontrado

            compilador_ex.Add("PRECIOA", DevuelvePrecio_(Connection, IDusuario, "precioA"))
            compilador_ex.Add("PRECIOB", DevuelvePrecio_(Connection, IDusuario, "precioB"))
            compilador_ex.Add("PRECIOC", DevuelvePrecio_(Connection, IDusuario, "precioC"))
            compilador_ex.Add("PRECIOD", DevuelvePrecio_(Connection, IDusuario, "precioD"))

            compilador_ex.Add("HT", HT)
            compilador_ex.Add("HN", HN)
            compilador_ex.Add("HX", HX)
            compilador_ex.Add("HND", HND)
            compilador_ex.Add("HNN", HNN)
            compilador_ex.Add("HXD", HXD)
            compilador_ex.Add("HXN", HXN)
            compilador_ex.Add("RET", retraso)
            compilador_ex.Add("AUS", ausencia)
            compilador_ex.Add("IJ", IJ)
            compilador_ex.Add("INJ", INJ)
            compilador_ex.Add("ITNJ", ITNJ)
            compilador_ex.Add("ITJ", ITJ)
            compilador_ex.Add("VACACIONES", _vacaciones)
            compilador_ex.Add("LABORAL", _laboral)
            compilador_ex.Add("FESTIVO", _festivo)
            compilador_ex.Add("ERROR", parejas_incompletas)
            compilador_ex.Add("PRESENCIA", _presencia)

            'Añadir las horas de cada tipo de jornada
            For k = 0 To 99
                ' Exposes one variable pair per code. Example: k = 12 gives "I12" (minutes) and
                ' "ISI12" (0 or 1).
                compilador_ex.Add("I" & Format(k, "00"), info_jornada(k))
                compilador_ex.Add("ISI" & Format(k, "00"), estado_jornada(k))
            Next

            Dim _fecha_semana As Date = Fecha
            ' DIA_SEMANA uses .NET numbering, with Sunday as 0 and Saturday as 6.
            Dim day As Integer = _fecha_semana.DayOfWeek
            Dim _d As Integer = _fecha_semana.Day
            Dim _m As Integer = _fecha_semana.Month
            Dim _y As Integer = _fecha_semana.Year

            compilador_ex.Add("DIA_SEMANA", day)
            compilador_ex.Add("DIA_MES", _d)
            compilador_ex.Add("MES", _m)
            compilador_ex.Add("AÑO", _y)
            compilador_ex.Add("IDHORARIO", 0)

            'Añadir el número de ausencias
            compilador_ex.Add("AUS1", AUS1)
            compilador_ex.Add("AUS2", AUS2)




            ' Each formula row writes one column of the summary row named by nombre_hora. Rows
            ' with an empty name are skipped.
            For i = 0 To formulas.Rows.Count - 1
                formula = formulas.Rows(i).Item("formula")
                nombre_hora = formulas.Rows(i).Item("nombre_hora")

                If nombre_hora > "" Then
                    If formula > "" Then

                        Try
                            Dim resultado_ As Double = 0
                            ' A failed evaluation or any exception writes "ERROR" to the column
                            ' instead of stopping the day's calculation.
                            If compilador_ex.CalculaDouble(formula, resultado_) Then

                                Select Case formulas.Rows(i).Item("tipo")
                                    Case 1
                                        ' Type 1 is formatted by DstrHora and type 2 as a currency
                                        ' string. Other types keep whole results as numbers, so 8
                                        ' stays 8, while 7.5 becomes the text "7.50".
                                        row_resultados(nombre_hora) = DstrHora(resultado_)
                                    Case 2
                                        row_resultados(nombre_hora) = Format(resultado_, "00.00 €")
                                    Case Else
                                        ' Mod 1 on a Double leaves the fractional part, so zero
                                        ' means a whole number.
                                        If resultado_ Mod 1 = 0 Then
                                            row_resultados(nombre_hora) = resultado_
                                        Else
                                            row_resultados(nombre_hora) = Format(resultado_, "0.00")
                                        End If

                                End Select
                            Else
                                row_resultados(nombre_hora) = "ERROR"
                            End If
                        Catch ex As Exception
                            row_resultados(nombre_hora) = "ERROR"
                        End Try

                    Else
                        ' An empty formula writes a zero placeholder in the format of its type, so
                        ' the column is never left unset.
                        Select Case formulas.Rows(i).Item("tipo")
                            Case 1
                                row_resultados(nombre_hora) = "000:00"
                            Case 2
                                row_resultados(nombre_hora) = "00.00 €"
                            Case Else
                                row_resultados(nombre_hora) = "0"
                        End Select

                    End If
                End If


            Next



        End If
    End Sub


End Module
