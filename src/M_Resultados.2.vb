' Computes one user's attendance result for a single day and writes it into the caller's result
' tables. The day's punches are sorted by time, paired into entries and exits, repaired where one
' side is missing, optionally narrowed to one subcode, and then adjusted by the schedule's
' flexibility windows and rounding. The complete pairs become presence bands. C_Franjas set
' operations (F_AND, F_NOT) combine them with the schedule frame, the non-productive break and
' fixed night hours into normal, extra, absence and incidence bands. One summary row is added to
' temp_resultados first, and its id is the parent of every detail row passed to ADD_detalle.
' Finally the minute totals are fed as named variables to C_CompiladorEx, and each formula's
' result is stored back in a column of that summary row.
Partial Module M_resultados
    ''' <summary>
    ''' The three tables are used in place. temp_resultados gets one new row per call and needs
    ''' columns id, id_usuario, Dia, Fecha, Tipo_Dia, horario and Estado, plus every nombre_hora
    ''' listed in formulas. temp_resultados_detalle only receives rows through ADD_detalle. formulas
    ''' is only read, each row giving formula, nombre_hora and tipo. A SubCodigo above zero keeps
    ''' only pairs whose entry carried that subcode; zero or less keeps them all.
    ''' </summary>
    Private Sub CalcularResultadoDia_(ByRef Connection As OleDb.OleDbConnection, ByVal Fecha As Date, ByVal IDusuario As Integer, _
                                     ByRef temp_resultados As DataTable, ByRef temp_resultados_detalle As DataTable, ByRef formulas As DataTable, ByVal SubCodigo As Integer)
        'lista de dias
        Dim dia_semana() As String = {"D", "L", "M", "X", "J", "V", "S"}

        ' i is the counter of nearly every loop in the method; declared As Object, its comparisons
        ' and arithmetic are late-bound.
        Dim i As Object
        Dim redondeos As Object

        ' These flags and existe_presencia end up as the formula variables VACACIONES, LABORAL,
        ' FESTIVO and PRESENCIA; vacacionesSI_ is handed to DevuelveHorario_ together with the
        ' schedule fields.
        Dim vacacionesSI_ As Object = 0
        Dim laboral_ As Object = 0
        Dim festivo_ As Object = 0
        Dim existe_presencia As Object = 0

        'tabla solo con los datos del usuario
        Dim temp_marcajes As New DataTable

        ' These columns are what the pairing loop reads. The loop asks for "Entrada_Salida", which
        ' resolves to entrada_salida because DataTable column lookup falls back to a
        ' case-insensitive match when no exact name exists.
        temp_marcajes.Columns.Add("id", GetType(Integer))

        'Añadimos más columnas
        temp_marcajes.Columns.Add("numero_terminal", GetType(Byte))
        temp_marcajes.Columns.Add("codigo_incidencia", GetType(Byte))

        temp_marcajes.Columns.Add("entrada_salida", GetType(Byte))
        temp_marcajes.Columns.Add("tarjeta", GetType(Integer))
        temp_marcajes.Columns.Add("subcodigo", GetType(Integer))
        temp_marcajes.Columns.Add("tipo", GetType(Byte))
        temp_marcajes.Columns.Add("habilitado", GetType(Boolean))
        temp_marcajes.Columns.Add("id_usuario", GetType(Integer))
        temp_marcajes.Columns.Add("FechaHora", GetType(Date))

        ' Every later step works only from the rows this call leaves in temp_marcajes; an empty
        ' table means no presence for the day.
        SeleccionarMarcajesControlHorario_(Connection, Fecha, IDusuario, temp_marcajes)

        Dim fecha_base As Date = Fecha.Date

        Dim Franjas_Nocturnas As New C_Franjas(Fecha)
        Dim Franjas_Diurnas As New C_Franjas(Fecha)

        ' Night is 00:00–06:00 plus the 22:00–06:00 span, whose end precedes its start. The
        ' diurnal set is the F_NOT complement of these bands, so later each presence band is split
        ' by F_AND into a day part and a night part.
        Franjas_Nocturnas.Add("00:00", "06:00")
        Franjas_Nocturnas.Add("22:00", "06:00")
        Franjas_Diurnas.F_NOT(Franjas_Nocturnas.Franjas)

        'estado controlará el estado de las parejas
        '0=sin emparejar
        '1=FALTA SALIDA
        '2=FALTA ENTRADA
        '3=emparejada

        Dim contador As Object = 0

        ' Both arrays start with one empty slot (Estado 0) at index 0. UBound is therefore never
        ' below zero, and every later loop over them runs at least once even with no punches. An
        ' Estado 0 slot counts as neither open nor incomplete.
        Dim parejas() As Parejas_
        ReDim Preserve parejas(contador)
        parejas(contador).Estado = 0

        Dim parejas_real() As Parejas_
        ReDim Preserve parejas_real(contador)
        parejas_real(contador).Estado = 0
        parejas_real(contador).FentradaReal = #12:00:00 AM#
        parejas_real(contador).FsalidaReal = #12:00:00 AM#

        ' existe_presencia = 0 later enables the long-duration incidence lookup and is published
        ' as PRESENCIA.
        If temp_marcajes.Rows.Count > 0 Then
            existe_presencia = 1
        Else
            existe_presencia = 0
        End If

        'ordenamos la tabla de marcajes
        Dim vista As DataView
        ' Sorting the DefaultView orders what is read through vista by FechaHora without
        ' reordering the table's own rows, so the pairing below sees punches chronologically.
        vista = temp_marcajes.DefaultView
        vista.Sort = "FechaHora"

        'EMPAREJAMIENTO
        'ESTADO
        '1 FALTA SALIDA
        '2 FALTA ENTRADA
        '0 SIN EMPAREJAR
        '3 EMPAREJAMIENTO CORRECTO

        For i = 0 To vista.Count - 1
            ' Each punch advances a small state machine on pair contador. Trace: entry 08:00, exit
            ' 14:00, exit 15:00, entry 16:00. Pair 0 becomes 08:00–14:00 (Estado 3). Pair 1 holds
            ' the 15:00 exit alone (Estado 2), since a complete pair cannot take another exit.
            ' Pair 2 holds the 16:00 entry alone (Estado 1), since an entry only reuses a slot
            ' still at 0.
            Dim entrada_salida As Object = vista(i)("Entrada_Salida")
            Select Case entrada_salida
                Case 0 '(0=entrada) (1=salida)
                    ' An entry reuses the current slot only while it is empty; two entries in a
                    ' row therefore leave the first pair at Estado 1 (missing exit).
                    If parejas_real(contador).Estado <> 0 Then
                        contador += 1
                        ReDim Preserve parejas_real(contador)
                        parejas_real(contador).Estado = 0
                        parejas_real(contador).FentradaReal = #12:00:00 AM#
                        parejas_real(contador).FsalidaReal = #12:00:00 AM#
                    End If
                    parejas_real(contador).Fentrada = vista(i)("FechaHora")
                    parejas_real(contador).IncidenciaEntrada = vista(i)("codigo_incidencia")
                    parejas_real(contador).Estado = 1
                    ' SubCodigo is recorded only from entries, so a pair made of an exit alone
                    ' keeps the default value and cannot match a positive SubCodigo filter.
                    parejas_real(contador).SubCodigo = vista(i)("subcodigo")
                    ' The *Real fields keep the punched times alongside Fentrada/Fsalida; both
                    ' sets of values are later handed to Franjas_Presencia.Add.
                    parejas_real(contador).FentradaReal = vista(i)("FechaHora")
                Case 1 '(0=entrada) (1=salida)
                    ' An exit can close the current pair only while it is empty or waiting for its
                    ' exit (Estado 0 or 1). After a lone exit or a complete pair, it opens a new
                    ' slot.
                    If parejas_real(contador).Estado = 2 Or parejas_real(contador).Estado = 3 Then
                        contador += 1
                        ReDim Preserve parejas_real(contador)
                        parejas_real(contador).Estado = 0
                        parejas_real(contador).FentradaReal = #12:00:00 AM#
                        parejas_real(contador).FsalidaReal = #12:00:00 AM#
                    End If
                    parejas_real(contador).Fsalida = vista(i)("FechaHora")
                    parejas_real(contador).IncidenciaSalida = vista(i)("codigo_incidencia")

                    ' Estado 1 plus an exit becomes a complete pair (3); on an empty slot the exit
                    ' alone gives Estado 2 (missing entry).
                    If parejas_real(contador).Estado = 1 Then
                        parejas_real(contador).Estado = 3
                    Else
                        parejas_real(contador).Estado = 2
                    End If
                    parejas_real(contador).FsalidaReal = vista(i)("FechaHora")
            End Select
        Next

        'las que están sin emparejar las recomponemos
        For i = 0 To UBound(parejas_real)
            ' The For limit was fixed when this loop started, so pairs appended in Case 3 are
            ' never visited as i. They can still be read as i + 1, because the UBound checks
            ' inside are re-evaluated on each pass.
            Select Case parejas_real(i).Estado
                Case 1 '1 FALTA SALIDA
                    If i < UBound(parejas_real) Then
                        ' A missing exit is closed at the next pair's entry, keeping the entry
                        ' incidence on both ends. This happens when the next pair begins with an
                        ' entry and IsIncidenciaLaboral accepts this pair's entry incidence.
                        ' Example: entry 08:00 then entry 09:00 becomes 08:00–09:00, and the 09:00
                        ' pair is left as it was. The last pair has no successor and stays open.
                        If (parejas_real(i + 1).Estado = 1 Or parejas_real(i + 1).Estado = 3) And IsIncidenciaLaboral(Connection, parejas_real(i).IncidenciaEntrada) Then
                            parejas_real(i).Fsalida = parejas_real(i + 1).Fentrada
                            parejas_real(i).IncidenciaSalida = parejas_real(i).IncidenciaEntrada
                            parejas_real(i).Estado = 3

                            parejas_real(i).FsalidaReal = parejas_real(i + 1).Fentrada
                        Else
                            ' Otherwise the pair is still closed at the next entry if
                            ' IsIncidenciaLaboral accepts that entry's incidence, but the exit
                            ' incidence becomes 0. If neither test passes, the pair stays at
                            ' Estado 1 and later marks the day as incomplete.
                            If (parejas_real(i + 1).Estado = 1 Or parejas_real(i + 1).Estado = 3) And IsIncidenciaLaboral(Connection, parejas_real(i + 1).IncidenciaEntrada) Then
                                parejas_real(i).Fsalida = parejas_real(i + 1).Fentrada
                                parejas_real(i).IncidenciaSalida = 0 'convertimos la ultima salida en ausencia
                                parejas_real(i).Estado = 3

                                parejas_real(i).FsalidaReal = parejas_real(i + 1).Fentrada
                            End If
                        End If
                    End If
                Case 2 '2 FALTA ENTRADA
                    If i > 0 Then
                        ' A lone exit borrows the previous pair's exit as its entry when that pair
                        ' is complete and IsIncidenciaLaboral accepts its exit incidence; the
                        ' entry incidence becomes 0. Example: 08:00–10:00 followed by a lone exit
                        ' at 12:00 gives 10:00–12:00. Index 0 has no predecessor and stays at
                        ' Estado 2.
                        If parejas_real(i - 1).Estado = 3 And IsIncidenciaLaboral(Connection, parejas_real(i - 1).IncidenciaSalida) Then
                            parejas_real(i).Fentrada = parejas_real(i - 1).Fsalida
                            parejas_real(i).IncidenciaEntrada = 0
                            parejas_real(i).Estado = 3

                            parejas_real(i).FentradaReal = parejas_real(i - 1).Fsalida
                        End If
                    End If
                Case 3 '3 EMPAREJAMIENTO CORRECTO
                    If i < UBound(parejas_real) Then
                        If IsIncidenciaLaboral(Connection, parejas_real(i).IncidenciaSalida) Then
                            ' Between two complete pairs, if IsIncidenciaLaboral accepts the first
                            ' one's exit incidence, the gap is appended at the array's end as a
                            ' new complete pair with no incidences. Example: 08:00–10:00 and
                            ' 11:00–14:00 add 10:00–11:00. The new pair's SubCodigo is never set,
                            ' so a positive SubCodigo filter drops it.
                            If parejas_real(i).Estado = 3 And IsIncidenciaLaboral(Connection, parejas_real(i).IncidenciaSalida) And parejas_real(i + 1).Estado = 3 Then
                                Dim pos As Integer = UBound(parejas_real) + 1
                                ReDim Preserve parejas_real(pos)
                                parejas_real(pos).Estado = 0
                                parejas_real(pos).IncidenciaEntrada = 0
                                parejas_real(pos).IncidenciaSalida = 0
                                parejas_real(pos).Fentrada = parejas_real(i).Fsalida
                                parejas_real(pos).Fsalida = parejas_real(i + 1).Fentrada
                                parejas_real(pos).Estado = 3

                                parejas_real(pos).FentradaReal = parejas_real(i).Fsalida
                                parejas_real(pos).FsalidaReal = parejas_real(i + 1).Fentrada
                            End If
                        End If
                    End If
            End Select
        Next

        'filtro planificación horario
        contador = 0

        ' Matching pairs are copied into parejas from index 0. If none match, parejas keeps only
        ' its initial empty slot, so no pair contributes presence and none counts as incomplete.
        If SubCodigo > 0 Then
            For i = 0 To UBound(parejas_real)
                If parejas_real(i).SubCodigo = SubCodigo Then
                    ReDim Preserve parejas(contador)
                    parejas(contador) = parejas_real(i)
                    contador += 1
                End If
            Next
        Else
            ' Assigning an array shares it rather than copying it, so parejas and parejas_real are
            ' the same array from here on.
            parejas = parejas_real
        End If

        'comprobamos que estén todas las parejas cerradas
        Dim todas_parejas_cerradas As Integer = 0
        '0 correctas
        '1 incumplimiento
        For i = 0 To UBound(parejas)
            ' The loop stops at the first pair still at 1 or 2 after repair and filtering. The
            ' flag becomes the Estado text of the summary row and the ERROR formula variable.
            If parejas(i).Estado = 0 Or parejas(i).Estado = 3 Then
                todas_parejas_cerradas = 0
            Else
                todas_parejas_cerradas = 1
                Exit For
            End If
        Next

        ' These defaults remain whenever DevuelveHorario_ leaves an argument unchanged. jornada
        ' picks the workday handling below (0 free, 1 intensive, 2 split, per the case comments).
        ' The marco, flexibilidad and impacto values are read only through DintHora and DHora.
        Dim codigo_horario As Object = 1
        Dim nombre_horario As Object = ""
        Dim tipo_dia As Object = 0
        Dim jornada As Object = 0
        Dim tipo_libre As Object = 0

        Dim duracion_jornada As Object = ""

        Dim marco_inicio_0 As Object = ""
        Dim marco_final_0 As Object = ""
        Dim marco_inicio_1 As Object = ""
        Dim marco_final_1 As Object = ""
        Dim marco_inicio_2 As Object = ""
        Dim marco_final_2 As Object = ""

        Dim flexibilidad0_inicio As Object = ""
        Dim flexibilidad0_final As Object = ""
        Dim flexibilidad1_inicio As Object = ""
        Dim flexibilidad1_final As Object = ""
        Dim flexibilidad2_inicio As Object = ""
        Dim flexibilidad2_final As Object = ""

        Dim impacto0_inicio As Object = ""
        Dim impacto0_final As Object = ""
        Dim impacto1_inicio As Object = ""
        Dim impacto1_final As Object = ""
        Dim impacto2_inicio As Object = ""
        Dim impacto2_final As Object = ""

        Dim no_productivo As Object = ""

        DevuelveHorario_(Connection, Fecha, IDusuario, codigo_horario, nombre_horario, tipo_dia, vacacionesSI_, jornada, tipo_libre, duracion_jornada, _
                      marco_inicio_0, marco_final_0, marco_inicio_1, marco_final_1, marco_inicio_2, marco_final_2, _
                      flexibilidad0_inicio, flexibilidad0_final, flexibilidad1_inicio, flexibilidad1_final, flexibilidad2_inicio, flexibilidad2_final, _
                      impacto0_inicio, impacto0_final, impacto1_inicio, impacto1_final, impacto2_inicio, impacto2_final, no_productivo)

        'REDONDEOS
        Dim redondeos_entrada As Object = 0
        Dim redondeos_salida As Object = 0
        Dim desplazamiento_entrada As Object = 0
        Dim desplazamiento_salida As Object = 0

        ' REDONDEOS must hold four comma-separated numbers: entry rounding, entry shift, exit
        ' rounding, exit shift, for example "15,5,15,0". Any other count, or any non-numeric part,
        ' leaves all four at 0, and the rounding routines receive zeros.
        Dim tmp_dato As Object = DParametroHorario("REDONDEOS", no_productivo)

        ' tmp_dato > "" is a string comparison that holds for any non-empty text.
        If tmp_dato > "" Then
            redondeos = Split(tmp_dato, ",")
            If UBound(redondeos) = 3 Then
                If IsNumeric(redondeos(0)) And IsNumeric(redondeos(1)) And IsNumeric(redondeos(2)) And IsNumeric(redondeos(3)) Then
                    redondeos_entrada = Val(redondeos(0))
                    desplazamiento_entrada = Val(redondeos(1))
                    redondeos_salida = Val(redondeos(2))
                    desplazamiento_salida = Val(redondeos(3))
                End If
            End If
        End If

        ' Each workday type has its own rounding routine. Types 1 and 2 first run AplicarFiltro
        ' over the flexibility and impact windows around each frame edge, so the rounding sees
        ' times already moved by those filters.
        Select Case jornada
            Case 0
                'jornada libre
                AplicarRedondeosLibre(Fecha, redondeos_entrada, desplazamiento_entrada, redondeos_salida, desplazamiento_salida, parejas)

            ' At the frame start, the flexibility window runs from flexibilidad2_inicio up to
            ' marco_inicio_2 with ">", and the impact window runs from marco_inicio_2 to
            ' impacto2_inicio with "<". At the frame end the roles are mirrored. Each window
            ' applies only when DintHora of its configured time is above 0, so a setting that
            ' DintHora turns into 0 switches it off.
            Case 1
                'jornada intensiva
                '1.- PASAR TODOS LOS TRAMOS FLEXIBLES A RIGIDOS
                If DintHora(flexibilidad2_inicio) > 0 Then AplicarFiltro(DHora(flexibilidad2_inicio, Fecha), DHora(marco_inicio_2, Fecha), ">", parejas)
                If DintHora(impacto2_inicio) > 0 Then AplicarFiltro(DHora(marco_inicio_2, Fecha), DHora(impacto2_inicio, Fecha), "<", parejas)

                ' An end earlier than the start means the intensive frame crosses midnight, for
                ' example 22:00–06:00. The end-side windows are then anchored to Fecha plus one
                ' day, while the start-side windows above always use Fecha.
                If DintHora(marco_final_2) >= DintHora(marco_inicio_2) Then
                    If DintHora(flexibilidad2_final) > 0 Then AplicarFiltro(DHora(marco_final_2, Fecha), DHora(flexibilidad2_final, Fecha), "<", parejas)
                    If DintHora(impacto2_final) > 0 Then AplicarFiltro(DHora(impacto2_final, Fecha), DHora(marco_final_2, Fecha), ">", parejas)
                Else
                    'hay un cambio de dia
                    If DintHora(flexibilidad2_final) > 0 Then AplicarFiltro(DHora(marco_final_2, Fecha.AddDays(1)), DHora(flexibilidad2_final, Fecha.AddDays(1)), "<", parejas)
                    If DintHora(impacto2_final) > 0 Then AplicarFiltro(DHora(impacto2_final, Fecha.AddDays(1)), DHora(marco_final_2, Fecha.AddDays(1)), ">", parejas)
                End If

                '2.- REDONDEOS
                AplicarRedondeosIntensivo(Fecha, redondeos_entrada, desplazamiento_entrada, redondeos_salida, desplazamiento_salida, marco_inicio_2, marco_final_2, parejas)

            ' The split schedule repeats the same four windows for frame 0 and frame 1. All of
            ' them are anchored to Fecha, with no next-day case.
            Case 2
                'en jornada partida
                '1.- PASAR TODOS LOS TRAMOS FLEXIBLES A RIGIDOS
                If DintHora(flexibilidad0_inicio) > 0 Then AplicarFiltro(DHora(flexibilidad0_inicio, Fecha), DHora(marco_inicio_0, Fecha), ">", parejas)
                If DintHora(flexibilidad0_final) > 0 Then AplicarFiltro(DHora(marco_final_0, Fecha), DHora(flexibilidad0_final, Fecha), "<", parejas)
                If DintHora(impacto0_inicio) > 0 Then AplicarFiltro(DHora(marco_inicio_0, Fecha), DHora(impacto0_inicio, Fecha), "<", parejas)
                If DintHora(impacto0_final) > 0 Then AplicarFiltro(DHora(impacto0_final, Fecha), DHora(marco_final_0, Fecha), ">", parejas)

                If DintHora(flexibilidad1_inicio) > 0 Then AplicarFiltro(DHora(flexibilidad1_inicio, Fecha), DHora(marco_inicio_1, Fecha), ">", parejas)
                If DintHora(flexibilidad1_final) > 0 Then AplicarFiltro(DHora(marco_final_1, Fecha), DHora(flexibilidad1_final, Fecha), "<", parejas)
                If DintHora(impacto1_inicio) > 0 Then AplicarFiltro(DHora(marco_inicio_1, Fecha), DHora(impacto1_inicio, Fecha), "<", parejas)
                If DintHora(impacto1_final) > 0 Then AplicarFiltro(DHora(impacto1_final, Fecha), DHora(marco_final_1, Fecha), ">", parejas)

                AplicarRedondeosPartido(Fecha, redondeos_entrada, desplazamiento_entrada, redondeos_salida, desplazamiento_salida, marco_inicio_0, marco_final_0, marco_inicio_1, marco_final_1, parejas)
        End Select

        'franjas del cálculo
        Dim Franjas_Marco As New C_Franjas(Fecha)
        Dim Franjas_Jornada As New C_Franjas(Fecha)
        Dim Franjas_Normales_Diurnas As New C_Franjas(Fecha)
        Dim Franjas_Normales_Nocturnas As New C_Franjas(Fecha)
        Dim Franjas_Extras_Diurnas As New C_Franjas(Fecha)
        Dim Franjas_Extras_Nocturnas As New C_Franjas(Fecha)
        Dim Franjas_Ausencias As New C_Franjas(Fecha)
        Dim Franjas_Incidencias As New C_Franjas(Fecha)
        Dim Franjas_Presencia As New C_Franjas(Fecha)

        Dim tipo_incidencia As Object = 0

        ' Only complete pairs (Estado 3) produce bands, and tipo_incidencia is reset for each
        ' pair. An entry incidence of type 5 or 6 is also recorded in Franjas_Incidencias with the
        ' pair's subcode. Type 5 is then kept out of presence, while type 6 counts both as
        ' incidence and as presence.
        For i = 0 To UBound(parejas)
            If parejas(i).Estado = 3 Then
                tipo_incidencia = 0
                If parejas(i).IncidenciaEntrada > 0 Then
                    'comprobamos que tipo de incidencia es
                    tipo_incidencia = SeleccionarIncidenciaTipo_(Connection, parejas(i).IncidenciaEntrada)

                    If tipo_incidencia = 5 Or tipo_incidencia = 6 Then
                        Franjas_Incidencias.AddSubCodigo(parejas(i).Fentrada, parejas(i).Fsalida, parejas(i).IncidenciaEntrada, parejas(i).SubCodigo)
                    End If
                End If

                If tipo_incidencia <> 5 Then
                    ' The band's Tag and Tag1 are read back further down as the entry and exit
                    ' incidence codes.
                    Franjas_Presencia.Add(parejas(i).Fentrada, parejas(i).Fsalida, parejas(i).IncidenciaEntrada, parejas(i).IncidenciaSalida, _
                                          parejas(i).FentradaReal, parejas(i).FsalidaReal)
                End If
            End If
        Next

        'comprobamos cuales son no productivas en este horario
        Dim no_productivo_franja As New C_Franjas(Fecha)
        ' NOPRODUCTIVO must be four numbers, hour,minute,hour,minute, within 0–23 and 0–59. For
        ' example, "14,0,15,30" gives the band "14:00"–"15:30", and anything else leaves no
        ' non-productive band. The attribution code below only ever compares against band 0 of
        ' this set.
        Dim tmp As Object = DParametroHorario("NOPRODUCTIVO", no_productivo)
        If tmp > "" Then
            'los separamos por comas
            redondeos = Split(tmp, ",")
            If UBound(redondeos) = 3 Then
                If IsNumeric(redondeos(0)) And IsNumeric(redondeos(1)) And IsNumeric(redondeos(2)) And IsNumeric(redondeos(3)) Then
                    If Val(redondeos(0)) >= 0 And Val(redondeos(0)) <= 23 And _
                        (Val(redondeos(1)) >= 0 And Val(redondeos(1)) <= 59) And _
                        (Val(redondeos(2)) >= 0 And Val(redondeos(2)) <= 23) And _
                        (Val(redondeos(3)) >= 0 And Val(redondeos(3)) <= 59) Then
                        'tenemos las 4 variables
                        no_productivo_franja.Add(Format(Val(redondeos(0)), "00") & ":" & Format(Val(redondeos(1)), "00"), Format(Val(redondeos(2)), "00") & ":" & Format(Val(redondeos(3)), "00"))
                    End If
                End If
            End If
        End If

        ' False here means no frame was built. Either the free-day default case ran, which already
        ' put all presence into extras, or jornada was outside 0–2, which produces no normal,
        ' absence or extra bands at all.
        Dim insertado_algun_marcaje As Object = False

        'marco horario según la jornada
        Select Case jornada
            Case 0
                Select Case tipo_libre
                    Case 0
                        'solo entrara en el marco horario la primera entrada
                        If Not IsNothing(Franjas_Presencia.Franjas) Then
                            ' With tipo_libre 0 the frame starts at the first stored presence band
                            ' and lasts duracion_jornada, which DintHora converts into the minutes
                            ' AddMinutes expects. If DintHora gives 480 for it, a first entry at
                            ' 08:10 yields a frame of 08:10–16:10. With no presence the frame
                            ' stays empty, yet the flag is still set.
                            Franjas_Marco.Add(Franjas_Presencia.Franjas(0).Inicio, Franjas_Presencia.Franjas(0).Inicio.AddMinutes(DintHora(duracion_jornada)))
                        End If
                        insertado_algun_marcaje = True
                    ' The next line assigns the same C_Franjas object, not a copy. The frame is
                    ' therefore exactly the presence, so nothing can become extra time or absence.
                    Case 2
                        'toda la presencia es marco horario
                        Franjas_Marco = Franjas_Presencia
                        insertado_algun_marcaje = True
                    Case Else
                        'toda la presencia se considera fuera del marco horario
                        Franjas_Extras_Diurnas.F_AND(Franjas_Presencia.Franjas, Franjas_Diurnas.Franjas)
                        Franjas_Extras_Nocturnas.F_AND(Franjas_Presencia.Franjas, Franjas_Nocturnas.Franjas)
                        insertado_algun_marcaje = False
                End Select
            Case 1
                If DintHora(marco_final_2) < DintHora(marco_inicio_2) Then
                    ' A frame that crosses midnight ends on the next day. DateSerial with Day + 1
                    ' rolls over month and year ends, so 31 December moves on to 1 January.
                    Franjas_Marco.Add(DHora(marco_inicio_2, Fecha.Date), DHora(marco_final_2, DateSerial(Fecha.Year, Fecha.Month, Fecha.Day + 1)))
                Else
                    Franjas_Marco.Add(DHora(marco_inicio_2, Fecha.Date), DHora(marco_final_2, Fecha.Date))
                End If
                insertado_algun_marcaje = True
            ' Both split frames are anchored to Fecha and added in this order; the AUS1/AUS2 split
            ' below looks for frame indexes 0 and 1.
            Case 2
                'horarios partidos, dos tramos
                Franjas_Marco.Add(DHora(marco_inicio_0, Fecha.Date), DHora(marco_final_0, Fecha.Date))
                Franjas_Marco.Add(DHora(marco_inicio_1, Fecha.Date), DHora(marco_final_1, Fecha.Date))
                insertado_algun_marcaje = True
        End Select

        ' Example: frame 08:00–16:00, non-productive 14:00–15:00, presence 07:30–15:30. Jornada is
        ' the frame minus the break: 08:00–14:00 and 15:00–16:00. Normal time is 08:00–14:00 and
        ' 15:00–15:30, extra time is the presence outside the frame (07:30–08:00), and absence is
        ' jornada without presence (15:30–16:00). Presence inside the break counts as neither
        ' normal nor extra.
        If insertado_algun_marcaje Then
            'jornada = marco horario menos lo no productivo
            Dim no_productivo_inverso As New C_Franjas(Fecha)
            no_productivo_inverso.F_NOT(no_productivo_franja.Franjas)
            Franjas_Jornada.F_AND(no_productivo_inverso.Franjas, Franjas_Marco.Franjas)

            'presencia dentro de la jornada = horas normales
            Dim presencia_jornada As New C_Franjas(Fecha)
            presencia_jornada.F_AND(Franjas_Presencia.Franjas, Franjas_Jornada.Franjas)
            Franjas_Normales_Diurnas.F_AND(presencia_jornada.Franjas, Franjas_Diurnas.Franjas)
            Franjas_Normales_Nocturnas.F_AND(presencia_jornada.Franjas, Franjas_Nocturnas.Franjas)

            'presencia fuera del marco horario = horas extras
            Dim presencia_fuera As New C_Franjas(Fecha)
            Dim fuera_marco As New C_Franjas(Fecha)
            fuera_marco.F_NOT(Franjas_Marco.Franjas)
            presencia_fuera.F_AND(Franjas_Presencia.Franjas, fuera_marco.Franjas)
            Franjas_Extras_Diurnas.F_AND(presencia_fuera.Franjas, Franjas_Diurnas.Franjas)
            Franjas_Extras_Nocturnas.F_AND(presencia_fuera.Franjas, Franjas_Nocturnas.Franjas)

            'jornada sin presencia = ausencias
            If Not IsNothing(Franjas_Presencia.Franjas) Then
                Dim sin_presencia As New C_Franjas(Fecha)
                sin_presencia.F_NOT(Franjas_Presencia.Franjas)
                Franjas_Ausencias.F_AND(Franjas_Jornada.Franjas, sin_presencia.Franjas)
            Else
                ' With no presence bands at all, the whole jornada is copied as absence.
                Franjas_Ausencias.Copy(Franjas_Jornada)
            End If
        End If

        'atribuimos a cada ausencia la incidencia con la que se sale o se entra
        Dim temp_marcaje As Object
        ' Next, each presence band hands its entry incidence (Tag) to the absence BuscaFechaHora
        ' finds at its start, and its exit incidence (Tag1) to the absence found at its end.
        ' Absence Tag values mean 0 for a plain absence and 255 for retained time. Any other value
        ' is an incidence code that later turns the absence into an incidence.
        Dim pos_no_productivo As Object
        Dim tipo As Integer

        For i = 0 To Franjas_Presencia.Count - 1
            'devuelve la posición de la ausencia que empieza donde empieza la presencia
            temp_marcaje = Franjas_Ausencias.BuscaFechaHora(Franjas_Presencia.Franjas(i).Inicio)
            ' When no absence is found at the presence start but the non-productive set has a band
            ' there, the search is repeated from that band's start. This reaches an absence on the
            ' far side of the break.
            If temp_marcaje < 0 Then
                pos_no_productivo = no_productivo_franja.BuscaFechaHora(Franjas_Presencia.Franjas(i).Inicio)
                If pos_no_productivo >= 0 Then temp_marcaje = Franjas_Ausencias.BuscaFechaHora(no_productivo_franja.Franjas(pos_no_productivo).Inicio)
            End If

            If temp_marcaje >= 0 Then
                tipo = SeleccionarIncidenciaTipo_(Connection, Franjas_Presencia.Franjas(i).Tag)
                ' Type 4 is treated as no incidence, and the presence band's Tag is cleared as
                ' well.
                If tipo = 4 Then
                    Franjas_Presencia.Franjas(i).Tag = 0
                    tipo = 0
                End If

                ' Types 0, 5 and 6 give no code to the absence. It gets 0, or 255 (retained) when
                ' it starts exactly where a frame band starts.
                If tipo = 0 Or tipo = 5 Or tipo = 6 Then
                    Franjas_Ausencias.Franjas(temp_marcaje).Tag = 0

                    For ii As Object = 0 To Franjas_Marco.Franjas.Length - 1
                        If Franjas_Marco.Franjas(ii).Inicio = Franjas_Ausencias.Franjas(temp_marcaje).Inicio Then
                            Franjas_Ausencias.Franjas(temp_marcaje).Tag = 255
                            Exit For
                        End If
                    Next

                    ' When the absence begins right where the non-productive band ends, and the
                    ' previous absence ends right where that band begins, the absence before the
                    ' break gets the same treatment. Index 0 has no predecessor, hence the > 0
                    ' check.
                    If temp_marcaje > 0 Then
                        If Franjas_Ausencias.Franjas(temp_marcaje).Tag = 255 Then
                            If no_productivo_franja.Count > 0 Then
                                If Franjas_Ausencias.Franjas(temp_marcaje).Inicio = no_productivo_franja.Franjas(0).Final Then
                                    If Franjas_Ausencias.Franjas(temp_marcaje - 1).Final = no_productivo_franja.Franjas(0).Inicio Then
                                        Franjas_Ausencias.Franjas(temp_marcaje - 1).Tag = 255
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Any other type justifies the absence with the entry incidence code, carried
                    ' across the break in the same way.
                    Franjas_Ausencias.Franjas(temp_marcaje).Tag = Franjas_Presencia.Franjas(i).Tag
                    If temp_marcaje > 0 Then
                        If no_productivo_franja.Count > 0 Then
                            If Franjas_Ausencias.Franjas(temp_marcaje).Inicio = no_productivo_franja.Franjas(0).Final Then
                                If Franjas_Ausencias.Franjas(temp_marcaje - 1).Final = no_productivo_franja.Franjas(0).Inicio Then
                                    Franjas_Ausencias.Franjas(temp_marcaje - 1).Tag = Franjas_Presencia.Franjas(i).Tag
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            'devuelve la posición de la ausencia que finaliza donde finaliza la presencia
            temp_marcaje = Franjas_Ausencias.BuscaFechaHora(Franjas_Presencia.Franjas(i).Final)
            If temp_marcaje < 0 Then
                pos_no_productivo = no_productivo_franja.BuscaFechaHora(Franjas_Presencia.Franjas(i).Final)
                If pos_no_productivo >= 0 Then temp_marcaje = Franjas_Ausencias.BuscaFechaHora(no_productivo_franja.Franjas(pos_no_productivo).Final)
            End If

            If temp_marcaje >= 0 Then
                ' Exit incidences are applied only for types above 0 other than 5. Type 4 is
                ' cleared as on entry, and the code is also given to the absence that follows the
                ' non-productive break.
                tipo = SeleccionarIncidenciaTipo_(Connection, Franjas_Presencia.Franjas(i).Tag1)
                If tipo > 0 Then
                    'comprobamos que no sean vacaciones generales
                    If Not tipo = 5 Then
                        If tipo = 4 Then
                            Franjas_Presencia.Franjas(i).Tag1 = 0
                            tipo = 0
                        End If
                        If tipo > 0 Then
                            Franjas_Ausencias.Franjas(temp_marcaje).Tag = Franjas_Presencia.Franjas(i).Tag1
                            ' This bound check keeps temp_marcaje + 1 inside the absence set.
                            If temp_marcaje < Franjas_Ausencias.Count - 1 Then
                                If no_productivo_franja.Count > 0 Then
                                    If Franjas_Ausencias.Franjas(temp_marcaje).Final = no_productivo_franja.Franjas(0).Inicio Then
                                        If Franjas_Ausencias.Franjas(temp_marcaje + 1).Inicio = no_productivo_franja.Franjas(0).Final Then
                                            Franjas_Ausencias.Franjas(temp_marcaje + 1).Tag = Franjas_Presencia.Franjas(i).Tag1
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next

        'incidencias con minutos retenidos: se recorta la ausencia a esos minutos
        For i = 0 To Franjas_Ausencias.Count - 1
            ' Tags 1–254 are incidence codes. With indicador 3, the absence keeps its code only
            ' for its first retenidas_ minutes. Example: an absence of 10:00–12:00 with 30 minutes
            ' becomes 10:00–10:30 with the code, and 10:30–12:00 is appended through Add with no
            ' code argument. The loop limit was fixed at entry, so appended bands are not clipped
            ' again.
            If Franjas_Ausencias.Franjas(i).Tag > 0 And Franjas_Ausencias.Franjas(i).Tag < 255 Then
                Dim cod_inc As Object = 0
                Dim dscp_inc As Object = ""
                Dim indicador As Object = 0
                Dim retenidas_ As Object = 0
                cod_inc = Franjas_Ausencias.Franjas(i).Tag

                If SeleccionarIncidencia_(Connection, cod_inc, dscp_inc, indicador, retenidas_) Then
                    Select Case indicador
                        Case 3
                            Dim franja_retenida As New C_Franjas(Fecha)
                            franja_retenida.Add(Franjas_Ausencias.Franjas(i).Inicio, Franjas_Ausencias.Franjas(i).Inicio.AddMinutes(retenidas_))
                            Dim franja_ausencia As New C_Franjas(Fecha)
                            franja_ausencia.Add(Franjas_Ausencias.Franjas(i).Inicio, Franjas_Ausencias.Franjas(i).Final)
                            Dim franja_comun As New C_Franjas(Fecha)
                            franja_comun.F_AND(franja_retenida.Franjas, franja_ausencia.Franjas)
                            If franja_comun.Count > 0 Then
                                Franjas_Ausencias.Franjas(i).Inicio = franja_comun.Franjas(0).Inicio
                                Franjas_Ausencias.Franjas(i).Final = franja_comun.Franjas(0).Final
                                ' Inicio and Final are written directly, so Tiempo is copied too,
                                ' keeping the band's minutes consistent with its clipped range.
                                Franjas_Ausencias.Franjas(i).Tiempo = franja_comun.Franjas(0).Tiempo

                                'el resto de la ausencia queda sin justificar
                                Dim franja_resto As New C_Franjas(Fecha)
                                franja_resto.F_NOT(franja_retenida.Franjas)
                                franja_resto.F_AND(franja_ausencia.Franjas)
                                If franja_resto.Count > 0 Then Franjas_Ausencias.Add(franja_resto.Franjas(0).Inicio, franja_resto.Franjas(0).Final)
                            End If
                    End Select
                End If
            End If
        Next

        'pasamos las ausencias justificadas a incidencias
        For i = 0 To Franjas_Ausencias.Count - 1
            ' Coded absences move into Franjas_Incidencias and are flagged Eliminado. The absence
            ' totals below skip them, so their minutes are counted once, as incidence time.
            If Franjas_Ausencias.Franjas(i).Tag > 0 And Franjas_Ausencias.Franjas(i).Tag < 255 And Not Franjas_Ausencias.Franjas(i).Eliminado Then
                Franjas_Incidencias.Add(Franjas_Ausencias.Franjas(i).Inicio, Franjas_Ausencias.Franjas(i).Final, Franjas_Ausencias.Franjas(i).Tag)
                Franjas_Ausencias.Franjas(i).Eliminado = True
            End If
        Next

        ' These hold per-code minute totals and presence flags indexed by incidence code 0–99.
        ' Every write checks for codes above 99 and skips them, and all 100 slots are published as
        ' I00–I99 and ISI00–ISI99.
        Dim minutos_incidencia(99) As Integer
        Dim existe_incidencia_tipo_otro(99) As Byte
        For i = 1 To 99
            minutos_incidencia(i) = 0
            existe_incidencia_tipo_otro(i) = 0
        Next

        'sin marcajes: comprobamos si tiene una incidencia de larga duración
        If existe_presencia = 0 Then
            Dim cod_inc_larga As Object = 0
            Dim dscp_inc_larga As Object = ""

            ' This step runs after the transfer loop, so the bands it adds to Franjas_Incidencias
            ' are still handled by the incidence loop further down. On a day without punches,
            ' every absence band takes the long-duration code and is flagged Eliminado.
            If DevuelveIncidenciaLargaDuracion_(Connection, Fecha, IDusuario, cod_inc_larga, dscp_inc_larga) Then
                'marcamos las franjas que se correspondan con ella
                For i = 0 To Franjas_Ausencias.Count - 1
                    Franjas_Ausencias.Franjas(i).Tag = cod_inc_larga
                    Franjas_Incidencias.Add(Franjas_Ausencias.Franjas(i).Inicio, Franjas_Ausencias.Franjas(i).Final, Franjas_Ausencias.Franjas(i).Tag)
                    Franjas_Ausencias.Franjas(i).Eliminado = True
                Next
                ' Only the flag is set here. The minutes for the code are added by the incidence
                ' loop, provided SeleccionarIncidencia_ returns one of the indicadores it handles.
                If cod_inc_larga <= 99 Then existe_incidencia_tipo_otro(cod_inc_larga) = 1
            End If
        End If

        Dim aus_1 As Integer = 0
        Dim aus_2 As Integer = 0

        ' HT is the jornada length, meaning the frame minus non-productive time, whether worked or
        ' not; it is 0 when no frame was built.
        Dim total As Integer = Franjas_Jornada.TotalMinutos

        'inserta la entrada de resultados--------------------------------------------
        Dim rs_resultado_detalle As DataRow = temp_resultados.NewRow
        rs_resultado_detalle("id_usuario") = IDusuario
        ' DayOfWeek counts from Sunday = 0, matching dia_semana's order: Sunday gives "D", Monday
        ' "L" and Saturday "S".
        rs_resultado_detalle("Dia") = dia_semana(CInt(Val(Fecha.DayOfWeek))).ToString
        rs_resultado_detalle("Fecha") = Fecha
        ' Only tipo_dia 0 and 1 are recognised. Any other value leaves Tipo_Dia unset and both
        ' LABORAL and FESTIVO at 0.
        Select Case tipo_dia
            Case 0
                rs_resultado_detalle("Tipo_Dia") = "Lab"
                laboral_ = 1
                festivo_ = 0
            Case 1
                rs_resultado_detalle("Tipo_Dia") = "Fes"
                laboral_ = 0
                festivo_ = 1
        End Select
        rs_resultado_detalle("horario") = nombre_horario.ToString
        If todas_parejas_cerradas = 0 Then
            rs_resultado_detalle("Estado") = ""
        Else
            rs_resultado_detalle("Estado") = "Error, parejas incompletas"
        End If

        ' The summary row is added before any detail so its id exists. The next line reads the id
        ' from the last row, which relies on the id column having a value as soon as the row is
        ' added.
        temp_resultados.Rows.Add(rs_resultado_detalle)

        Dim id_padre As Object = temp_resultados.Rows(temp_resultados.Rows.Count - 1)("id")

        'horas normales diurnas-----------------------------------------------
        For i = 0 To Franjas_Normales_Diurnas.Count - 1
            ADD_detalle(id_padre, _
                        DFranjasInicio(Franjas_Normales_Diurnas.Franjas(i)), _
                        DFranjasFinal(Franjas_Normales_Diurnas.Franjas(i)), _
                        Franjas_Normales_Diurnas.Franjas(i).Tiempo, _
                        tipo_franja(0), 0, _
                        Franjas_Normales_Diurnas.Franjas(i).Inicio, 0, _
                        temp_resultados_detalle)
        Next

        Dim minutos_normales_diurnos As Integer = Franjas_Normales_Diurnas.TotalMinutos

        'horas normales nocturnas-----------------------------------------------
        For i = 0 To Franjas_Normales_Nocturnas.Count - 1
            ADD_detalle(id_padre, _
                        DFranjasInicio(Franjas_Normales_Nocturnas.Franjas(i)), _
                        DFranjasFinal(Franjas_Normales_Nocturnas.Franjas(i)), _
                        Franjas_Normales_Nocturnas.Franjas(i).Tiempo, _
                        tipo_franja(1), 1, _
                        Franjas_Normales_Nocturnas.Franjas(i).Inicio, 0, _
                        temp_resultados_detalle)
        Next

        Dim minutos_normales_nocturnos As Integer = Franjas_Normales_Nocturnas.TotalMinutos

        'horas extras diurnas------------------------------------------------
        For i = 0 To Franjas_Extras_Diurnas.Count - 1
            ADD_detalle(id_padre, _
                        DFranjasInicio(Franjas_Extras_Diurnas.Franjas(i)), _
                        DFranjasFinal(Franjas_Extras_Diurnas.Franjas(i)), _
                        Franjas_Extras_Diurnas.Franjas(i).Tiempo, _
                        tipo_franja(2), 2, _
                        Franjas_Extras_Diurnas.Franjas(i).Inicio, 0, _
                        temp_resultados_detalle)
        Next

        Dim minutos_extras_diurnos As Integer = Franjas_Extras_Diurnas.TotalMinutos

        'horas extras nocturnas------------------------------------------------
        For i = 0 To Franjas_Extras_Nocturnas.Count - 1
            ADD_detalle(id_padre, _
                        DFranjasInicio(Franjas_Extras_Nocturnas.Franjas(i)), _
                        DFranjasFinal(Franjas_Extras_Nocturnas.Franjas(i)), _
                        Franjas_Extras_Nocturnas.Franjas(i).Tiempo, _
                        tipo_franja(3), 3, _
                        Franjas_Extras_Nocturnas.Franjas(i).Inicio, 0, _
                        temp_resultados_detalle)
        Next

        Dim minutos_extras_nocturnos As Integer = Franjas_Extras_Nocturnas.TotalMinutos

        ' HX and HN each add the day and night parts of the same kind of time.
        Dim minutos_extras As Integer = minutos_extras_diurnos + minutos_extras_nocturnos
        Dim minutos_normales As Integer = minutos_normales_diurnos + minutos_normales_nocturnos

        'ausencias y retenidas---------------------------------------------------
        Dim ausencias As Integer = 0
        Dim retenidas As Integer = 0
        aus_1 = 0
        aus_2 = 0
        ' Bands already moved to incidences are skipped. Minutes are counted even when IsAusencias
        ' suppresses the detail rows, so formulas see the same AUS and RET values either way.
        For i = 0 To Franjas_Ausencias.Count - 1
            If Not Franjas_Ausencias.Franjas(i).Eliminado Then
                Select Case Franjas_Ausencias.Franjas(i).Tag
                    Case 0
                        'ausencias
                        If My.Settings.IsAusencias Then
                            ADD_detalle(id_padre, Format(Franjas_Ausencias.Franjas(i).Inicio, "HH:mm"), Format(Franjas_Ausencias.Franjas(i).Final, "HH:mm"), Franjas_Ausencias.Franjas(i).Tiempo, tipo_franja(5), 5, Franjas_Ausencias.Franjas(i).Inicio, 0, temp_resultados_detalle)
                        End If

                        ' AUS1 and AUS2 split absence minutes by the frame band in which each
                        ' absence starts, as BuscaFechaHora reports it (index 0 or 1). An absence
                        ' starting in no frame band still counts toward AUS, but toward neither
                        ' split.
                        ausencias += Franjas_Ausencias.Franjas(i).Tiempo

                        'según el tramo del marco horario en que empieza
                        Select Case Franjas_Marco.BuscaFechaHora(Franjas_Ausencias.Franjas(i).Inicio)
                            Case 0
                                aus_1 += Franjas_Ausencias.Franjas(i).Tiempo
                            Case 1
                                aus_2 += Franjas_Ausencias.Franjas(i).Tiempo
                        End Select
                    Case 255
                        'retenidas
                        If My.Settings.IsAusencias Then
                            ADD_detalle(id_padre, Format(Franjas_Ausencias.Franjas(i).Inicio, "HH:mm"), Format(Franjas_Ausencias.Franjas(i).Final, "HH:mm"), Franjas_Ausencias.Franjas(i).Tiempo, tipo_franja(4), 4, Franjas_Ausencias.Franjas(i).Inicio, 0, temp_resultados_detalle)
                        End If
                        ' Retained minutes count both in RET and in AUS.
                        retenidas += Franjas_Ausencias.Franjas(i).Tiempo

                        ausencias += Franjas_Ausencias.Franjas(i).Tiempo

                        Select Case Franjas_Marco.BuscaFechaHora(Franjas_Ausencias.Franjas(i).Inicio)
                            Case 0
                                aus_1 += Franjas_Ausencias.Franjas(i).Tiempo
                            Case 1
                                aus_2 += Franjas_Ausencias.Franjas(i).Tiempo
                        End Select
                End Select
            End If
        Next

        Dim minutos_IJ As Integer = 0
        Dim minutos_INJ As Integer = 0
        Dim minutos_ITNJ As Integer = 0
        Dim minutos_ITJ As Integer = 0

        'incidencias-----------------------------------------------------------------
        For i = 0 To Franjas_Incidencias.Count - 1
            Dim cod_inc As Object = 0
            Dim dscp_inc As Object = ""
            Dim indicador As Object = 0
            Dim retenidas_ As Object = 0
            cod_inc = Franjas_Incidencias.Franjas(i).Tag

            ' Each incidence band is classified by the indicador from SeleccionarIncidencia_: 1
            ' unjustified (INJ, kind 6), 2–4 justified (IJ, kind 7), 5 ITNJ (kind 10) and 6 ITJ
            ' (kind 11). Any other indicador, or a lookup that returns False, writes no row and
            ' adds no minutes.
            If SeleccionarIncidencia_(Connection, cod_inc, dscp_inc, indicador, retenidas_) Then
                Select Case indicador
                    Case 1
                        ADD_detalle(id_padre, _
                                    Format(Franjas_Incidencias.Franjas(i).Inicio, "HH:mm"), _
                                    Format(Franjas_Incidencias.Franjas(i).Final, "HH:mm"), _
                                    Franjas_Incidencias.Franjas(i).Tiempo, _
                                    tipo_franja(6) + " (" + Format(cod_inc, "00") + " - " + dscp_inc + ")", _
                                    6, _
                                    Franjas_Incidencias.Franjas(i).Inicio, _
                                    Franjas_Incidencias.Franjas(i).SubCodigo, _
                                    temp_resultados_detalle)

                        minutos_INJ += Franjas_Incidencias.Franjas(i).Tiempo

                        If cod_inc <= 99 Then
                            minutos_incidencia(cod_inc) += Franjas_Incidencias.Franjas(i).Tiempo
                            existe_incidencia_tipo_otro(cod_inc) = 1
                        End If

                    Case 2, 3, 4
                        'ausencia justificada
                        Dim cadena As Object = ""
                        ' For indicador 3 the label also shows the retained minutes after a slash,
                        ' so a 30-minute code 7 ends in "/ 30 minutos.)".
                        If indicador = 3 Then
                            cadena = tipo_franja(7) + " (" + Format(cod_inc, "00") + " - " + dscp_inc + " / " + retenidas_.ToString + " minutos.)"
                        Else
                            cadena = tipo_franja(7) + " (" + Format(cod_inc, "00") + " - " + dscp_inc + ")"
                        End If

                        ADD_detalle(id_padre, _
                                    Format(Franjas_Incidencias.Franjas(i).Inicio, "HH:mm"), _
                                    Format(Franjas_Incidencias.Franjas(i).Final, "HH:mm"), _
                                    Franjas_Incidencias.Franjas(i).Tiempo, _
                                    cadena, _
                                    7, _
                                    Franjas_Incidencias.Franjas(i).Inicio, _
                                    Franjas_Incidencias.Franjas(i).SubCodigo, _
                                    temp_resultados_detalle)

                        minutos_IJ += Franjas_Incidencias.Franjas(i).Tiempo

                        If cod_inc <= 99 Then
                            minutos_incidencia(cod_inc) += Franjas_Incidencias.Franjas(i).Tiempo
                            existe_incidencia_tipo_otro(cod_inc) = 1
                        End If

                    Case 5
                        Dim cadena As Object = ""
                        cadena = tipo_franja(10) + " (" + Format(cod_inc, "00") + " - " + dscp_inc + ")"

                        ADD_detalle(id_padre, _
                                    Format(Franjas_Incidencias.Franjas(i).Inicio, "HH:mm"), _
                                    Format(Franjas_Incidencias.Franjas(i).Final, "HH:mm"), _
                                    Franjas_Incidencias.Franjas(i).Tiempo, _
                                    cadena, _
                                    10, _
                                    Franjas_Incidencias.Franjas(i).Inicio, _
                                    Franjas_Incidencias.Franjas(i).SubCodigo, _
                                    temp_resultados_detalle)

                        minutos_ITNJ += Franjas_Incidencias.Franjas(i).Tiempo

                        If cod_inc <= 99 Then
                            minutos_incidencia(cod_inc) += Franjas_Incidencias.Franjas(i).Tiempo
                            existe_incidencia_tipo_otro(cod_inc) = 1
                        End If

                    Case 6
                        Dim cadena As Object = ""
                        cadena = tipo_franja(11) + " (" + Format(cod_inc, "00") + " - " + dscp_inc + ")"

                        ADD_detalle(id_padre, _
                                    Format(Franjas_Incidencias.Franjas(i).Inicio, "HH:mm"), _
                                    Format(Franjas_Incidencias.Franjas(i).Final, "HH:mm"), _
                                    Franjas_Incidencias.Franjas(i).Tiempo, _
                                    cadena, _
                                    11, _
                                    Franjas_Incidencias.Franjas(i).Inicio, _
                                    Franjas_Incidencias.Franjas(i).SubCodigo, _
                                    temp_resultados_detalle)

                        minutos_ITJ += Franjas_Incidencias.Franjas(i).Tiempo

                        If cod_inc <= 99 Then
                            minutos_incidencia(cod_inc) += Franjas_Incidencias.Franjas(i).Tiempo
                            existe_incidencia_tipo_otro(cod_inc) = 1
                        End If
                End Select
            End If
        Next

        'horas que no son productivas
        For i = 0 To no_productivo_franja.Count - 1
            ' Non-productive bands are listed whenever NOPRODUCTIVO is valid, with or without
            ' presence, and they add no minutes to any total.
            ADD_detalle(id_padre, _
                        Format(no_productivo_franja.Franjas(i).Inicio, "HH:mm"), _
                        Format(no_productivo_franja.Franjas(i).Final, "HH:mm"), _
                        no_productivo_franja.Franjas(i).Tiempo, _
                        tipo_franja(9), _
                        9, _
                        no_productivo_franja.Franjas(i).Inicio, _
                        0, _
                        temp_resultados_detalle)
        Next

        'parejas incompletas
        For i = 0 To UBound(parejas)
            ' Estado 0 slots are skipped. A pair missing its exit shows only the entry time, and
            ' one missing its entry shows only the exit time. Format of Nothing yields an empty
            ' string, while minutes and subcode are stored as DBNull.
            If parejas(i).Estado <> 3 And parejas(i).Estado <> 0 Then
                Dim fecha_marcaje As DateTime
                Dim f_entrada As Object
                Dim f_salida As Object
                Dim msg As Object

                If parejas(i).Estado = 1 Then
                    fecha_marcaje = parejas(i).Fentrada
                    f_entrada = parejas(i).Fentrada
                    f_salida = Nothing
                    msg = "¡Falta salida!"
                Else
                    fecha_marcaje = parejas(i).Fsalida
                    f_entrada = Nothing
                    f_salida = parejas(i).Fsalida
                    msg = "¡Falta entrada!"
                End If

                ADD_detalle(id_padre, _
                            Format(f_entrada, "HH:mm"), _
                            Format(f_salida, "HH:mm"), _
                            DBNull.Value, msg, 12, fecha_marcaje, DBNull.Value, temp_resultados_detalle)
            End If
        Next

        'RESUMEN
        Dim COMPILADOR_ As New C_CompiladorEx

        ' Rows.Find searches by the primary key of temp_resultados, so that key must match the id
        ' value. Without a primary key Find throws, and if no row is found no formula is
        ' evaluated.
        Dim rs_resultado As DataRow = temp_resultados.Rows.Find(id_padre)

        If Not rs_resultado Is Nothing Then

            'rellenamos con las variables necesarias
            COMPILADOR_.Add("PRECIOA", DevuelvePrecio_(Connection, IDusuario, "precioA"))
            COMPILADOR_.Add("PRECIOB", DevuelvePrecio_(Connection, IDusuario, "precioB"))
            COMPILADOR_.Add("PRECIOC", DevuelvePrecio_(Connection, IDusuario, "precioC"))
            COMPILADOR_.Add("PRECIOD", DevuelvePrecio_(Connection, IDusuario, "precioD"))

            ' Every time total reaches the formulas in minutes under a fixed name, alongside the
            ' four user prices.
            COMPILADOR_.Add("HT", total)
            COMPILADOR_.Add("HN", minutos_normales)
            COMPILADOR_.Add("HX", minutos_extras)
            COMPILADOR_.Add("HND", minutos_normales_diurnos)
            COMPILADOR_.Add("HNN", minutos_normales_nocturnos)
            COMPILADOR_.Add("HXD", minutos_extras_diurnos)
            COMPILADOR_.Add("HXN", minutos_extras_nocturnos)
            COMPILADOR_.Add("RET", retenidas)
            COMPILADOR_.Add("AUS", ausencias)

            COMPILADOR_.Add("IJ", minutos_IJ)
            COMPILADOR_.Add("INJ", minutos_INJ)
            COMPILADOR_.Add("ITNJ", minutos_ITNJ)
            COMPILADOR_.Add("ITJ", minutos_ITJ)

            COMPILADOR_.Add("VACACIONES", vacacionesSI_)
            COMPILADOR_.Add("LABORAL", laboral_)
            COMPILADOR_.Add("FESTIVO", festivo_)
            COMPILADOR_.Add("ERROR", todas_parejas_cerradas)
            COMPILADOR_.Add("PRESENCIA", existe_presencia)

            'pasamos las incidencias de tipo=otro
            For n As Object = 0 To 99
                ' Codes 0–99 are always published, as zero when unused; Format(n, "00") yields
                ' names such as I07 and ISI07.
                COMPILADOR_.Add("I" & Format(n, "00"), minutos_incidencia(n))
                COMPILADOR_.Add("ISI" & Format(n, "00"), existe_incidencia_tipo_otro(n))
            Next

            Dim dia_sem, dia_mes, mes, anio As Integer
            With Fecha
                ' DIA_SEMANA uses the same Sunday = 0 numbering as the Dia column.
                dia_sem = .DayOfWeek
                dia_mes = .Day
                mes = .Month
                anio = .Year
            End With

            COMPILADOR_.Add("DIA_SEMANA", dia_sem)
            COMPILADOR_.Add("DIA_MES", dia_mes)
            COMPILADOR_.Add("MES", mes)
            COMPILADOR_.Add("AÑO", anio)
            COMPILADOR_.Add("IDHORARIO", codigo_horario)

            COMPILADOR_.Add("AUS1", aus_1)
            COMPILADOR_.Add("AUS2", aus_2)

            Dim formula As String
            Dim nombre_hora As String

            For i = 0 To formulas.Rows.Count - 1
                ' Rows with an empty nombre_hora are ignored. An empty formula writes a zero in
                ' the row's format, while a formula that CalculaDouble rejects, or that throws,
                ' writes "ERROR" in its column.
                formula = formulas.Rows(i)("formula")
                nombre_hora = formulas.Rows(i)("nombre_hora")
                If nombre_hora > "" Then
                    If formula > "" Then
                        Try
                            Dim d As Double = 0
                            If COMPILADOR_.CalculaDouble(formula, d) Then
                                Select Case formulas.Rows(i)("tipo")
                                    Case 1
                                        'en formato horas
                                        rs_resultado(nombre_hora) = DstrHora(d)
                                    Case 2
                                        ' The money format pads to two integer digits, so 5.3
                                        ' becomes "05.30 €", with the decimal separator taken from
                                        ' the current culture.
                                        rs_resultado(nombre_hora) = Format(d, "00.00 €")
                                    Case Else
                                        ' Whole results are stored as numbers and others as text
                                        ' with two decimals, so 8 stays 8 while 7.456 becomes
                                        ' "7.46".
                                        If d Mod 1 = 0 Then 'si es número entero
                                            rs_resultado(nombre_hora) = d
                                        Else
                                            rs_resultado(nombre_hora) = Format(d, "0.00")
                                        End If
                                End Select
                            Else
                                rs_resultado(nombre_hora) = "ERROR"
                            End If
                        Catch ex As Exception
                            rs_resultado(nombre_hora) = "ERROR"
                        End Try
                    Else
                        Select Case formulas.Rows(i)("tipo")
                            Case 1
                                'en formato horas
                                rs_resultado(nombre_hora) = "000:00"
                            Case 2
                                rs_resultado(nombre_hora) = "00.00 €"
                            Case Else
                                rs_resultado(nombre_hora) = "0"
                        End Select
                    End If
                End If
            Next

        End If

    End Sub

End Module
