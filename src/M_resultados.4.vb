' Loads one user's clock punches (Marcajes) for a single date from an OLE DB database into a
' caller-supplied DataTable, and looks back for the latest punch that carries a long-duration
' incidence. Punches come from two sources, read in a fixed order: type 0 rows keyed by card
' number, for every card in tarjetas assigned to the user on that date, then type 1 rows keyed
' directly by user id. Each group is sorted by FechaHora then id and appended after whatever
' DTable already holds. Card-based reads open a second reader on the same Connection while the
' card reader is still open, so the connection must allow several open readers. Dates are written
' into the SQL as #MM/dd/yyyy# literals, the month-first order Jet/Access expects.
Imports System.Data.OleDb
Partial Module M_resultados
    ''' <summary>
    ''' Appends one detail row to temp_resultados_detalle, which is late-bound and must expose
    ''' NewRow and Rows, as a DataTable does. Every column named here must exist in that table, or
    ''' the assignment throws before the row is added. Tiempo is passed through DstrHora before it
    ''' is stored; every other argument is stored as given.
    ''' </summary>
    Private Sub ADD_detalle(ByVal IDResultados As Object, ByVal Entrada As Object, ByVal Salida As Object, _
                                  ByVal Tiempo As Object, ByVal Descripcion As Object, ByVal Tipo As Object, _
                                  ByVal FEntrada As Object, ByVal SubCodigo As Object, ByRef temp_resultados_detalle As Object)
        Dim DRow As System.Data.DataRow

        DRow = temp_resultados_detalle.NewRow

        DRow("id_resultados") = IDResultados

        If IsNothing(Entrada) Then
            DRow("entrada") = Nothing
        Else
            DRow("entrada") = Entrada
        End If
        If IsNothing(Salida) Then
            DRow("salida") = Nothing
        Else
            DRow("salida") = Salida
        End If

        DRow("tiempo") = DstrHora(Tiempo)
        DRow("descripcion") = Descripcion
        DRow("tipo") = Tipo
        DRow("fentrada") = FEntrada
        DRow("subcodigo") = SubCodigo

        ' The row joins the table only after all columns are set, so a failed assignment above
        ' leaves the table unchanged.
        temp_resultados_detalle.Rows.Add(DRow)

    End Sub
    ''' <summary>
    ''' Unfiltered loader: copies every type 0 punch of the day for each card valid on Fecha, then
    ''' every type 1 punch for the user. Disabled punches and incidence punches are included, and
    ''' rows are only ever appended to DTable.
    ''' </summary>
    Sub SeleccionarMarcajes_(ByRef Connection As Object, ByVal Fecha As Object, ByVal IDusuario As Object, ByRef DTable As Object)
        Dim Command As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim Sql As Object


        'Tarjeta anterior
        Sql = "SELECT * FROM tarjetas WHERE id_usuario= ? AND  " & _
                                      "Fecha_desde <= #" & Format$(Fecha, "MM/dd/yyyy") & "# AND  " & _
                                        "(Fecha_hasta >= #" & Format$(Fecha, "MM/dd/yyyy") & "# OR Fecha_hasta IS NULL)  ORDER BY Fecha_desde"
        ' Cards valid on Fecha are those with Fecha_desde on or before it and Fecha_hasta on or
        ' after it or null. With card A from 1 Jan to 10 Mar and card B open from 10 Mar, the date
        ' 10 Mar returns both, A first, so A's punches are appended before B's.
        Command = New OleDbCommand(Sql, Connection)
        ' OLE DB binds parameters by position, not by name, so the order of AddWithValue calls
        ' must match the order of the ? marks.
        Command.Parameters.AddWithValue("@id_usuario", IDusuario)
        myReader = Command.ExecuteReader()

        While myReader.Read()

            ' The day window runs from 00:00:00 to 23:59:59 of Fecha, both ends inclusive.
            Sql = "SELECT * FROM Marcajes WHERE tarjeta= ?" & _
                    " AND  FechaHora >= #" & Format$(Fecha, "MM/dd/yyyy") & " 00:00:00# AND  " & _
                        "FechaHora <= #" & Format$(Fecha, "MM/dd/yyyy") & " 23:59:59# AND  " & _
                            "tipo = 0  ORDER BY FechaHora,id"
            Dim DRow As System.Data.DataRow
            Dim CommandSeleccionarMarcajes As OleDbCommand
            Dim myReaderSeleccionarMarcajes As OleDbDataReader
            CommandSeleccionarMarcajes = New OleDbCommand(Sql, Connection)
            CommandSeleccionarMarcajes.Parameters.AddWithValue("@tarjeta", myReader("tarjeta"))
            myReaderSeleccionarMarcajes = CommandSeleccionarMarcajes.ExecuteReader()
            While myReaderSeleccionarMarcajes.Read()
                DRow = DTable.NewRow
                DRow("id") = myReaderSeleccionarMarcajes("id")
                DRow("FechaHora") = myReaderSeleccionarMarcajes("FechaHora")
                DRow("Numero_terminal") = myReaderSeleccionarMarcajes("Numero_Terminal")
                DRow("codigo_incidencia") = myReaderSeleccionarMarcajes("codigo_incidencia")
                DRow("entrada_salida") = myReaderSeleccionarMarcajes("entrada_salida")
                DRow("tarjeta") = myReaderSeleccionarMarcajes("tarjeta")
                DRow("subcodigo") = myReaderSeleccionarMarcajes("subcodigo")
                DRow("tipo") = myReaderSeleccionarMarcajes("tipo")
                DRow("habilitado") = myReaderSeleccionarMarcajes("habilitado")
                DRow("id_usuario") = myReaderSeleccionarMarcajes("id_usuario")
                DTable.Rows.Add(DRow)

            End While
            ' The inner reader is closed before the card reader advances, so that at most two
            ' readers are open at once.
            myReaderSeleccionarMarcajes.Close()
            CommandSeleccionarMarcajes.Dispose()


        End While
        myReader.Close()

        Command.Dispose()

        'tarjeta nueva
        Sql = "SELECT * FROM Marcajes WHERE id_usuario= ?" & _
                    " AND  FechaHora >= #" & Format$(Fecha, "MM/dd/yyyy") & " 00:00:00# AND  " & _
                        "FechaHora <= #" & Format$(Fecha, "MM/dd/yyyy") & " 23:59:59# AND  " & _
                            "tipo = 1  ORDER BY FechaHora, id"
        Dim DRow2 As System.Data.DataRow
        Dim CommandSeleccionarMarcajes2 As OleDbCommand
        Dim myReaderSeleccionarMarcajes2 As OleDbDataReader
        ' Type 1 punches are matched on id_usuario, not on the card, so they are read once for the
        ' user rather than once per card.
        CommandSeleccionarMarcajes2 = New OleDbCommand(Sql, Connection)
        CommandSeleccionarMarcajes2.Parameters.AddWithValue("@id_usuario", IDusuario)
        myReaderSeleccionarMarcajes2 = CommandSeleccionarMarcajes2.ExecuteReader()
        While myReaderSeleccionarMarcajes2.Read()
            DRow2 = DTable.NewRow
            DRow2("id") = myReaderSeleccionarMarcajes2("id")
            DRow2("FechaHora") = myReaderSeleccionarMarcajes2("FechaHora")
            DRow2("Numero_terminal") = myReaderSeleccionarMarcajes2("Numero_Terminal")
            DRow2("codigo_incidencia") = myReaderSeleccionarMarcajes2("codigo_incidencia")
            DRow2("entrada_salida") = myReaderSeleccionarMarcajes2("entrada_salida")
            DRow2("tarjeta") = myReaderSeleccionarMarcajes2("tarjeta")
            DRow2("subcodigo") = myReaderSeleccionarMarcajes2("subcodigo")
            DRow2("tipo") = myReaderSeleccionarMarcajes2("tipo")
            DRow2("habilitado") = myReaderSeleccionarMarcajes2("habilitado")
            DRow2("id_usuario") = myReaderSeleccionarMarcajes2("id_usuario")
            DTable.Rows.Add(DRow2)

        End While
        myReaderSeleccionarMarcajes2.Close()
        CommandSeleccionarMarcajes2.Dispose()

    End Sub
    ''' <summary>
    ''' Filtered loader used for time control. It reads only enabled punches and drops any whose
    ''' incidence code maps to a non-zero type. It may drop the first punch of each card or of the
    ''' user query after a validation call, and it appends next-day punches when the day ends on an
    ''' open entry.
    ''' </summary>
    Private Sub SeleccionarMarcajesControlHorario_(ByRef Connection As OleDb.OleDbConnection, ByVal Fecha As Date, ByVal IDusuario As Integer, ByRef DTable As DataTable)
        Dim Command As OleDbCommand

        Dim myReader As OleDbDataReader
        Dim Sql As Object
        Dim CommandSeleccionarMarcajes As OleDbCommand
        Dim myReaderSeleccionarMarcajes As OleDbDataReader
        Dim TipoIncidencia As Object
        Dim FEntrada As Date
        Dim EstePrimeroEntrada As Object



        Dim FechaEntr As Date         'fecha entrada primer marcaje


        Dim IsTarjeta As Boolean
        Dim DRow As System.Data.DataRow

        Dim NTarjeta As Object


        Dim FSalida As Date           'fecha salida ultimo marcaje
        Dim EFS As Object


        Dim HortaSalida As Object     'SALIDA
        Dim IsTarjeta2 As Boolean
        Dim DRow2 As System.Data.DataRow


        Dim ES As Object             'ENTRADA, SALIDA


        'Tarjeta anterior
        Sql = "SELECT * FROM tarjetas WHERE id_usuario= ? AND  " & _
                                      "Fecha_desde <= #" & Format(Fecha, "MM/dd/yyyy") & "# AND  " & _
                                        "(Fecha_hasta >= #" & Format(Fecha, "MM/dd/yyyy") & "# OR   Fecha_hasta IS NULL)  ORDER BY Fecha_desde"
        Command = New OleDbCommand(Sql, Connection)
        Command.Parameters.AddWithValue("@id_usuario", IDusuario)
        myReader = Command.ExecuteReader()

        While myReader.Read()

            Sql = "SELECT * FROM Marcajes WHERE tarjeta= ?" & _
                    " AND  FechaHora >= #" & Format$(Fecha, "MM/dd/yyyy") & " 00:00:00# AND  " & _
                        "FechaHora <= #" & Format$(Fecha, "MM/dd/yyyy") & " 23:59:59# AND  " & _
                            "tipo = 0 AND  " & _
                            "habilitado = true  ORDER BY FechaHora,id"

            ' A new inner command is created for each card and left undisposed; only its reader is
            ' closed.
            CommandSeleccionarMarcajes = New OleDbCommand(Sql, Connection)
            CommandSeleccionarMarcajes.Parameters.AddWithValue("@tarjeta", myReader("tarjeta"))
            myReaderSeleccionarMarcajes = CommandSeleccionarMarcajes.ExecuteReader()
            ' Reset for each card, so the first-punch check below applies to the first accepted
            ' punch of every card.
            EstePrimeroEntrada = False
            ' The row count before this card's punches lets the next-day check tell whether this
            ' card added anything. With FilasAntes = 3 and two punches added, row 4 is this card's
            ' latest punch.
            Dim FilasAntes As Integer = DTable.Rows.Count

            While myReaderSeleccionarMarcajes.Read()

                TipoIncidencia = 0
                ' A code of 0 or less skips the lookup and leaves TipoIncidencia at 0, so the
                ' punch is treated as ordinary.
                If myReaderSeleccionarMarcajes("codigo_incidencia") > 0 Then
                    TipoIncidencia = DevuelveTipoIncidencia_(Connection, myReaderSeleccionarMarcajes("codigo_incidencia"))
                End If
                If TipoIncidencia = 0 Then
                    IsTarjeta = False
                    FechaEntr = myReaderSeleccionarMarcajes("FechaHora")
                    'tema nueva tarjeta en la franja horaria (manana - tarde)
                    If EstePrimeroEntrada = False Then
                        ' Only a first punch whose entrada_salida is 1 is checked; when
                        ' ValidarMarcajeTarjeta_ returns True, that punch is left out of DTable.
                        If myReaderSeleccionarMarcajes("entrada_salida") = 1 Then
                            IsTarjeta = ValidarMarcajeTarjeta_(Connection, myReaderSeleccionarMarcajes("FechaHora"), myReaderSeleccionarMarcajes("tarjeta"))
                        End If
                        EstePrimeroEntrada = True
                    End If
                    If IsTarjeta = False Then
                        DRow = DTable.NewRow
                        DRow("id") = myReaderSeleccionarMarcajes("id")
                        DRow("FechaHora") = myReaderSeleccionarMarcajes("FechaHora")
                        DRow("Numero_terminal") = myReaderSeleccionarMarcajes("Numero_Terminal")
                        DRow("codigo_incidencia") = myReaderSeleccionarMarcajes("codigo_incidencia")
                        DRow("entrada_salida") = myReaderSeleccionarMarcajes("entrada_salida")
                        DRow("tarjeta") = myReaderSeleccionarMarcajes("tarjeta")
                        DRow("subcodigo") = myReaderSeleccionarMarcajes("subcodigo")
                        DRow("tipo") = myReaderSeleccionarMarcajes("tipo")
                        DRow("habilitado") = myReaderSeleccionarMarcajes("habilitado")
                        DRow("id_usuario") = myReaderSeleccionarMarcajes("id_usuario")
                        DTable.Rows.Add(DRow)
                    End If
                End If

            End While
            myReaderSeleccionarMarcajes.Close()
            'gestion Salidas al siguiente dia
            If DTable.Rows.Count > FilasAntes Then
                FEntrada = DTable.Rows(DTable.Rows.Count - 1)("FechaHora")
                ES = DTable.Rows(DTable.Rows.Count - 1)("Entrada_salida")
                ' The outer reader has not advanced yet, so this is still the card whose punches
                ' were just read.
                NTarjeta = myReader("tarjeta")
                If ES = 0 Then
                    SeleccionarMarcajeDiaSiguienteTarjeta_(Connection, FEntrada, NTarjeta, DTable) 'buscar salidas proximo dia, marcaje entrada no tiene salida pasado hoy
                End If
            End If

        End While
        myReader.Close()

        'tarjeta nueva
        Sql = "SELECT * FROM Marcajes WHERE id_usuario= ?" & _
                    " AND  FechaHora >= #" & Format$(Fecha, "MM/dd/yyyy") & " 00:00:00# AND  " & _
                        "FechaHora <= #" & Format$(Fecha, "MM/dd/yyyy") & " 23:59:59# AND  " & _
                            "tipo = 1 AND  " & _
                            "habilitado = True  ORDER BY FechaHora, id"


        CommandSeleccionarMarcajes = New OleDbCommand(Sql, Connection)
        CommandSeleccionarMarcajes.Parameters.AddWithValue("@id_usuario", IDusuario)
        myReaderSeleccionarMarcajes = CommandSeleccionarMarcajes.ExecuteReader()
        ' Reset once for the whole user query, not per card, so only the very first accepted type
        ' 1 punch is checked.
        EstePrimeroEntrada = False

        While myReaderSeleccionarMarcajes.Read()

            TipoIncidencia = 0

            If myReaderSeleccionarMarcajes("codigo_incidencia") > 0 Then
                TipoIncidencia = DevuelveTipoIncidencia_(Connection, myReaderSeleccionarMarcajes("codigo_incidencia"))
            End If

            If TipoIncidencia = 0 Then
                IsTarjeta2 = False
                FSalida = myReaderSeleccionarMarcajes("FechaHora")
                If EstePrimeroEntrada = False Then
                    ' Both conditions are required: a first punch at 07:45 with entrada_salida 1
                    ' goes to ValidarMarcajeUsuario_, while one at 11:00 is added without a check.
                    If myReaderSeleccionarMarcajes("entrada_salida") = 1 And FSalida.Hour < 10 Then
                        IsTarjeta2 = ValidarMarcajeUsuario_(Connection, myReaderSeleccionarMarcajes("FechaHora"), myReaderSeleccionarMarcajes("id_usuario"))
                    End If
                    EstePrimeroEntrada = True
                End If
                If IsTarjeta2 = False Then
                    DRow2 = DTable.NewRow
                    DRow2("id") = myReaderSeleccionarMarcajes("id")
                    DRow2("FechaHora") = myReaderSeleccionarMarcajes("FechaHora")
                    DRow2("Numero_terminal") = myReaderSeleccionarMarcajes("Numero_Terminal")
                    DRow2("codigo_incidencia") = myReaderSeleccionarMarcajes("codigo_incidencia")
                    DRow2("entrada_salida") = myReaderSeleccionarMarcajes("entrada_salida")
                    DRow2("tarjeta") = myReaderSeleccionarMarcajes("tarjeta")
                    DRow2("subcodigo") = myReaderSeleccionarMarcajes("subcodigo")
                    DRow2("tipo") = myReaderSeleccionarMarcajes("tipo")
                    DRow2("habilitado") = myReaderSeleccionarMarcajes("habilitado")
                    DRow2("id_usuario") = myReaderSeleccionarMarcajes("id_usuario")
                    DTable.Rows.Add(DRow2)

                End If
            End If

        End While
        myReaderSeleccionarMarcajes.Close()
        'COMPROBACIONES
        'gestion Salidas al siguiente dia
        If DTable.Rows.Count > 0 Then
            HortaSalida = DTable.Rows(DTable.Rows.Count - 1)("FechaHora")
            EFS = DTable.Rows(DTable.Rows.Count - 1)("Entrada_salida")
            If HortaSalida.Hour > 12 And EFS = 0 Then 'buscar salidas proximo dia
                SeleccionarMarcajeDiaSiguienteUsuario_(Connection, HortaSalida, IDusuario, DTable)
            End If
        End If


    End Sub
    ''' <summary>
    ''' Returns True only when an Incidencias row with this codigo exists and its Modo is 5 or 6. A
    ''' missing code returns False, and only the first matching row is read.
    ''' </summary>
    Private Function IsIncidenciaLaboral(ByRef Connection As Object, ByVal Codigo As Object) As Boolean
        Dim myOleDB As String
        Dim Command As OleDbCommand
        Dim myReader As OleDbDataReader


        myOleDB = "SELECT * FROM Incidencias WHERE codigo= ?"

        Command = New OleDbCommand(myOleDB, Connection)
        Command.Parameters.AddWithValue("@codigo", Codigo)
        myReader = Command.ExecuteReader()

        IsIncidenciaLaboral = False

        If myReader.Read() Then

            If myReader("Modo") = 5 Or myReader("Modo") = 6 Then
                IsIncidenciaLaboral = True
            Else
                IsIncidenciaLaboral = False
            End If

        Else
            IsIncidenciaLaboral = False
        End If

        myReader.Close()

    End Function
    ''' <summary>
    ''' Looks for the most recent enabled punch, up to the end of Fecha and on any earlier day, that
    ''' carries an incidence code and has entrada_salida 1. If SeleccionarIncidencia_ reports
    ''' CodigoAux = 4 for that code, Codigo is set, possibly remapped, and the function returns
    ''' True; otherwise it returns False.
    ''' </summary>
    Private Function DevuelveIncidenciaLargaDuracion_(ByRef Connection As OleDb.OleDbConnection, ByVal Fecha As Date, _
                                                                      ByVal IDusuario As Integer, ByRef Codigo As Integer, _
                                                        ByRef Nombre As String) As Boolean
        Dim CommandSalidas As OleDbCommand
        Dim myReaderSalidas As OleDbDataReader


        'Si no estaba en la primera jornada, comprobamos si tiene incidencia de larga duracion
        Dim CodigoAux As Object
        Dim ValorAux As Object = 0

        Dim myOleDB2 As String
        Dim myOleDB3 As String
        Dim Command3 As OleDbCommand
        Dim myReader3 As OleDbDataReader
        Dim myOleDB4 As String
        Dim Command4 As OleDbCommand
        Dim myReader4 As OleDbDataReader
        Dim Resta As Object

        Dim FechaXP As Date
        CodigoAux = 0

        'Tarjeta anterior
        myOleDB4 = "SELECT * FROM tarjetas WHERE id_usuario= ? AND  " & _
                              "Fecha_desde <= #" & Format(Fecha, "MM/dd/yyyy") & "# AND  " & _
                                "(Fecha_hasta >= #" & Format(Fecha, "MM/dd/yyyy") & "# OR   Fecha_hasta IS NULL)  ORDER BY Fecha_desde"

        Command4 = New OleDbCommand(myOleDB4, Connection)
        Command4.Parameters.AddWithValue("@id_usuario", IDusuario)
        myReader4 = Command4.ExecuteReader()
        ' Cards are tried in Fecha_desde order, and the first card whose latest punch qualifies
        ' ends the search.
        Do While myReader4.Read()

            myOleDB2 = "SELECT * FROM Marcajes WHERE tarjeta= ?" & _
                    " AND  FechaHora <= #" & Format(Fecha, "MM/dd/yyyy") & " 23:59:59# AND tipo = 0 AND  " & _
                            "habilitado = true  ORDER BY FechaHora DESC;"
            Command3 = New OleDbCommand(myOleDB2, Connection)
            Command3.Parameters.AddWithValue("@tarjeta", myReader4("tarjeta"))
            myReader3 = Command3.ExecuteReader()
            ' Only the single newest punch of the card is examined, because the query sorts
            ' descending and Read is called once.
            If myReader3.Read Then
                If myReader3("codigo_incidencia") > 0 And myReader3("entrada_salida") = 1 Then
                    ' SeleccionarIncidencia_ fills Nombre, CodigoAux and ValorAux by reference;
                    ' only CodigoAux is tested here.
                    Call SeleccionarIncidencia_(Connection, myReader3("codigo_incidencia"), Nombre, CodigoAux, ValorAux)
                    If CodigoAux = 4 Then
                        FechaXP = CDate(myReader3("FechaHora"))
                        ' A punch before 09:00 is counted against the previous day before being
                        ' cut to midnight.
                        If FechaXP.Hour < 9 Then
                            FechaXP = FechaXP.AddDays(-1)
                        End If
                        FechaXP = DateSerial(FechaXP.Year, FechaXP.Month, FechaXP.Day) & " 00:00:00"
                        Codigo = myReader3("codigo_incidencia")
                        ' Resta counts whole days from that adjusted day to Fecha. An incidence
                        ' punch at 08:30 on 5 May counts as 4 May, so Fecha 6 May gives 2: code 15
                        ' becomes 14 and code 16 becomes 13. Other codes are returned unchanged.
                        Resta = DateDiff(DateInterval.Day, FechaXP, Fecha)
                        Select Case Codigo
                            Case 15
                                If Resta <= 1 Then
                                    Codigo = 13
                                Else
                                    Codigo = 14
                                End If
                            Case 16
                                If Resta <= 2 Then
                                    Codigo = 13
                                Else
                                    Codigo = 14
                                End If
                        End Select
                        ' Both readers are closed here because the early Return skips the closes
                        ' after the loop.
                        myReader3.Close()
                        myReader4.Close()
                        Return True
                    End If
                End If
            End If
            myReader3.Close()
        Loop
        myReader4.Close()

        ' Reached only when no card yielded a match; the same test then runs on the user's newest
        ' type 1 punch.
        myOleDB3 = "SELECT * FROM Marcajes WHERE id_usuario= ? AND  " & _
                        "FechaHora <= #" & Format(Fecha, "MM/dd/yyyy") & " 23:59:59# AND  " & _
                            "tipo = 1 AND  habilitado = True  ORDER BY FechaHora DESC;"

        CommandSalidas = New OleDbCommand(myOleDB3, Connection)
        CommandSalidas.Parameters.AddWithValue("@id_usuario", IDusuario)
        myReaderSalidas = CommandSalidas.ExecuteReader()
        If myReaderSalidas.Read() Then
            If myReaderSalidas("codigo_incidencia") > 0 And myReaderSalidas("entrada_salida") = 1 Then
                Call SeleccionarIncidencia_(Connection, myReaderSalidas("codigo_incidencia"), Nombre, CodigoAux, ValorAux)
                ' Same date adjustment and 15/16 remapping as the card-based branch, applied to
                ' the user-based punch.
                If CodigoAux = 4 Then
                    FechaXP = CDate(myReaderSalidas("FechaHora"))
                    If FechaXP.Hour < 9 Then
                        FechaXP = FechaXP.AddDays(-1)
                    End If
                    FechaXP = DateSerial(FechaXP.Year, FechaXP.Month, FechaXP.Day) & " 00:00:00"
                    Codigo = myReaderSalidas("codigo_incidencia")
                    Resta = DateDiff(DateInterval.Day, FechaXP, Fecha)
                    Select Case Codigo
                        Case 15
                            If Resta <= 1 Then
                                Codigo = 13
                            Else
                                Codigo = 14
                            End If
                        Case 16
                            If Resta <= 2 Then
                                Codigo = 13
                            Else
                                Codigo = 14
                            End If
                    End Select
                    myReaderSalidas.Close()
                    Return True
                End If
            End If
        End If
        myReaderSalidas.Close()

        Return False


    End Function
End Module
