''' <summary>
''' Builds a day-by-day calendar table by looking up the general calendar entry for each date in a
''' range, falling back to fixed defaults when no entry exists. SeleccionarDiasCalendario drives the
''' loop and calls Devuelve_Calendario_dia once per date, and each call opens its own connection.
''' </summary>
Module M_calendarios
    ''' <summary>
    ''' Reads only the first row that queryString returns. id_usuario 0 yields G and any other value
    ''' yields P. With no row, it returns G, horario 1, tipo_dia 0 and vacaciones 0.
    ''' </summary>
    Public Sub Devuelve_Calendario_dia(ByVal connectionString As String, ByVal queryString As String, ByRef Tipo_calendario As Object, ByRef Horario As Object, ByRef Tipo_dia As Object, ByRef Vacaciones As Object)

        Using connection As New System.Data.OleDb.OleDbConnection(connectionString)

            Dim command As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand(queryString, connection)
            Dim reader As System.Data.OleDb.OleDbDataReader

            connection.Open()

            reader = command.ExecuteReader()

            If reader.Read Then
                If reader("id_usuario") = 0 Then
                    Tipo_calendario = "G"
                Else
                    Tipo_calendario = "P"
                End If
                Horario = reader("id_horario")
                Tipo_dia = reader("tipo_dia")
                Vacaciones = reader("vacaciones")
            Else
                Tipo_calendario = "G"
                Horario = 1
                Tipo_dia = 0
                Vacaciones = 0
            End If
            reader.Close()
        End Using

    End Sub

    Public Sub SeleccionarDiasCalendario(ByVal IDcalendario As Object, ByVal fecha_desde As Object, ByVal fecha_hasta As Object, ByRef DataTableRef As DataTable)

        Dim Dias() As String = {"D", "L", "M", "X", "J", "V", "S"} 'domingo=0, lunes=1,martes=2,miercoles=3,jueves=4,viernes=5,sabado=6

        Dim tipo_calendario, id_horario, tipo_dia, vacaciones
        Dim sql, dia As Object, Newrow As DataRow
        Dim desde, hasta As Object
        Dim x As Date

        desde = fecha_desde
        hasta = fecha_hasta

        dia = 0

        x = desde
        ' The range is inclusive, and each date is recomputed from desde plus dia days. For
        ' example, a three-day range reaches dia 3 and then stops once x passes hasta. A start
        ' after the end adds no rows.
        While x <= hasta

            sql = "SELECT * FROM Calendarios_dias WHERE " & _
                    " Id_calendario= " & IDcalendario.ToString & _
                    " AND FechaHora = #" & Format(x, "MM/dd/yyyy") & _
                    "# AND id_usuario=0"

            ' Uses the connection string from My.Settings rather than one passed in. Because the
            ' query filters on id_usuario=0, a found row yields G.
            Call Devuelve_Calendario_dia(My.Settings.CH2ConnectionString, sql, tipo_calendario, id_horario, tipo_dia, vacaciones)

            Newrow = DataTableRef.NewRow()
            Newrow("id_calendario") = IDcalendario
            Newrow("tipo_calendario") = tipo_calendario
            Newrow("dia") = Dias(Val(x.DayOfWeek)).ToString
            Newrow("fecha") = x
            Newrow("id_horario") = id_horario
            Newrow("tipo_dia") = tipo_dia
            Newrow("vacaciones") = vacaciones

            'no buscamos los calendarios de los usuarios 

            DataTableRef.Rows.Add(Newrow)

            dia = dia + 1
            x = DateAdd(DateInterval.Day, dia, desde)
        End While
        ' Marks the added rows as unchanged, so a data adapter update would not insert them.
        DataTableRef.AcceptChanges()
    End Sub

End Module
