' Computes per-user daily results over a date range, checks formula text, looks up a group's
' calendar name and adjusts clock-in/clock-out pairs. GenerarResultados and
' GenerarResultadosProduccion open one OleDb connection and walk each user row and each day from
' start to end inclusive. They hand every user-day to CalcularResultadoDia_ or
' CalcularResultadoDiaProduccion_ and refresh an optional progress bar. The pair routines change
' the Parejas array in place. AplicarFiltro moves times that fall inside a window to one of its
' edges. The two rounding routines snap pairs with Estado 3 to multiples of a step, measured in
' minutes from midnight by DevuelveIntHor.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.Odbc
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Security.Cryptography
Partial Module M_resultados


    ''' <summary>
    ''' Reads "HH:MM" text as minutes since midnight: characters 1-2 are hours and 4-5 are minutes,
    ''' so "08:30" gives 8*60+30 = 510. With Option Strict Off the substrings convert to numbers
    ''' implicitly, so text that is not numeric throws.
    ''' </summary>
    Private Function DintHora(ByVal hora As Object) As Integer
        Dim hor As Object
        Dim min As Object

        hor = Mid(hora, 1, 2)
        min = Mid(hora, 4, 2)

        DintHora = hor * 60 + min
    End Function

    ''' <summary>
    ''' Production variant: it also passes the incidences table through to the per-day calculation.
    ''' Every day result is written through the shared table references.
    ''' </summary>
    Public Sub GenerarResultadosProduccion(ByVal Fecha_desde As Object, ByVal Fecha_hasta As Object, ByRef TableUsuariosRef As Object, ByRef TableIncidenciasRef As Object, ByRef TableResultadosRef As Object, ByRef TableResultadosDetalleRef As Object, ByRef TableFormulasRef As Object, ByVal SubCodigo As Object, ByRef ProgressBar As Object)

        Dim oConnection As OleDbConnection
        Dim X As Object
        Dim i As Object

        Dim Dia As Object

        If Not IsNothing(ProgressBar) Then
            ProgressBar.Minimum = 0
            ProgressBar.Maximum = TableUsuariosRef.rows.count - 1
        End If

        oConnection = New OleDbConnection(CadenaConexionBD)
        Try
            oConnection.Open()

            For X = 0 To TableUsuariosRef.rows.count - 1
                ' The start day is reset for each user, so every user covers the same range.
                Dia = Fecha_desde
                ' The range is inclusive of Fecha_hasta; if it is earlier than Fecha_desde, no day
                ' is calculated. Dia must be a Date at run time for the late-bound AddDays to
                ' work.
                Do While Dia <= Fecha_hasta
                    ' All days of all users reuse the single open connection.
                    CalcularResultadoDiaProduccion_(oConnection, Dia, TableUsuariosRef.rows(X).item("id"), TableResultadosRef, TableResultadosDetalleRef, TableFormulasRef, SubCodigo, TableIncidenciasRef)
                    Dia = Dia.AddDays(1)
                Loop

                If Not IsNothing(ProgressBar) Then
                    ProgressBar.Value = X
                    ' DoEvents lets the UI repaint and process input during the long loop, once
                    ' per finished user.
                    My.Application.DoEvents()
                End If

            Next

            oConnection.Close()
        Finally
            ' Runs even when a day calculation throws, so the connection is released; the
            ' exception still reaches the caller.
            If Not (oConnection Is Nothing) Then
                oConnection.Dispose()
            End If
        End Try


    End Sub


    ''' <summary>
    ''' Same user-by-day loop as GenerarResultadosProduccion, but without the incidences table,
    ''' delegating each day to CalcularResultadoDia_.
    ''' </summary>
    Public Sub GenerarResultados(ByVal Fecha_desde As Object, ByVal Fecha_hasta As Object, ByRef TableUsuariosRef As Object, ByRef TableResultadosRef As Object, ByRef TableResultadosDetalleRef As Object, ByRef TableFormulasRef As Object, ByVal SubCodigo As Object, ByRef ProgressBar As Object)

        Dim oConnection As OleDbConnection
        Dim X As Object
        Dim i As Object

        Dim Dia As Object

        If Not IsNothing(ProgressBar) Then
            ProgressBar.Minimum = 0
            ProgressBar.Maximum = TableUsuariosRef.rows.count - 1
        End If

        oConnection = New OleDbConnection(CadenaConexionBD)
        Try
            oConnection.Open()

            For X = 0 To TableUsuariosRef.rows.count - 1
                Dia = Fecha_desde
                Do While Dia <= Fecha_hasta
                    ' Same loop as the production variant, delegating to CalcularResultadoDia_
                    ' without the incidences table.
                    CalcularResultadoDia_(oConnection, Dia, TableUsuariosRef.rows(X).item("id"), TableResultadosRef, TableResultadosDetalleRef, TableFormulasRef, SubCodigo)
                    Dia = Dia.AddDays(1)
                Loop

                If Not IsNothing(ProgressBar) Then
                    ProgressBar.Value = X
                    My.Application.DoEvents()
                End If

            Next

            oConnection.Close()
        Finally
            If Not (oConnection Is Nothing) Then
                oConnection.Dispose()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Checks that a formula can be evaluated by registering every name it may use with placeholder
    ''' values and attempting a calculation. Returns True with an OK message on success. On failure
    ''' or exception it returns False and puts the reason in Mensaje.
    ''' </summary>
    Public Function ValidarFormula(ByVal Texto As String, ByRef Mensaje As String) As Boolean
        Dim Valor As Double
        Dim FormulaCalculada As String
        Dim HT As Integer = 1
        Dim HN As Integer = 1
        Dim HNN As Integer = 1
        Dim HND As Integer = 1
        Dim HX As Integer = 1
        Dim HXD As Integer = 1
        Dim HXN As Integer = 1
        Dim AUS As Integer = 1
        Dim IJ As Integer = 1
        Dim INJ As Integer = 1
        Dim Corrida As Object
        Dim RET As Integer = 1


        Dim VACACIONES As Integer = 1
        Dim LABORAL As Integer = 1
        Dim FESTIVO As Integer = 1
        Dim ERROR_ As Integer = 1
        Dim PRESENCIA As Integer = 1
        Dim Compilador As New C_CompiladorEx


        ' Upper-casing the text lets the formula match the upper-case names registered below,
        ' whatever case the user typed.
        FormulaCalculada = UCase(Texto)
        Try

            Compilador.Add("PRECIOA", 0.0)
            Compilador.Add("PRECIOB", 0.0)
            Compilador.Add("PRECIOC", 0.0)
            Compilador.Add("PRECIOD", 0.0)

            Compilador.Add("HT", HT)
            Compilador.Add("HN", HN)
            Compilador.Add("HX", HX)
            Compilador.Add("RET", RET)
            Compilador.Add("AUS", AUS)
            Compilador.Add("IJ", IJ)
            Compilador.Add("INJ", INJ)
            Compilador.Add("ITNJ", 0.0)
            Compilador.Add("ITJ", 0.0)
            Compilador.Add("HND", HND)
            Compilador.Add("HNN", HNN)
            Compilador.Add("HXD", HXD)
            Compilador.Add("HXN", HXN)

            ' Registers I00..I99 and ISI00..ISI99; Format with "00" pads, so Corrida 7 yields
            ' "I07" and "ISI07".
            For Corrida = 0 To 99
                Compilador.Add("I" + Format(Corrida, "00"), 0.0)
                Compilador.Add("ISI" + Format(Corrida, "00"), 0.0)
            Next

            Compilador.Add("VACACIONES", VACACIONES)
            Compilador.Add("LABORAL", LABORAL)
            Compilador.Add("FESTIVO", FESTIVO)
            Compilador.Add("ERROR", ERROR_)
            Compilador.Add("PRESENCIA", PRESENCIA)

            Dim DIA_SEMANA As Integer = 0
            Dim DIA_MES As Integer = 0
            Dim MES As Integer = 0
            Dim AÑO As Integer = 0

            Compilador.Add("DIA_SEMANA", DIA_SEMANA)
            Compilador.Add("DIA_MES", DIA_MES)
            Compilador.Add("MES", MES)
            Compilador.Add("AÑO", AÑO)

            Compilador.Add("IDHORARIO", 0.0)
            Compilador.Add("AUS1", 0.0)
            Compilador.Add("AUS2", 0.0)

            ' Only success matters here; the computed Valor is discarded.
            If Compilador.CalculaDouble(FormulaCalculada, Valor) Then
                Mensaje = "OK, la fórmula es correcta."
                ValidarFormula = True
            Else
                Mensaje = "Error, la fórmula no es correcta."
                ValidarFormula = False
            End If
        Catch ex As Exception
            ' Exceptions raised while registering or evaluating are reported as the message text
            ' instead of propagating.
            Mensaje = ex.Message
            ValidarFormula = False
        End Try
    End Function

    ''' <summary>
    ''' Returns the name of the calendar linked to the group, or an empty string when no row
    ''' matches. Only the first row is read.
    ''' </summary>
    Public Function DevuelveCalendarioNombre(ByVal Id_Grupo As Object) As String

        Dim oConnection As OleDbConnection
        Dim SQlTexto As Object
        Dim objCmdSelect As OleDbCommand
        Dim objDR As OleDbDataReader
        Dim Respuesta As Boolean

        DevuelveCalendarioNombre = ""

        oConnection = New OleDbConnection(CadenaConexionBD)
        Try
            oConnection.Open()

            SQlTexto = "SELECT Calendarios.nombre FROM calendarios,grupos WHERE  grupos.id_calendario = calendarios.id  AND  grupos.id = ?"
            objCmdSelect = New OleDbCommand(SQlTexto, oConnection)
            ' The positional "?" parameter binds by order. CInt of the text throws when the id is
            ' not an integer.
            objCmdSelect.Parameters.AddWithValue("?", CInt(Id_Grupo.ToString))

            objDR = objCmdSelect.ExecuteReader()

            Respuesta = objDR.Read()
            If Respuesta = True Then
                DevuelveCalendarioNombre = (objDR.Item("nombre"))
            End If
            ' The reader is closed before the connection so the close does not run with an open
            ' reader; Finally still disposes on error.
            objDR.Close()

            oConnection.Close()
        Finally
            If Not (oConnection Is Nothing) Then
                oConnection.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' For each pair, "&gt;" moves any entry or exit lying within [vDesde, vHasta] forward to
    ''' vHasta, and "&lt;" moves it back to vDesde. Any other direction changes nothing. Example:
    ''' window 13:00-14:00 with "&gt;" turns an entry at 13:20 into 14:00. Only Fentrada and Fsalida
    ''' are changed; tiempo is not recalculated here.
    ''' </summary>
    Private Sub AplicarFiltro(ByVal vDesde As Date, ByVal vHasta As Date, ByVal direccion As String, ByRef Parejas() As Parejas_)

        Dim i As Object
        Dim vEntrada As Date
        Dim vSalida As Date

        For i = 0 To UBound(Parejas)

            vEntrada = Parejas(i).Fentrada
            vSalida = Parejas(i).Fsalida


            If direccion = ">" Then ' desde ***********************************

                If (vEntrada >= vDesde) And (vEntrada <= vHasta) Then
                    Parejas(i).Fentrada = vHasta
                End If

                If (vSalida >= vDesde) And (vSalida <= vHasta) Then
                    Parejas(i).Fsalida = vHasta
                End If

            ElseIf direccion = "<" Then  '**********************************hasta

                If (vEntrada >= vDesde) And (vEntrada <= vHasta) Then
                    Parejas(i).Fentrada = vDesde
                End If

                If (vSalida >= vDesde) And (vSalida <= vHasta) Then
                    Parejas(i).Fsalida = vDesde
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Midnight is rebuilt by joining the date with " 00:00:00" and converting the text back to
    ''' Date. A mark at 08:15 the same day gives 495. A mark on the next day gives more than 1440,
    ''' and one on the previous day gives a negative value.
    ''' </summary>
    Private Function DevuelveIntHor(ByVal fecha As Date, ByVal Marcaje As Date) As Integer
        'Devuelve los minutos transcurridos desde las 00:00 del dia
        fecha = DateSerial(fecha.Year, fecha.Month, fecha.Day) & " 00:00:00"
        DevuelveIntHor = DateDiff(DateInterval.Minute, fecha, Marcaje)


    End Function

    ''' <summary>
    ''' Rounds marks of Estado 3 pairs, but only those that fall outside the schedule window from
    ''' H_entrada to H_salida; marks inside the window are kept. Does nothing when both rounding
    ''' steps are 0.
    ''' </summary>
    Private Sub AplicarRedondeosIntensivo(ByVal Fecha As Date, ByVal Redondeo_e As Integer, ByVal Disparador_e As Integer, ByVal Redondeo_s As Integer, ByVal Disparador_s As Integer, ByVal H_entrada As String, ByVal H_salida As String, ByRef Parejas() As Parejas_)

        Dim i As Object

        Dim RdoDesde As Date
        Dim RdoHasta As Date

        Dim desde As Object
        Dim hasta As Object

        Dim valor_e As Integer
        Dim valor_s As Integer
        Dim mvalor As Object

        If Redondeo_e = 0 And Redondeo_s = 0 Then
            Exit Sub
        End If

        RdoDesde = DHora(H_entrada, Fecha.Date)
        RdoHasta = DHora(H_salida, Fecha.Date)

        ' A schedule crossing midnight, such as 22:00-06:00, gets its end moved to the next day,
        ' so the window becomes 1320..1800 minutes.
        If RdoHasta < RdoDesde Then
            RdoHasta = RdoHasta.AddDays(1)
        End If


        desde = DevuelveIntHor(Fecha, RdoDesde)
        hasta = DevuelveIntHor(Fecha, RdoHasta)

        For i = 0 To UBound(Parejas)

            If Parejas(i).Estado = 3 Then

                valor_e = DevuelveIntHor(Fecha, Parejas(i).Fentrada)
                valor_s = DevuelveIntHor(Fecha, Parejas(i).Fsalida)


                'ENTRADA 
                If Redondeo_e > 0 Then

                    If (valor_e < desde) Or (valor_e > hasta) Then
                        ' Worked example with step 15 and trigger 5. At 482 (08:02) the remainder
                        ' is 2, below the trigger, so the mark rounds down to 480. At 490 (08:10)
                        ' the remainder is 10, so it rounds up to 495. The zero-remainder branch
                        ' is reached only when the trigger is 0 or less, and then the mark is
                        ' kept.
                        mvalor = valor_e Mod Redondeo_e

                        'Llevamos al redondeo inferior aquellas que se alejen menos que el indicado para disparo
                        If mvalor < Disparador_e Then
                            ' Int floors, so Int(482/15) = 32 and 32*15 = 480.
                            mvalor = Int(valor_e / Redondeo_e) * Redondeo_e
                        Else
                            If mvalor = 0 Then
                                mvalor = valor_e
                            Else
                                'Llevamos al redondeo supeior el resto de foma similar al Excel ROUNDUP
                                mvalor = -Int(-(valor_e / Redondeo_e)) * Redondeo_e
                            End If
                        End If

                        ' Minutes were measured from the start of Fecha's day, so adding them to
                        ' Fecha gives the right time only when Fecha is at midnight.
                        Parejas(i).Fentrada = Fecha.AddMinutes(mvalor)
                        ' tiempo is recomputed after every change so it stays equal to exit minus
                        ' entry in minutes.
                        Parejas(i).tiempo = DateDiff(DateInterval.Minute, Parejas(i).Fentrada, Parejas(i).Fsalida)

                    End If

                End If

                'SALIDA 
                If Redondeo_s > 0 Then

                    If (valor_s < desde) Or (valor_s > hasta) Then
                        mvalor = valor_s Mod Redondeo_s

                        'Llevamos al redondeo inferior aquellas que se alejen menos que el indicado para disparo
                        If mvalor < Disparador_s Then
                            mvalor = Int(valor_s / Redondeo_s) * Redondeo_s
                        Else
                            If mvalor = 0 Then
                                mvalor = valor_s
                            Else
                                'Llevamos al redondeo supeior el resto de foma similar al Excel ROUNDUP
                                mvalor = -Int(-(valor_s / Redondeo_s)) * Redondeo_s
                            End If
                        End If

                        ' The exit is rounded independently, and tiempo is then recomputed against
                        ' the entry as already rounded above.
                        Parejas(i).Fsalida = Fecha.AddMinutes(mvalor)
                        Parejas(i).tiempo = DateDiff(DateInterval.Minute, Parejas(i).Fentrada, Parejas(i).Fsalida)

                    End If

                End If

            End If

        Next
    End Sub

    ''' <summary>
    ''' Same rounding rule as AplicarRedondeosIntensivo, but with no schedule window. Every mark of
    ''' an Estado 3 pair is rounded whenever its step is above 0.
    ''' </summary>
    Private Sub AplicarRedondeosLibre(ByVal Fecha As Date, ByVal Redondeo_e As Integer, ByVal Disparador_e As Integer, ByVal Redondeo_s As Integer, ByVal Disparador_s As Integer, ByRef Parejas() As Parejas_)

        Dim i As Object

        Dim valor As Object
        Dim valor_e As Integer
        Dim valor_s As Integer


        If Redondeo_e = 0 And Redondeo_s = 0 Then
            Exit Sub
        End If


        For i = 0 To UBound(Parejas)

            If Parejas(i).Estado = 3 Then

                valor_e = DevuelveIntHor(Fecha, Parejas(i).Fentrada)
                valor_s = DevuelveIntHor(Fecha, Parejas(i).Fsalida)


                'ENTRADA 
                If Redondeo_e > 0 Then
                    ' Example with step 10 and trigger 3: 541 leaves remainder 1 and goes down to
                    ' 540, while 547 leaves 7 and goes up to 550.
                    valor = valor_e Mod Redondeo_e

                    'Llevamos al redondeo inferior aquellas que se alejen menos que el indicado para disparo
                    If valor < Disparador_e Then
                        valor = Int(valor_e / Redondeo_e) * Redondeo_e
                    Else
                        If valor = 0 Then
                            valor = valor_e
                        Else
                            'Llevamos al redondeo supeior el resto de foma similar al Excel ROUNDUP
                            valor = -Int(-(valor_e / Redondeo_e)) * Redondeo_e
                        End If
                    End If


                    ' Like the intensive variant, this relies on Fecha being at midnight so the
                    ' minute offset maps back to the right time.
                    Parejas(i).Fentrada = Fecha.AddMinutes(valor)
                    Parejas(i).tiempo = DateDiff(DateInterval.Minute, Parejas(i).Fentrada, Parejas(i).Fsalida)
                End If


                'SALIDA 
                If Redondeo_s > 0 Then
                    valor = valor_s Mod Redondeo_s

                    'Llevamos al redondeo inferior aquellas que se alejen menos que el indicado para disparo
                    If valor < Disparador_s Then
                        valor = Int(valor_s / Redondeo_s) * Redondeo_s
                    Else
                        If valor = 0 Then
                            valor = valor_s
                        Else
                            'Llevamos al redondeo supeior el resto de foma similar al Excel ROUNDUP
                            valor = -Int(-(valor_s / Redondeo_s)) * Redondeo_s
                        End If
                    End If

                    Parejas(i).Fsalida = Fecha.AddMinutes(valor)
                    Parejas(i).tiempo = DateDiff(DateInterval.Minute, Parejas(i).Fentrada, Parejas(i).Fsalida)
                End If

            End If

        Next


    End Sub

End Module
