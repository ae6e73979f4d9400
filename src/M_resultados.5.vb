' Looks up, through an OLE DB connection, the data that time and attendance calculations need for
' a user: the schedule that applies on a date, incident codes, contracted monthly hours and
' category prices. Schedule resolution first looks for a day row tied to the user itself. Failing
' that, it goes from user to group to calendar to day row, and finally uses schedule 1 and
' calendar 1 when nothing matches. Each query uses positional "?" parameters, so the order of the
' Parameters.Add calls must follow the order of the placeholders in the SQL. Times travel as
' "hh:mm" strings and as minute counts, converted by DHora and DstrHora.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Partial Module M_resultados
    ''' <summary>
    ''' Every ByRef output is reset first, so a caller gets "00:00" times, an empty name and Datos,
    ''' and schedule 1 when no schedule row is found. The day lookup must run before the schedule
    ''' read because it supplies the schedule id. The HT stored in the table is then recomputed for
    ''' types 1 and 2 from the entry and exit times.
    ''' </summary>
    Private Sub DevuelveHorario_(ByRef Connection As Object, ByVal Fecha As Object, ByVal IDusuario As Object, ByRef IDhorario As Object, ByRef Nombre As Object, ByRef TipoDia As Object, ByRef Vacaciones As Object, ByRef Tipo As Object, ByRef Tipo1 As Object, ByRef HT As Object, ByRef E1 As Object, ByRef S1 As Object, ByRef E2 As Object, ByRef S2 As Object, ByRef E3 As Object, ByRef S3 As Object, ByRef T1 As Object, ByRef T2 As Object, ByRef T3 As Object, ByRef T4 As Object, ByRef T5 As Object, ByRef T6 As Object, ByRef C1 As Object, ByRef C2 As Object, ByRef C3 As Object, ByRef C4 As Object, ByRef C5 As Object, ByRef C6 As Object, ByRef Datos As Object)
        'Devuelve el horario asignado a un usuario en una fecha, teniendo en cuenta las asignaciones por calendario, usuario y vacaciones
        'No asigna el horario a la fecha, sino que obtiene datos para realizar el cálculo
        'Nombre     : Nombre del horario
        'TipoDia    : 0.Laborable
        '             1.Festivo local
        '             2.Festivo nacional
        '             3.Fin de semana
        'Vacaciones : 0.No es festivo
        '             1.Es festivo
        'Tipo       : 0.Libre
        '             1.Jornada partida
        '             2.Jornada seguida
        'Tipo1      : 1.No es turnos rotativo
        '             2-3.Es turnos rotativos
        'HT         : Horas de trabajo en formato hh:mm
        'E1-6,S1-6  : Entrada/salida(1..3) de cada uno de los días de la semana (7..1:L..D)
        'T1-6       : Tipo incidencia(1..3) para cada uno de los días de la semana (7..1:L..D)
        'C1-6       : Tiempo del complemento (1..6:L..D) en formato hh:mm
        'Datos      : Salidas automática en el formato (1.. 7    , 2.. 1  , 0)
        Dim cmd As OleDbCommand
        Dim Dr As OleDbDataReader
        Dim cmd1 As OleDbCommand
        Dim Dr1 As OleDbDataReader
        Dim cmd2 As OleDbCommand
        Dim Dr2 As OleDbDataReader
        Dim sql As Object
        Dim vFecha As Object
        Dim Horas1 As Object
        Dim Horas2 As Object
        Dim IDCalendario As Object
        Dim Id_Grupo As Object

        Nombre = ""
        TipoDia = 0
        Vacaciones = 0
        Tipo = 0
        Tipo1 = 1
        HT = "00:00" : E1 = "00:00" : S1 = "00:00" : E2 = "00:00" : S2 = "00:00" : E3 = "00:00" : S3 = "00:00"
        T1 = "00:00" : T2 = "00:00" : T3 = "00:00" : T4 = "00:00" : T5 = "00:00" : T6 = "00:00"
        C1 = "00:00" : C2 = "00:00" : C3 = "00:00" : C4 = "00:00" : C5 = "00:00" : C6 = "00:00"
        ' Schedule 1 is the fallback when neither a personal day row nor a calendar day row exists
        ' for the date.
        IDhorario = 1

        Id_Grupo = 0
        Datos = ""
        ' Calendar 1 is used when the user has no group or the group row is missing. In that case
        ' Id_Grupo stays 0 and grupos is queried for id 0.
        IDCalendario = 1
        ' ''COMPROBAR CALENDARIOS POR USUARIO
        sql = ""
        sql = "SELECT * FROM Calendarios_dias WHERE FechaHora = ? AND id_usuario= ?"
        cmd = New OleDbCommand(sql, Connection)
        ' Only the date part is passed, so any time of day carried in Fecha is dropped before
        ' matching.
        cmd.Parameters.Add("?", OleDbType.Date).Value = CDate(Fecha).Date
        cmd.Parameters.AddWithValue("?", IDusuario)
        Dr = cmd.ExecuteReader
        ' A personal row for this user and date takes precedence over the group calendar; the else
        ' branch only runs when none exists.
        If Dr.Read Then
            IDhorario = Dr("id_horario")
            TipoDia = Dr("tipo_dia")
            ' Any field value that converts to True sets the flag, through late binding under
            ' Option Strict Off.
            If Dr("vacaciones") Then Vacaciones = 1
        Else
            'BUSCAMOS EL CALENDARIO ASIGNADO AL USUARIO
            sql = "SELECT * FROM usuarios WHERE id= ?"
            cmd1 = New OleDbCommand(sql, Connection)
            cmd1.Parameters.AddWithValue("?", IDusuario)
            Dr1 = cmd1.ExecuteReader
            If Dr1.Read Then Id_Grupo = Dr1("id_grupo")
            Dr1.Close()
            cmd1.Dispose()
            'BUSCAMOS EL CALENDARIO
            sql = "SELECT * FROM grupos WHERE id= ?"
            cmd2 = New OleDbCommand(sql, Connection)
            cmd2.Parameters.AddWithValue("?", Id_Grupo)
            Dr2 = cmd2.ExecuteReader
            If Dr2.Read Then IDCalendario = Dr2("id_calendario")
            Dr2.Close()
            cmd2.Dispose()
            ' ''PROGRAMAR HORARIO POR CALENDARIO
            sql = "SELECT * FROM Calendarios_dias WHERE  id_calendario= ? AND  FechaHora = ?"
            cmd2 = New OleDbCommand(sql, Connection)
            cmd2.Parameters.AddWithValue("?", IDCalendario)
            ' The calendar id is added before the date because the placeholders appear in that
            ' order here, the reverse of the personal lookup above.
            cmd2.Parameters.Add("?", OleDbType.Date).Value = CDate(Fecha).Date
            Dr2 = cmd2.ExecuteReader
            If Dr2.Read Then
                IDhorario = Dr2("id_horario")
                TipoDia = Dr2("tipo_dia")
                If Dr2("vacaciones") Then Vacaciones = 1
            End If
            Dr2.Close()
            cmd2.Dispose()
        End If
        ' The outer reader stays open while the fallback queries run and is closed only here.
        Dr.Close()
        cmd.Dispose()
        ''CONSULTAR HORARIO
        sql = "SELECT * FROM horarios WHERE id= ?"
        cmd = New OleDbCommand(sql, Connection)
        cmd.Parameters.AddWithValue("?", IDhorario)
        Dr = cmd.ExecuteReader
        If Dr.Read Then
            Nombre = Dr("Nombre")
            Tipo = Dr("Tipo")
            Tipo1 = Dr("Tipo1") 'PAR-Fecha Desde  IMPAR-Fecha actual 
            HT = Dr("HT")
            E1 = Dr("E1") : S1 = Dr("S1")
            E2 = Dr("E2") : S2 = Dr("S2")
            E3 = Dr("E3") : S3 = Dr("S3")
            T1 = Dr("T1") : T2 = Dr("T2") : T3 = Dr("T3")
            T4 = Dr("T4") : T5 = Dr("T5") : T6 = Dr("T6")
            C1 = Dr("C1") : C2 = Dr("C2") : C3 = Dr("C3")
            C4 = Dr("C4") : C5 = Dr("C5") : C6 = Dr("C6")
            ' Tipo 0 keeps the HT read from the table unchanged.
            Select Case Tipo
                Case 0 ''LIBRE
                Case 1 ''CONTINUA
                    'Calcular H.T. esto es necesario para calcular complementos
                    If DintHora(E3) <= DintHora(S3) Then
                        HT = DstrHora(DateDiff(DateInterval.Minute, DHora(E3, Now()), DHora(S3, Now())))
                    Else
                        HT = DstrHora(DateDiff(DateInterval.Minute, DHora(E3, Now()), DHora(S3, Now().AddDays(1))))
                    End If
                Case 2 ''PARTIDA 
                    ' Both segments are measured on the same day and added. For example,
                    ' 09:00-13:00 and 15:00-19:00 give 240 + 240 = 480 minutes, so HT is "008:00".
                    Horas1 = DateDiff(DateInterval.Minute, DHora(E1, Now()), DHora(S1, Now()))
                    Horas2 = DateDiff(DateInterval.Minute, DHora(E2, Now()), DHora(S2, Now()))
                    HT = DstrHora((Horas1 + Horas2))
            End Select
            ' Datos is only filled when the schedule row exists; otherwise it stays "".
            Datos = Dr("Datos")
        End If
        Dr.Close()
        cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Follows the same user, group and calendar lookup as DevuelveHorario_, but returns only the
    ''' schedule id, day type and holiday flag, plus which source supplied them. TipoCalendario
    ''' stays "G" when neither lookup finds a day row, so "G" alone does not prove that a calendar
    ''' row exists.
    ''' </summary>
    Public Sub DevuelveHorarioCalendario_(ByRef Connection As Object, ByVal Fecha As Object, ByVal IDusuario As Object, ByRef IDHorario As Object, ByRef TipoCalendario As Object, ByRef TipoDia As Object, ByRef Vacaciones As Object)
        'Devuelve el horario asignado a un usuario en una fecha, teniendo en cuenta las asignaciones por calendario, usuario y vacaciones
        Dim cmd As OleDbCommand
        Dim Dr As OleDbDataReader
        Dim cmd1 As OleDbCommand
        Dim Dr1 As OleDbDataReader
        Dim cmd2 As OleDbCommand
        Dim Dr2 As OleDbDataReader
        Dim sql As Object
        Dim IDCalendario As Object
        Dim Id_Grupo As Object
        IDHorario = 1
        TipoCalendario = "G" '"G"=GENERAL "P"=PERSONAL
        TipoDia = 0
        Vacaciones = 0
        Id_Grupo = 0
        IDCalendario = 1
        ' ''COMPROBAR CALENDARIOS POR USUARIO
        sql = ""
        sql = "SELECT * FROM Calendarios_dias WHERE FechaHora = ? AND id_usuario= ?"
        cmd = New OleDbCommand(sql, Connection)
        cmd.Parameters.Add("?", OleDbType.Date).Value = CDate(Fecha).Date
        cmd.Parameters.AddWithValue("?", IDusuario)
        Dr = cmd.ExecuteReader
        If Dr.Read Then
            IDHorario = Dr("id_horario")
            TipoDia = Dr("tipo_dia")
            If Dr("vacaciones") Then Vacaciones = 1
            TipoCalendario = "P"
        Else
            'BUSCAMOS EL CALENDARIO ASIGNADO AL USUARIO
            sql = "SELECT * FROM usuarios WHERE id= ?"
            cmd1 = New OleDbCommand(sql, Connection)
            cmd1.Parameters.AddWithValue("?", IDusuario)
            Dr1 = cmd1.ExecuteReader
            If Dr1.Read Then Id_Grupo = Dr1("id_grupo")
            Dr1.Close()
            'BUSCAMOS EL CALENDARIO
            sql = "SELECT * FROM grupos WHERE id= ?"
            cmd2 = New OleDbCommand(sql, Connection)
            cmd2.Parameters.AddWithValue("?", Id_Grupo)
            Dr2 = cmd2.ExecuteReader
            If Dr2.Read Then IDCalendario = Dr2("id_calendario")
            Dr2.Close()
            ' ''PROGRAMAR HORARIO POR CALENDARIO
            sql = "SELECT * FROM Calendarios_dias WHERE  id_calendario= ? AND  FechaHora = ?"
            cmd2 = New OleDbCommand(sql, Connection)
            cmd2.Parameters.AddWithValue("?", IDCalendario)
            cmd2.Parameters.Add("?", OleDbType.Date).Value = CDate(Fecha).Date
            Dr2 = cmd2.ExecuteReader
            If Dr2.Read Then
                IDHorario = Dr2("id_horario")
                TipoDia = Dr2("tipo_dia")
                If Dr2("vacaciones") Then Vacaciones = 1
                TipoCalendario = "G"
            End If
            Dr2.Close()
        End If
        Dr.Close()
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the Tipo column of the incident with the given code, or 0 when no incident has that
    ''' code.
    ''' </summary>
    Private Function DevuelveTipoIncidencia_(ByRef Connection As Object, ByVal codigo As Object) As Object
        'DEVUELVE EL TIPO DE INCIDENCIA
        Dim Dr As OleDbDataReader
        Dim cmd As OleDbCommand
        Dim sql As Object
        sql = "SELECT * FROM Incidencias WHERE codigo= ?"
        cmd = New OleDbCommand(sql, Connection)
        cmd.Parameters.AddWithValue("?", codigo)
        Dr = cmd.ExecuteReader
        Dim Devuelve As Object = 0
        If Dr.Read Then Devuelve = Dr("Tipo")
        Dr.Close()
        cmd.Dispose()
        Return Devuelve
    End Function

    ''' <summary>
    ''' Scans the user's contracts in reader order and returns the monthly hours of the first one
    ''' whose start and end dates enclose Fecha, both bounds included. It returns 0 when none does.
    ''' The hours are converted to Integer on assignment, and the comparisons are late-bound.
    ''' </summary>
    Public Function DevuelveHorasContrato_(ByRef Connection As Object, ByVal id_usuario As Object, ByVal Fecha As Object) As Integer
        'Devuelve las horas de contrato mensuales en función de la fecha que le pasamos
        Dim Dr As OleDbDataReader
        Dim cmd As OleDbCommand
        Dim sql As Object
        Dim Devuelve As Integer = 0
        sql = "SELECT * FROM usuarios_contratos WHERE id_usuario= ?"
        cmd = New OleDbCommand(sql, Connection)
        cmd.Parameters.AddWithValue("?", id_usuario)
        Dr = cmd.ExecuteReader
        Do While Dr.Read
            If Dr.Item("Fecha_inicio") <= Fecha And Dr.Item("Fecha_final") >= Fecha Then
                Devuelve = Dr.Item("Horas_mensuales")
                Exit Do
            End If
        Loop
        Dr.Close()
        Return Devuelve
    End Function

    ''' <summary>
    ''' Prorates monthly contract hours over the period from FechaDesde to FechaHasta. Each contract
    ''' contributes its overlapping days times its monthly hours, divided by the number of days in
    ''' FechaDesde's month, and the contributions are summed. For a 30-day month and a period from
    ''' the 1st to the 30th: a 160-hour contract ending on the 15th adds 15 × 160 / 30 = 80. A
    ''' 120-hour contract starting on the 16th and running past the 30th adds 15 × 120 / 30 = 60,
    ''' for a total of 140.
    ''' </summary>
    Public Function DevuelveHorasContratoPeriodo_(ByRef Connection As OleDbConnection, ByVal id_usuario As Integer, ByVal FechaDesde As DateTime, ByVal FechaHasta As DateTime) As Single
        'Devuelve las horas de contrato mensuales en función de la fecha que le pasamos
        ' Hasta todos los contratos
        ' Desde Cada tramo
        Dim Dr As OleDbDataReader
        Dim cmd As OleDbCommand
        Dim sql As Object
        Dim Estadillo As Boolean = False
        ' Rows are ordered by start date, so the arrays below hold the contracts in chronological
        ' order.
        sql = "SELECT * FROM usuarios_contratos WHERE id_usuario= " & id_usuario.ToString & " ORDER BY fecha_inicio"
        cmd = New OleDbCommand(sql, Connection)
        Dr = cmd.ExecuteReader
        Dim dias As Object
        Dim TotalDias As Object
        Dim Indice As Object

        Dim contratOk As Integer = 0
        Dim nDias As Integer
        Dim MesCompleto1 As Boolean

        Dim Fecha_inicio(), Fecha_final() As Date
        Dim Horas_mensuales() As Single

        Do While Dr.Read
            ' The arrays grow before the row is read. When a field fails to convert, contratOk is
            ' not advanced and the next row overwrites the same slot, so rows with unreadable
            ' dates or hours are skipped.
            ReDim Preserve Fecha_inicio(contratOk), Fecha_final(contratOk), Horas_mensuales(contratOk)
            Try
                Fecha_inicio(contratOk) = Dr.Item("Fecha_inicio")
                Fecha_final(contratOk) = Dr.Item("Fecha_final")
                Horas_mensuales(contratOk) = Dr.Item("Horas_mensuales")
                contratOk = contratOk + 1
            Catch ex As Exception
            End Try
        Loop
        Dr.Close()
        cmd.Dispose()

        ' TotalDias accumulates hours, not days.
        TotalDias = 0
        ' Every overlap is divided by the length of FechaDesde's month, even when the period runs
        ' into another month.
        nDias = DateTime.DaysInMonth(FechaDesde.Year, FechaDesde.Month)
        MesCompleto1 = MesCompleto(FechaDesde, FechaHasta)
        For Indice = 0 To contratOk - 1
            ' This case covers a contract that starts inside the period while the period ends
            ' inside the contract; it counts from the contract start to FechaHasta, both days
            ' included.
            If FechaDesde < Fecha_inicio(Indice) And FechaHasta >= Fecha_inicio(Indice) And FechaHasta <= Fecha_final(Indice) Then
                dias = DateDiff(DateInterval.Day, Fecha_inicio(Indice), FechaHasta) + 1
                TotalDias = TotalDias + ((dias * Horas_mensuales(Indice)) / nDias)
            Else
                ' This case covers a contract lying wholly within the period; it counts the
                ' contract's own length in days.
                If FechaDesde < Fecha_inicio(Indice) And FechaHasta > Fecha_final(Indice) Then
                    dias = DateDiff(DateInterval.Day, Fecha_inicio(Indice), Fecha_final(Indice)) + 1
                    TotalDias = TotalDias + ((dias * Horas_mensuales(Indice)) / nDias)
                Else
                    ' This case covers a period lying wholly inside one contract.
                    If FechaDesde >= Fecha_inicio(Indice) And FechaDesde <= Fecha_final(Indice) And FechaHasta >= Fecha_inicio(Indice) And FechaHasta <= Fecha_final(Indice) Then
                        ' When the whole period is a full month inside one contract, the full monthly
                        ' hours are taken and replace the running total. A shorter period is prorated.
                        If MesCompleto1 Then
                            TotalDias = Horas_mensuales(Indice)
                        Else
                            dias = DateDiff(DateInterval.Day, FechaDesde, FechaHasta) + 1
                            TotalDias = TotalDias + ((dias * Horas_mensuales(Indice)) / nDias)
                        End If
                    Else
                        ' This case covers a contract that started before the period and ends
                        ' inside it; it counts from FechaDesde to the contract end. A contract
                        ' that does not overlap the period falls through and adds nothing.
                        If FechaDesde >= Fecha_inicio(Indice) And FechaDesde <= Fecha_final(Indice) And FechaHasta > Fecha_final(Indice) Then
                            dias = DateDiff(DateInterval.Day, FechaDesde, Fecha_final(Indice)) + 1
                            TotalDias = TotalDias + ((dias * Horas_mensuales(Indice)) / nDias)
                        Else
                        End If
                    End If
                End If
            End If
        Next

        Return TotalDias

    End Function

    ''' <summary>
    ''' For example, the 1st to the 29th of February in a leap year gives True, while the 1st to the
    ''' 28th of that same month gives False.
    ''' </summary>
    Public Function MesCompleto(ByVal FechaDesde As DateTime, ByVal FechaHasta As DateTime) As Boolean
        Dim nDias As Integer
        nDias = DateTime.DaysInMonth(FechaDesde.Year, FechaDesde.Month)
        ' This is true only for the 1st through the last day of FechaDesde's month.
        If FechaDesde.Date.Day = 1 And FechaHasta.Date.Day = nDias And FechaDesde.Date.Month = FechaHasta.Date.Month And FechaDesde.Date.Year = FechaHasta.Date.Year Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' precio names the column of categorias to read, so the caller chooses which price is
    ''' returned. The result is 0 when the user is missing, id_categoria is not numeric, the
    ''' category is missing, or that column holds a non-numeric value.
    ''' </summary>
    Public Function DevuelvePrecio_(ByRef Connection As Object, ByVal id_usuario As Object, ByVal precio As Object) As Single
        'SELECCIONA Y MOSTRAR DATOS DEL PRECIO EN FUNCIÓN DEL VALOR
        Dim Dr As OleDbDataReader
        Dim Dr1 As OleDbDataReader
        Dim cmd As OleDbCommand
        Dim cmd1 As OleDbCommand
        Dim sql As Object
        Dim bien As Boolean = False
        Dim id_categoria As Object
        Dim Valor As Object = 0
        sql = "SELECT * FROM usuarios WHERE id= ?"
        cmd = New OleDbCommand(sql, Connection)
        cmd.Parameters.AddWithValue("?", id_usuario)
        Dr = cmd.ExecuteReader
        If Dr.Read Then
            id_categoria = Dr("id_categoria")
            ' A null id_categoria is not numeric, so no category query runs and the result stays
            ' 0.
            If IsNumeric(id_categoria) = True Then
                sql = "SELECT * FROM categorias WHERE id= ?"
                cmd1 = New OleDbCommand(sql, Connection)
                cmd1.Parameters.AddWithValue("?", id_categoria)
                Dr1 = cmd1.ExecuteReader
                If Dr1.Read Then
                    If IsNumeric(Dr1.Item(precio)) Then
                        Valor = Dr1.Item(precio)
                    End If
                End If
                Dr1.Close()
                cmd1.Dispose()
            End If
        End If
        Dr.Close()
        cmd.Dispose()
        Return Valor
    End Function

    ''' <summary>
    ''' Expects exactly five characters laid out as "hh:mm". It reads hours from characters 1-2 and
    ''' minutes from characters 4-5, then joins that time to the day part of fecha. Any other length
    ''' returns Nothing, which for a Date is its default value.
    ''' </summary>
    Private Function DHora(ByVal texto As Object, ByVal fecha As Object) As Date
        If Len(texto) <> 5 Then Return Nothing
        Return fecha.date + " " + TimeSerial(Val(Mid$(texto, 1, 2)), Val(Mid$(texto, 4, 2)), 0)
    End Function
    ''' <summary>
    ''' When the code is found, fills Nombre with the trimmed description, Tipo with the Modo column
    ''' and Tiempo with the Tiempo column, and returns True. When the code is not found, the ByRef
    ''' arguments keep whatever the caller passed in and the result is False.
    ''' </summary>
    Private Function SeleccionarIncidencia_(ByRef Connection As Object, ByVal Codigo As Object, ByRef Nombre As Object, ByRef Tipo As Object, ByRef Tiempo As Object) As Boolean
        Dim Dr As OleDbDataReader
        Dim cmd As OleDbCommand
        Dim sql As Object
        sql = "SELECT * FROM incidencias WHERE codigo= ?"
        cmd = New OleDbCommand(sql, Connection)
        cmd.Parameters.AddWithValue("?", Codigo)
        Dr = cmd.ExecuteReader
        Dim Encontrado As Boolean = False
        If Dr.Read Then
            Nombre = Dr("Descripcion").ToString.Trim
            Tipo = Dr("Modo")
            Tiempo = Dr("Tiempo")
            Encontrado = True
        End If
        Dr.Close()
        cmd.Dispose()
        Return Encontrado
    End Function

    ''' <summary>
    ''' Returns the Modo column for the code. A code of 0 returns 0 without running a query, and so
    ''' does an unknown code.
    ''' </summary>
    Private Function SeleccionarIncidenciaTipo_(ByRef Connection As Object, ByVal Codigo As Object) As Integer
        Dim Dr As OleDbDataReader
        Dim cmd As OleDbCommand
        Dim sql As Object
        If Codigo = 0 Then Return 0
        sql = "SELECT * FROM incidencias WHERE codigo= ?"
        cmd = New OleDbCommand(sql, Connection)
        cmd.Parameters.AddWithValue("?", Codigo)
        Dr = cmd.ExecuteReader
        Dim Devuelve As Integer = 0
        If Dr.Read Then
            Devuelve = Dr("Modo")
        End If
        Dr.Close()
        cmd.Dispose()
        Return Devuelve
    End Function
    ''' <summary>
    ''' Splits a minute count into whole hours and the remainder, each padded to two digits. For
    ''' example, 90 gives "01:30" and 1500 gives "25:00", since hours are not wrapped at 24.
    ''' </summary>
    Private Function DstrHora24H(ByVal min As Object) As String
        'Devuelve la hora en formato hh:mm
        Dim horas As Object
        Dim minutos As Object
        horas = Int(min / 60)
        minutos = min Mod 60
        Return Format(horas, "00") & ":" & Format(minutos, "00")
    End Function
 
    ''' <summary>
    ''' Uses the same split but pads hours to three digits, so 90 gives "001:30". A DBNull input
    ''' gives "".
    ''' </summary>
    Private Function DstrHora(ByVal min As Object) As String
        'Devuelve la hora en formato hh:mm
        Dim horas As Object
        Dim minutos As Object
        If min.Equals(System.DBNull.Value) = False Then
            horas = Int(min / 60)
            minutos = min Mod 60
            Return Format(horas, "000") & ":" & Format(minutos, "00")
        Else
            Return ""
        End If
    End Function
End Module
