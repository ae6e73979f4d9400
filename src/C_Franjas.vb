''' <summary>
''' Keeps a list of time slots anchored to midnight of a process date and combines slot lists as
''' sets of minutes. Slots are appended with the Add overloads or rebuilt by F_OR, F_AND and F_NOT.
''' When given a list, those operations first zero three per-minute byte maps and mark the operands
''' into M1 and M2 through Add_minutos. They then write the combined minutes into RE, and
''' F_RESULTADO turns each run of marked minutes back into a slot, replacing Franjas. FechaProceso_
''' must be set before slots are added or combined, because every minute index is measured from it.
''' </summary>
Public Class C_Franjas

    ''' <summary>
    ''' Inicio and Final bound a slot, and Tiempo holds its length in whole minutes as computed by
    ''' DateDiff. InicioReal and FinalReal stay at the Date default value when a slot has no real
    ''' times, which is what the comparisons with Nothing elsewhere detect.
    ''' </summary>
    Public Structure Franja_
        Dim Inicio As Date
        Dim Final As Date
        Dim Tiempo As Integer
        Dim Tag As Integer
        Dim Tag1 As Integer
        Dim Eliminado As Boolean
        Dim SubCodigo As Integer
        Dim InicioReal As Date
        Dim FinalReal As Date

    End Structure
    ''' <summary>
    ''' Set by the two-list F_INICIALIZAR: 0 when no operand has a real time differing from its
    ''' nominal one, 1 when the first list does, and 2 when the second does. The value 2 wins
    ''' because the second list is scanned last.
    ''' </summary>
    Dim FranjasReales As Byte

    ''' <summary>
    ''' M1 and M2 hold the two operands and RE the result, with one cell per minute after midnight
    ''' of FechaProceso_ (indexes 0 to 2240); a cell is 1 when that minute is covered.
    ''' </summary>
    Dim M1(2240) As Byte
    Dim M2(2240) As Byte
    Dim RE(2240) As Byte
    Public Franjas() As Franja_
    Private FechaProceso_ As Date

    Public Property FechaProceso() As Date
        Get
            Return FechaProceso_
        End Get
        Set(ByVal Value As Date)
            ' The value goes through a string and back to Date, dropping the time of day; the
            ' constructor applies the same truncation to the field.
            FechaProceso_ = (DateSerial(Value.Year, Value.Month, Value.Day) & " " & TimeSerial(0, 0, 0))
        End Set
    End Property

    ''' <summary>
    ''' Copies the array reference, not the elements, so both objects share one array until either
    ''' one replaces it, as every Add (through ReDim Preserve) and every set operation (through
    ''' F_RESULTADO) does.
    ''' </summary>
    Public Sub Copy(ByRef f As C_Franjas)
        Franjas = f.Franjas
        FechaProceso = f.FechaProceso
    End Sub

    ''' <summary>
    ''' Loads this object's own slots into M1 and franjas1 into M2 after zeroing all three maps, so
    ''' the one-argument set operations combine the current slots with the argument.
    ''' </summary>
    Private Sub F_INICIALIZAR(ByRef franjas1)
        For I As Object = 0 To UBound(M1)
            M1(I) = 0 : M2(I) = 0 : RE(I) = 0
        Next
        If Not Franjas Is Nothing Then
            For I As Object = 0 To UBound(Franjas)
                Add_minutos(M1, Franjas(I).Inicio, Franjas(I).Final)
            Next
        End If
        If Not franjas1 Is Nothing Then
            For n As Object = 0 To UBound(franjas1)
                Add_minutos(M2, franjas1(n).Inicio, franjas1(n).Final)

            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads franjas1 into M1 and franjas2 into M2, ignoring this object's slots, and raises
    ''' FranjasReales when a slot's real time differs from its nominal one. It never lowers the
    ''' flag, so callers reset it first.
    ''' </summary>
    Private Sub F_INICIALIZAR(ByRef franjas1, ByRef franjas2)
        For I As Object = 0 To UBound(M1)
            M1(I) = 0 : M2(I) = 0 : RE(I) = 0
        Next
        If Not franjas1 Is Nothing Then
            For I As Object = 0 To UBound(franjas1)
                Add_minutos(M1, franjas1(I).Inicio, franjas1(I).Final)
                ' A Date compared with Nothing is compared with its default value, so slots added
                ' without real times never raise the flag.
                If franjas1(I).Inicioreal <> Nothing Then
                    If franjas1(I).Inicioreal <> franjas1(I).Inicio Then
                        FranjasReales = 1
                    End If
                End If
                If franjas1(I).Finalreal <> Nothing Then
                    If franjas1(I).finalreal <> franjas1(I).final Then
                        FranjasReales = 1
                    End If
                End If
            Next
        End If
        If Not franjas2 Is Nothing Then
            For n As Object = 0 To UBound(franjas2)
                Add_minutos(M2, franjas2(n).Inicio, franjas2(n).Final)
                If franjas2(n).Inicioreal <> Nothing Then
                    If franjas2(n).Inicioreal <> franjas2(n).Inicio Then
                        FranjasReales = 2
                    End If
                End If
                If franjas2(n).Finalreal <> Nothing Then
                    If franjas2(n).finalreal <> franjas2(n).final Then
                        FranjasReales = 2
                    End If
                End If

            Next
        End If
    End Sub

    ''' <summary>
    ''' Scans RE once with a two-state machine: on a 0-to-1 step it appends a slot starting at that
    ''' minute, and on the next 1-to-0 step it closes it. For example, RE(480) to RE(959) set gives
    ''' one slot from 08:00 to 16:00 of the process day with Tiempo 480. Result slots carry only
    ''' Inicio, Final and Tiempo, and two runs always differ by at least one unmarked minute.
    ''' </summary>
    Private Sub F_RESULTADO()
        Dim Estado As Object = 0
        Dim A As Object = 0
        Dim I As Object = 0
        ' Previous slots are discarded; if RE has no marked minute, Franjas stays Nothing and
        ' Count returns -1.
        Franjas = Nothing
        For I = 0 To UBound(RE)
            Select Case Estado
                Case Is <> 1
                    If RE(I) = 1 Then
                        If IsNothing(Franjas) Then
                            A = 0
                        Else
                            A = UBound(Franjas) + 1
                        End If
                        ReDim Preserve Franjas(A)
                        Franjas(A).Inicio = FechaProceso_.AddMinutes(I)
                        Estado = 1
                    End If
                Case Is = 1
                    If RE(I) <> 1 Then
                        Franjas(A).Final = FechaProceso_.AddMinutes(I)
                        Franjas(A).Tiempo = DateDiff(DateInterval.Minute, Franjas(A).Inicio, Franjas(A).Final)
                        Estado = 0
                    End If
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Replaces the slots with the minutes 0 to 2159 (36 hours from the process midnight) not
    ''' covered by franjas1. For example, franjas1 = 08:00 to 16:00 yields 00:00 to 08:00 and 16:00
    ''' to 12:00 of the next day. With franjas1 Nothing, the whole window becomes one slot of 2160
    ''' minutes.
    ''' </summary>
    Public Sub F_NOT(ByRef franjas1)
        If IsNothing(franjas1) Then
            ReDim Franjas(0)
            Franjas(0).Inicio = FechaProceso_.AddMinutes(0)
            Franjas(0).Final = FechaProceso_.AddMinutes(2160)
            Franjas(0).Tiempo = DateDiff(DateInterval.Minute, Franjas(0).Inicio, Franjas(0).Final)
        Else
            F_INICIALIZAR(franjas1)
            ' Only the first 2160 cells are set, so RE(2160) stays 0 and closes any run reaching
            ' the end of the window.
            For I As Object = 0 To 2159
                If M2(I) <> 1 Then
                    RE(I) = 1
                End If
            Next
            F_RESULTADO()
        End If
    End Sub

    ''' <summary>
    ''' Returns the index of the first slot whose Inicio to Final range contains FechaHora, with
    ''' both ends included, or -1. F_AND depends on the inclusive end so that a source Final equal
    ''' to a result Final still matches.
    ''' </summary>
    Public Function BuscaFechaHora(ByVal FechaHora As Object)
        If Not IsNothing(Franjas) Then
            For I As Object = 0 To Franjas.Length - 1
                If (FechaHora >= Franjas(I).Inicio And FechaHora <= Franjas(I).Final) Then
                    Return I
                End If
            Next
        End If
        Return (-1)
    End Function

    ''' <summary>
    ''' Sums the stored Tiempo values rather than recomputing spans from Inicio and Final; returns 0
    ''' when there are no slots.
    ''' </summary>
    Public Function TotalMinutos()
        TotalMinutos = 0
        If Not IsNothing(Franjas) Then
            For I As Object = 0 To Franjas.Length - 1
                TotalMinutos = TotalMinutos + Franjas(I).Tiempo
            Next
        End If
    End Function

    ''' <summary>
    ''' Replaces the slots with the union of the current slots and franjas1. Overlapping or touching
    ''' slots merge into one, because their marked minutes form a single run; for example, 08:00 to
    ''' 10:00 and 10:00 to 12:00 give 08:00 to 12:00.
    ''' </summary>
    Public Sub F_OR(ByRef franjas1)
        F_INICIALIZAR(franjas1)
        For I As Object = 0 To UBound(M1)
            If M1(I) = 1 Or M2(I) = 1 Then
                RE(I) = 1
            End If
        Next
        F_RESULTADO()
    End Sub

    ''' <summary>
    ''' Replaces the slots with the union of franjas1 and franjas2; the current slots take no part.
    ''' </summary>
    Public Sub F_OR(ByRef franjas1, ByRef franjas2)
        F_INICIALIZAR(franjas1, franjas2)
        For I As Object = 0 To UBound(M1)
            If M1(I) = 1 Or M2(I) = 1 Then
                RE(I) = 1
            End If
        Next
        F_RESULTADO()
    End Sub

    ''' <summary>
    ''' Replaces the slots with the minutes covered by both the current slots and franjas1, then
    ''' copies the real times of franjas1 onto the result.
    ''' </summary>
    Public Sub F_AND(ByRef franjas1)
        FranjasReales = 0
        Dim A As Object
        ' Sets FranjasReales to 1 when franjas1 carries real times; the operands are loaded next.
        F_INICIALIZAR(franjas1, Nothing)
        ' This call zeroes the maps again, so only the flag from the previous call survives it.
        F_INICIALIZAR(franjas1)
        For I As Object = 0 To UBound(M1)
            If M1(I) = 1 And M2(I) = 1 Then
                RE(I) = 1
            End If
        Next
        F_RESULTADO()
        ' Case 1 requires franjas1 to hold a slot with differing real times, so franjas1 is never
        ' Nothing in this loop. For example, current 09:00 to 17:00 and franjas1 08:00 to 12:00
        ' give 09:00 to 12:00; the start 08:00 lies in no result slot, so only FinalReal is
        ' copied.
        Select Case FranjasReales
            Case 1
                For I As Object = 0 To UBound(franjas1)
                    A = BuscaFechaHora(franjas1(I).Inicio)
                    If A >= 0 Then
                        If franjas1(I).Inicioreal <> Nothing Then
                            If franjas1(I).Inicio <> franjas1(I).InicioReal Then
                                Franjas(A).InicioReal = franjas1(I).InicioReal
                            End If
                        End If
                    End If
                    A = BuscaFechaHora(franjas1(I).final)
                    If A >= 0 Then
                        If franjas1(I).Finalreal <> Nothing Then
                            If franjas1(I).final <> franjas1(I).finalReal Then
                                Franjas(A).FinalReal = franjas1(I).FinalReal
                            End If
                        End If
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Reads minutes min-1, min and min+1 of both maps as text such as 011-110. It returns False
    ''' only when one map has a run ending at min (110) and the other a run starting at min (011) or
    ''' covering only min (010), so the two runs share just minute min. At min = 0 it returns True
    ''' without reading, which keeps min-1 from going below 0.
    ''' </summary>
    Private Function Dand(ByVal min) As Boolean
        Dim A As String
        Dim B As Object
        If min = 0 Then
            Return True
        Else
            A = M1(min - 1) & M1(min) & M1(min + 1) & "-" & M2(min - 1) & M2(min) & M2(min + 1)
            B = A
            If B = "011-110" OrElse B = "110-011" OrElse B = "010-110" OrElse B = "110-010" Then
                Return False
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' Works like the one-argument F_AND but intersects franjas1 with franjas2, ignoring the
    ''' current slots. When FranjasReales is 2, only the real times of franjas2 are copied, since
    ''' the flag can name one list.
    ''' </summary>
    Public Sub F_AND(ByRef franjas1, ByRef franjas2)
        FranjasReales = 0
        Dim A As Object
        Dim B As Object
        F_INICIALIZAR(franjas1, franjas2)
        For I As Object = 0 To UBound(M1)
            If M1(I) = 1 And M2(I) = 1 Then
                RE(I) = 1
            End If
        Next
        F_RESULTADO()
        Select Case FranjasReales
            Case 1
                For I As Object = 0 To UBound(franjas1)
                    A = BuscaFechaHora(franjas1(I).Inicio)
                    If A >= 0 Then
                        If franjas1(I).Inicioreal <> Nothing Then
                            If franjas1(I).Inicio <> franjas1(I).InicioReal Then
                                Franjas(A).InicioReal = franjas1(I).InicioReal
                            End If
                        End If
                    End If
                    B = BuscaFechaHora(franjas1(I).final)
                    If B >= 0 Then
                        If franjas1(I).Finalreal <> Nothing Then
                            If franjas1(I).final <> franjas1(I).finalReal Then
                                Franjas(B).FinalReal = franjas1(I).FinalReal
                            End If
                        End If
                    End If
                Next
            Case 2
                For I As Object = 0 To UBound(franjas2)
                    A = BuscaFechaHora(franjas2(I).Inicio)
                    If A >= 0 Then
                        If franjas2(I).Inicioreal <> Nothing Then
                            If franjas2(I).Inicio <> franjas2(I).InicioReal Then
                                Franjas(A).InicioReal = franjas2(I).InicioReal
                            End If
                        End If
                    End If
                    B = BuscaFechaHora(franjas2(I).final)
                    If B >= 0 Then
                        If franjas2(I).Finalreal <> Nothing Then
                            If franjas2(I).final <> franjas2(I).finalReal Then
                                Franjas(B).FinalReal = franjas2(I).FinalReal
                            End If
                        End If
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Marks minutes Desde to Hasta - 1 of M, so a slot covers its start minute but not its end
    ''' minute; 08:00 to 08:30 sets cells 480 to 509. The offsets come from DateDiff against the
    ''' process midnight and must lie within the range 0 to 2240 of the map.
    ''' </summary>
    Private Sub Add_minutos(ByRef M, ByVal Fdesde, ByVal Fhasta)
        Dim Desde As Object = DateDiff(DateInterval.Minute, FechaProceso_, Fdesde)
        Dim Hasta As Object = DateDiff(DateInterval.Minute, FechaProceso_, Fhasta)
        If Desde = Hasta Then
            Exit Sub
        End If
        For I As Object = Desde To Hasta - 1
            M(I) = 1
        Next
    End Sub

    ''' <summary>
    ''' Returns -1, not 0, when no slot exists.
    ''' </summary>
    Public ReadOnly Property Count()
        Get
            If IsNothing(Franjas) Then
                Return (-1)
            Else
                Return Franjas.Length
            End If
        End Get
    End Property

    ''' <summary>
    ''' Each Add overload grows Franjas by one with ReDim Preserve and sets Tiempo to the span from
    ''' Inicio to Final in whole minutes.
    ''' </summary>
    Public Sub Add(ByVal Fecha_inicio As Date, ByVal Fecha_final As Date, ByVal Tag As Integer)
        Dim A As Object

        If IsNothing(Franjas) Then
            A = 0
            ReDim Franjas(A)
        Else

            A = UBound(Franjas) + 1
            ReDim Preserve Franjas(A)
        End If
        Franjas(A).Inicio = Fecha_inicio
        Franjas(A).Final = Fecha_final
        Franjas(A).Tag = Tag
        Franjas(A).Tag1 = 0
        Franjas(A).Tiempo = DateDiff(DateInterval.Minute, Fecha_inicio, Fecha_final)
        Franjas(A).Eliminado = False
        Franjas(A).SubCodigo = 0
        Franjas(A).InicioReal = Nothing
        Franjas(A).FinalReal = Nothing
    End Sub
    Public Sub AddSubCodigo(ByVal Fecha_inicio As Date, ByVal Fecha_final As Date, ByVal Tag As Integer, ByVal SubCodigo As Integer)
        Dim A As Object

        If IsNothing(Franjas) Then
            A = 0
            ReDim Franjas(A)
        Else

            A = UBound(Franjas) + 1
            ReDim Preserve Franjas(A)
        End If
        Franjas(A).Inicio = Fecha_inicio
        Franjas(A).Final = Fecha_final
        Franjas(A).Tag = Tag
        Franjas(A).Tag1 = 0
        Franjas(A).Tiempo = DateDiff(DateInterval.Minute, Fecha_inicio, Fecha_final)
        Franjas(A).Eliminado = False
        Franjas(A).SubCodigo = SubCodigo
        Franjas(A).InicioReal = Nothing
        Franjas(A).FinalReal = Nothing
    End Sub
    Public Sub Add(ByVal Fecha_inicio As Date, ByVal Fecha_final As Date)
        Dim A As Object

        If IsNothing(Franjas) Then
            A = 0
            ReDim Franjas(A)
        Else

            A = UBound(Franjas) + 1
            ReDim Preserve Franjas(A)
        End If
        Franjas(A).Inicio = Fecha_inicio
        Franjas(A).Final = Fecha_final
        Franjas(A).Tag = 0
        Franjas(A).Tag1 = 0
        Franjas(A).Tiempo = DateDiff(DateInterval.Minute, Fecha_inicio, Fecha_final)
        Franjas(A).Eliminado = False
        Franjas(A).SubCodigo = 0
        Franjas(A).InicioReal = Nothing
        Franjas(A).FinalReal = Nothing
    End Sub
    Public Sub Add(ByVal Fecha_inicio As Date, ByVal Fecha_final As Date, ByVal Tag As Integer, ByVal Tag1 As Integer)
        Dim A As Object

        If IsNothing(Franjas) Then
            A = 0
            ReDim Franjas(A)
        Else

            A = UBound(Franjas) + 1
            ReDim Preserve Franjas(A)
        End If
        Franjas(A).Inicio = Fecha_inicio
        Franjas(A).Final = Fecha_final
        Franjas(A).Tag = Tag
        Franjas(A).Tag1 = Tag1
        Franjas(A).Tiempo = DateDiff(DateInterval.Minute, Fecha_inicio, Fecha_final)
        Franjas(A).Eliminado = False
        Franjas(A).SubCodigo = 0
        Franjas(A).InicioReal = Nothing
        Franjas(A).FinalReal = Nothing
    End Sub
    ''' <summary>
    ''' The only overload that stores real times; real times equal to the nominal ones are treated
    ''' by F_INICIALIZAR as no real times.
    ''' </summary>
    Public Sub Add(ByVal Fecha_inicio As Date, ByVal Fecha_final As Date, ByVal Tag As Integer, ByVal Tag1 As Integer, ByVal Fecha_inicio_real As Date, ByVal Fecha_final_real As Date)
        Dim A As Object

        If IsNothing(Franjas) Then
            A = 0
            ReDim Franjas(A)
        Else

            A = UBound(Franjas) + 1
            ReDim Preserve Franjas(A)
        End If
        Franjas(A).Inicio = Fecha_inicio
        Franjas(A).Final = Fecha_final
        Franjas(A).Tag = Tag
        Franjas(A).Tag1 = Tag1
        Franjas(A).Tiempo = DateDiff(DateInterval.Minute, Fecha_inicio, Fecha_final)
        Franjas(A).Eliminado = False
        Franjas(A).SubCodigo = 0
        Franjas(A).InicioReal = Fecha_inicio_real
        Franjas(A).FinalReal = Fecha_final_real
    End Sub

    ''' <summary>
    ''' Builds both Dates by appending the time text to the process date text and converting the
    ''' result. When the hour in the first two characters of the start exceeds that of the end, the
    ''' end moves to the next day: for 22:00 to 06:00, 22 &gt; 6, so Final is 06:00 the next day and
    ''' Tiempo is 480.
    ''' </summary>
    Public Sub Add(ByVal Fecha_inicio As String, ByVal Fecha_final As String)
        Dim A As Object
        Dim B As Boolean

        If IsNothing(Franjas) Then
            A = 0
            ReDim Franjas(A)
        Else

            A = UBound(Franjas) + 1
            ReDim Preserve Franjas(A)
        End If
        Franjas(A).Inicio = (FechaProceso_ & " " & Fecha_inicio)
        B = Val(Mid(Fecha_inicio, 1, 2)) > Val(Mid(Fecha_final, 1, 2))
        If B Then
            Franjas(A).Final = (FechaProceso_.AddDays(1) & " " & Fecha_final)
        Else
            Franjas(A).Final = (FechaProceso_ & " " & Fecha_final)
        End If
        Franjas(A).Tag = 0
        Franjas(A).Tag1 = 0
        Franjas(A).Tiempo = DateDiff(DateInterval.Minute, Franjas(A).Inicio, Franjas(A).Final)
        Franjas(A).Eliminado = False
        Franjas(A).SubCodigo = 0
        Franjas(A).InicioReal = Nothing
        Franjas(A).FinalReal = Nothing

    End Sub

    ''' <summary>
    ''' Sets the field directly to midnight of f; slots added afterwards and every set operation
    ''' measure minutes from it.
    ''' </summary>
    Sub New(ByVal f As Date)
        FechaProceso_ = DateSerial(f.Year, f.Month, f.Day) & " " & TimeSerial(0, 0, 0)

    End Sub
End Class
