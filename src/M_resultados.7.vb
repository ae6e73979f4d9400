Imports System.Data.OleDb
Partial Friend Module M_resultados


#Region "Aplicar redondeos a partido"




    Private Structure Parejas_
        ' Establecemos una estructura que contenga todos los elementos de una pareja de trabajo
        Dim Fentrada As Date
        Dim Fsalida As Date
        Dim tiempo As Integer
        Dim Estado As Integer
        Dim IncidenciaEntrada As Integer
        Dim IncidenciaSalida As Integer
        Dim SubCodigo As Integer
        Dim FentradaReal As Date
        Dim FsalidaReal As Date
    End Structure
    ''' <summary>
    ''' Only pairs with Estado = 3 are rounded. Within those, an end is rounded only when it falls
    ''' outside both shifts, and punches inside the schedule keep their time. Parejas is changed in
    ''' place.
    ''' </summary>
    Private Sub AplicarRedondeosPartido(ByVal Fecha As Date, ByVal Redondeo_e As Integer, ByVal Disparador_e As Integer, ByVal Redondeo_s As Integer, ByVal Disparador_s As Integer, ByVal H_entrada1 As String, ByVal H_salida1 As String, ByVal H_entrada2 As String, ByVal H_salida2 As String, ByRef Parejas() As Parejas_)
        ' Recibe el horario del trabajador, la fecha, y la tabla con las parejas de trabajo y aplica los redondeos
        If (Redondeo_e = 0) And (Redondeo_s = 0) Then Exit Sub
        Dim DE As Date = CDate(DHora(H_entrada1, Fecha.Date))
        Dim DS As Date = CDate(DHora(H_salida1, Fecha.Date))
        Dim TE As Date = CDate(DHora(H_entrada2, Fecha.Date))
        Dim TS As Date = CDate(DHora(H_salida2, Fecha.Date))
        Dim hDE As Object = DevuelveIntHor(Fecha, DE)
        Dim hDS As Object = DevuelveIntHor(Fecha, DS)
        Dim hTE As Object = DevuelveIntHor(Fecha, TE)
        Dim hTS As Object = DevuelveIntHor(Fecha, TS)
        Dim I As Object
        For I = 0 To UBound(Parejas)
            ' Aplicamos el redondeo a la entrada
            If Parejas(I).Estado = 3 Then
                ' y is read before the entry is rounded. Rounded values are added to Fecha as
                ' minutes, so x and y are taken as minutes counted from Fecha.
                Dim x As Integer = DevuelveIntHor(Fecha, Parejas(I).Fentrada)
                Dim y As Integer = DevuelveIntHor(Fecha, Parejas(I).Fsalida)
                ' An end lying exactly on a schedule bound counts as inside and is not rounded.
                If Redondeo_e <> 0 AndAlso ((x < hDE) Or (x > hDS And x < hTE) Or (x > hTS)) Then
                    Dim RestoE As Object = x Mod Redondeo_e
                    ' A remainder below the trigger rounds down, and any other remainder rounds up
                    ' to the next step. With step 15 and trigger 8, 487 has remainder 7 and
                    ' becomes 480, while 490 has remainder 10 and becomes 495. The zero branch is
                    ' reached only when the trigger is zero or less.
                    If RestoE < Disparador_e Then
                        RestoE = Int(x / Redondeo_e) * Redondeo_e
                    ElseIf RestoE = 0 Then
                        RestoE = x
                    Else
                        ' Negating, flooring and negating again gives the ceiling, so 490 / 15 =
                        ' 32.67 becomes 33, and 33 * 15 = 495.
                        RestoE = -(Int(-(x / Redondeo_e))) * Redondeo_e
                    End If
                    Parejas(I).Fentrada = Fecha.AddMinutes(RestoE)
                    ' tiempo is recomputed after each end moves, so it reflects both ends when
                    ' both are rounded.
                    Parejas(I).tiempo = DateDiff(DateInterval.Minute, Parejas(I).Fentrada, Parejas(I).Fsalida)
                End If
                ' The exit follows the same rule with its own step and trigger.
                If Redondeo_s <> 0 AndAlso ((y < hDE) Or (y > hDS And y < hTE) Or (y > hTS)) Then
                    Dim RestoS As Object = y Mod Redondeo_s
                    If RestoS < Disparador_s Then
                        RestoS = Int(y / Redondeo_s) * Redondeo_s
                    ElseIf RestoS = 0 Then
                        RestoS = y
                    Else
                        RestoS = -(Int(-(y / Redondeo_s))) * Redondeo_s
                    End If
                    Parejas(I).Fsalida = Fecha.AddMinutes(RestoS)
                    Parejas(I).tiempo = DateDiff(DateInterval.Minute, Parejas(I).Fentrada, Parejas(I).Fsalida)
                End If
            End If
        Next

    End Sub

#End Region


    ''' <summary>
    ''' Adds to DTable the next-day card punches (tipo 0) with entrada_salida = 1 that fall under 12
    ''' hours after Fecha. DTable must already have every column copied below.
    ''' </summary>
    Private Sub SeleccionarMarcajeDiaSiguienteTarjeta_(ByRef Connection As Data.OleDb.OleDbConnection, ByVal Fecha As Date, ByVal Tarjeta As Integer, ByRef DTable As Data.DataTable)
        ' buscamos los marcajes del día siguiente a la fecha 
        Dim rsMarcajes As OleDbCommand

        Dim datereaderMarcajes As OleDbDataReader
        Dim SQL As Object
        ' DateSerial rolls Day + 1 over month and year ends, so 31 Dec becomes 1 Jan.
        Dim DiaSiguiente As Object = DateSerial(Fecha.Year, Fecha.Month, Fecha.Day + 1)
        SQL = _
        "SELECT * FROM Marcajes WHERE tarjeta= " & Tarjeta.ToString & " AND " _
        & " FechaHora >= #" & Format(DiaSiguiente, "MM/dd/yyyy") & " 00:00:00# AND " _
        & " FechaHora <= #" & Format(DiaSiguiente, "MM/dd/yyyy") & " 23:59:59# AND " _
        & " tipo = 0 AND " _
        & " habilitado = true " _
        & " ORDER BY FechaHora"
        rsMarcajes = New OleDbCommand(SQL, Connection)
        datereaderMarcajes = rsMarcajes.ExecuteReader()
        Dim IncidenciaT As Object
        While (datereaderMarcajes.Read())
            ' Buscamos que el tipo de incidencia sea de tipo 0 - marcajes
            IncidenciaT = 0
            ' Only punches with a positive incident code are looked up, and all others count as
            ' plain punches.
            If datereaderMarcajes("codigo_incidencia") > 0 Then
                IncidenciaT = DevuelveTipoIncidencia_(Connection, datereaderMarcajes("codigo_incidencia"))
            End If
            ' The 12-hour window is measured from Fecha, not from midnight. With Fecha at 22:00,
            ' an exit at 07:00 next day is 9 hours on and is kept, but one at 11:30 is not. A
            ' Fecha at midnight admits nothing.
            If IncidenciaT = 0 Then
                ' Si el marcaje es del día siguiente y la hora es menor que las 12.00 lo incluimos 
                If (datereaderMarcajes("entrada_salida") = 1) And _
                (DateDiff(DateInterval.Hour, Fecha, CDate(datereaderMarcajes("FechaHora"))) < 12) Then
                    ' añadimos el marcaje a la tabla
                    Dim Nfila As Data.DataRow = DTable.NewRow
                    Nfila("id") = datereaderMarcajes("id")
                    Nfila("FechaHora") = datereaderMarcajes("FechaHora")
                    Nfila("Numero_terminal") = datereaderMarcajes("Numero_Terminal")
                    Nfila("codigo_incidencia") = datereaderMarcajes("codigo_incidencia")
                    Nfila("entrada_salida") = datereaderMarcajes("entrada_salida")
                    Nfila("tarjeta") = datereaderMarcajes("tarjeta")
                    Nfila("subcodigo") = datereaderMarcajes("subcodigo")
                    Nfila("tipo") = datereaderMarcajes("tipo")
                    Nfila("habilitado") = datereaderMarcajes("habilitado")
                    Nfila("id_usuario") = datereaderMarcajes("id_usuario")
                    DTable.Rows.Add(Nfila)
                End If
            End If
        End While
        datereaderMarcajes.Close()
    End Sub

    ''' <summary>
    ''' This works like the card version but filters by id_usuario and takes user punches (tipo 1).
    ''' </summary>
    Private Sub SeleccionarMarcajeDiaSiguienteUsuario_(ByRef Connection As Data.OleDb.OleDbConnection, ByVal Fecha As Date, ByVal ID_Usuario As Integer, ByRef DTable As Data.DataTable)
        ' buscamos los marcajes del día siguiente a la fecha 
        Dim rsMarcajes As OleDbCommand

        Dim datereaderMarcajes As OleDbDataReader
        Dim SQL As Object
        Dim DiaSiguiente As Object = DateSerial(Fecha.Year, Fecha.Month, Fecha.Day + 1)
        SQL = _
        "SELECT * FROM Marcajes WHERE id_Usuario= " & ID_Usuario.ToString & " AND " _
        & " FechaHora >= #" & Format(DiaSiguiente, "MM/dd/yyyy") & " 00:00:00# AND " _
        & " FechaHora <= #" & Format(DiaSiguiente, "MM/dd/yyyy") & " 23:59:59# AND " _
        & " tipo = 1 AND " _
        & " habilitado = true " _
        & " ORDER BY FechaHora"
        rsMarcajes = New OleDbCommand(SQL, Connection)
        datereaderMarcajes = rsMarcajes.ExecuteReader()
        Dim IncidenciaT As Object
        While (datereaderMarcajes.Read())
            ' Buscamos que el tipo de incidencia sea de tipo 0 - marcajes
            IncidenciaT = 0
            If datereaderMarcajes("codigo_incidencia") > 0 Then
                IncidenciaT = DevuelveTipoIncidencia_(Connection, datereaderMarcajes("codigo_incidencia"))
            End If
            If IncidenciaT = 0 Then
                ' Si el marcaje es del día siguiente y la hora es menor que las 12.00 lo incluimos 
                If (datereaderMarcajes("entrada_salida") = 1) And _
                (DateDiff(DateInterval.Hour, Fecha, CDate(datereaderMarcajes("FechaHora"))) < 12) Then
                    ' añadimos el marcaje a la tabla
                    Dim Nfila As Data.DataRow = DTable.NewRow
                    Nfila("id") = datereaderMarcajes("id")
                    Nfila("FechaHora") = datereaderMarcajes("FechaHora")
                    Nfila("Numero_terminal") = datereaderMarcajes("Numero_Terminal")
                    Nfila("codigo_incidencia") = datereaderMarcajes("codigo_incidencia")
                    Nfila("entrada_salida") = datereaderMarcajes("entrada_salida")
                    Nfila("tarjeta") = datereaderMarcajes("tarjeta")
                    Nfila("subcodigo") = datereaderMarcajes("subcodigo")
                    Nfila("tipo") = datereaderMarcajes("tipo")
                    Nfila("habilitado") = datereaderMarcajes("habilitado")
                    Nfila("id_usuario") = datereaderMarcajes("id_usuario")
                    DTable.Rows.Add(Nfila)
                End If
            End If
        End While
        datereaderMarcajes.Close()
    End Sub

    ''' <summary>
    ''' Reads the previous day's user punches newest first, and the first one whose incident type is
    ''' 0 decides the result. It returns True only if that punch has entrada_salida = 0 and lies
    ''' under 12 hours before Fecha. With no such punch the function ends without Return and yields
    ''' False.
    ''' </summary>
    Private Function ValidarMarcajeUsuario_(ByRef Connection As Data.OleDb.OleDbConnection, ByVal Fecha As Date, ByVal ID_usuario As Integer) As Boolean
        ' Buscamos el último marcaje del día anterior para comprobar que los marcajes del día anterior están bien cerrados
        Dim rsMarcajes As OleDbCommand

        Dim datereaderMarcajes As OleDbDataReader
        Dim SQL As Object
        ' DateSerial rolls Day - 1 back across the month start, so 1 Mar becomes the last day of
        ' February.
        Dim DiaAnterior As Object = DateSerial(Fecha.Year, Fecha.Month, Fecha.Day - 1)
        SQL = _
        "SELECT * FROM Marcajes WHERE id_usuario= " & ID_usuario.ToString & " AND " _
        & " FechaHora >= #" & Format(DiaAnterior, "MM/dd/yyyy") & " 00:00:00# AND " _
        & " FechaHora <= #" & Format(DiaAnterior, "MM/dd/yyyy") & " 23:59:59# AND " _
        & " tipo = 1 AND " _
        & " habilitado = true " _
        & " ORDER BY FechaHora DESC"
        rsMarcajes = New OleDbCommand(SQL, Connection)
        datereaderMarcajes = rsMarcajes.ExecuteReader()
        Dim IncidenciaT As Object
        While (datereaderMarcajes.Read())
            ' Buscamos que el tipo de incidencia sea de tipo 0 - marcajes
            IncidenciaT = 0
            If datereaderMarcajes("codigo_incidencia") > 0 Then
                IncidenciaT = DevuelveTipoIncidencia_(Connection, datereaderMarcajes("codigo_incidencia"))
            End If
            ' The window is measured back from Fecha, so with Fecha at 06:00 a punch at 22:00 the
            ' day before is 8 hours back and passes.
            If IncidenciaT = 0 Then
                ' Si el marcaje es del día anterior y la hora es mayor de las 12.00 salimos y llegamos a finde mes de hacer los cálculos
                If (datereaderMarcajes("entrada_salida") = 0) And _
                (DateDiff(DateInterval.Hour, CDate(datereaderMarcajes("FechaHora")), Fecha) < 12) Then
                    datereaderMarcajes.Close()
                    Return True
                Else
                    datereaderMarcajes.Close()
                    Return False
                End If
            End If
        End While
        datereaderMarcajes.Close()
    End Function
    ''' <summary>
    ''' This runs the same check over card punches (tipo 0), filtered by Tarjeta.
    ''' </summary>
    Private Function ValidarMarcajeTarjeta_(ByRef Connection As Data.OleDb.OleDbConnection, ByVal Fecha As Date, ByVal tarjeta As Integer) As Boolean
        ' Buscamos el último marcaje del día anterior para comprobar que los marcajes del día anterior están bien cerrados
        Dim rsMarcajes As OleDbCommand

        Dim datereaderMarcajes As OleDbDataReader
        Dim SQL As Object
        Dim DiaAnterior As Object = DateSerial(Fecha.Year, Fecha.Month, Fecha.Day - 1)
        SQL = _
        "SELECT * FROM Marcajes WHERE Tarjeta= " & tarjeta.ToString & " AND " _
        & " FechaHora >= #" & Format(DiaAnterior, "MM/dd/yyyy") & " 00:00:00# AND " _
        & " FechaHora <= #" & Format(DiaAnterior, "MM/dd/yyyy") & " 23:59:59# AND " _
        & " tipo = 0 AND " _
        & " habilitado = true " _
        & " ORDER BY FechaHora DESC"
        rsMarcajes = New OleDbCommand(SQL, Connection)
        datereaderMarcajes = rsMarcajes.ExecuteReader()
        Dim IncidenciaT As Object
        While (datereaderMarcajes.Read())
            ' Buscamos que el tipo de incidencia sea de tipo 0 - marcajes
            IncidenciaT = 0
            If datereaderMarcajes("codigo_incidencia") > 0 Then
                IncidenciaT = DevuelveTipoIncidencia_(Connection, datereaderMarcajes("codigo_incidencia"))
            End If
            If IncidenciaT = 0 Then
                ' Si el marcaje es del día anterior y la hora es mayor de las 12.00 salimos y llegamos a finde mes de hacer los cálculos
                If (datereaderMarcajes("entrada_salida") = 0) And _
                (DateDiff(DateInterval.Hour, CDate(datereaderMarcajes("FechaHora")), Fecha) < 12) Then
                    datereaderMarcajes.Close()
                    Return True
                Else
                    datereaderMarcajes.Close()
                    Return False
                End If
            End If
        End While
        datereaderMarcajes.Close()
    End Function

End Module
