Public Class C_CompiladorEx

    ''' <summary>
    ''' Name/value pair held in Variables; the name keeps the case given to Add.
    ''' </summary>
    Private Structure var_
        Dim nombre As String
        Dim valor As Double
    End Structure

    ''' <summary>
    ''' Expression being scanned; it always ends in the "$" sentinel, which makes the scanner return
    ''' FIN.
    ''' </summary>
    Private p As String
    ''' <summary>
    ''' 1-based index into p of the last character read, because Mid counts from 1; it is zero
    ''' before the first read.
    ''' </summary>
    Private cnt_p As Integer
    ''' <summary>
    ''' Text of the most recent token; CalculaDouble inspects it after parsing to see whether the
    ''' whole input was consumed.
    ''' </summary>
    Private Token As String = ""
    ''' <summary>
    ''' True once the last token has been accepted, so the next LeerToken scans a new one; while
    ''' False, LeerToken returns TokenGuardado again, which lets the parser peek repeatedly.
    ''' </summary>
    Private b_token As Boolean = True
    ''' <summary>
    ''' Holds a single pushed-back character; a second push before a read overwrites the first.
    ''' </summary>
    Private CaracterGuardado As String = ""
    ''' <summary>
    ''' Code of the last token scanned, replayed while b_token is False.
    ''' </summary>
    Private TokenGuardado As Integer
    Private anidamientos As Integer
    ''' <summary>
    ''' Token codes returned by LeerToken and compared by the parsing functions.
    ''' </summary>
    Const ID As Integer = 1
    Const NUM As Integer = 2

    Const MUL As Integer = 3
    Const DIV As Integer = 4
    Const MODU As Integer = 5
    Const SUM As Integer = 6
    Const RES As Integer = 7
    Const BOL_AND As Integer = 8
    Const BOL_OR As Integer = 9
    Const BOL_NOT As Integer = 10
    Const ABRE As Integer = 11
    Const CIERRA As Integer = 12
    Const COMA As Integer = 13
    Const INTERROGANTE As Integer = 14
    Const DOSPUNTOS As Integer = 15
    Const MAYORIGUAL As Integer = 16
    Const MAYOR As Integer = 17
    Const IGUAL As Integer = 18
    Const MENOR As Integer = 19
    Const MENORIGUAL As Integer = 20
    Const DISTINTO As Integer = 21
    Const FUN_MAXIMO As Integer = 100

    ''' <summary>
    ''' ERR marks an unrecognised character or a malformed exponent; FIN marks the "$" sentinel.
    ''' </summary>
    Const ERR As Integer = 254
    Const FIN As Integer = 255

    ''' <summary>
    ''' Stays Nothing until the first Add call; FuncionF checks for this before searching.
    ''' </summary>
    Private Variables() As var_

    ''' <summary>
    ''' Replaces the value when a name matching exactly, case included, is already stored, and
    ''' otherwise appends one entry. Because FuncionF compares names without case, Add("X",1)
    ''' followed by Add("x",2) keeps both entries, and reading x gives 1, the first one stored.
    ''' </summary>
    Sub Add(ByVal Nombre As String, ByVal valor As Double)
        Dim len As Object
        Dim i As Object
        Dim a_var As Boolean

        If Not IsNothing(Variables) Then
            len = Variables.Length
        Else
            len = 0
        End If

        a_var = False

        If len > 0 Then

            For i = 0 To UBound(Variables)
                If Variables(i).nombre = Nombre Then
                    Variables(i).valor = valor
                    a_var = True
                    Exit For
                End If
            Next

        End If

        If Not (a_var) Then
            ' len is the old length, so ReDim to upper bound len grows the array by one and the
            ' new entry sits at index len; when Variables is Nothing, len 0 creates a one-element
            ' array.
            ReDim Preserve Variables(len)
            Variables(len).nombre = Nombre
            Variables(len).valor = valor
        End If

    End Sub

    ''' <summary>
    ''' Returns the value as text, then " &gt; ", then the text of the token where parsing stopped:
    ''' "2+3" gives "5 &gt; $" and "2 3" gives "2 &gt; 3". Double.ToString formats the number with
    ''' the current culture, and line breaks are not replaced here as they are in CalculaDouble.
    ''' </summary>
    Function Calcula(ByVal Expresion As String) As String
        p = Expresion + "$"
        InicializarContador()
        ' Accepting here discards any token left pending by an earlier call, so the first
        ' LeerToken scans the new input.
        AceptarToken()
        Return FuncionC.ToString + " > " + Token
    End Function

    Function CalculaDouble(ByVal Expresion As String, ByRef Valor As Double) As Boolean
        ' CR LF pairs become spaces because the scanner skips only spaces and backspaces; a tab or
        ' a lone line feed would give ERR.
        Expresion = Replace(Expresion, Chr(13) + Chr(10), " ")

        p = Expresion + "$"
        InicializarContador()
        AceptarToken()
        Valor = FuncionC()
        ' Succeeds only when the last token scanned is the "$" sentinel, meaning the whole input
        ' was parsed. A trailing unparsed token, such as an unknown name or "#", makes it return
        ' False with Valor set to 0.
        If Right(Token, 1) = "$" Then
            Return True
        Else
            Valor = 0
            Return False
        End If
    End Function

    ''' <summary>
    ''' Takes the pushed-back character if there is one, and otherwise advances cnt_p; it returns
    ''' the character code, which LeerToken turns back into a character with Chr.
    ''' </summary>
    Private Function LeerCaracter() As Byte
        Dim c As Object
        If CaracterGuardado > "" Then
            c = CaracterGuardado
            CaracterGuardado = ""
        Else
            cnt_p = cnt_p + 1
            c = Mid(p, cnt_p, 1)
        End If
        Return Asc(c)
    End Function


    Private Sub DevuelveCaracter(ByVal c As Object)
        CaracterGuardado = c
    End Sub


    ''' <summary>
    ''' Restarts scanning at the start of p and clears pushback and comment depth; it does not touch
    ''' b_token, Token or Variables.
    ''' </summary>
    Private Sub InicializarContador()
        anidamientos = 0
        cnt_p = 0
        CaracterGuardado = ""
    End Sub


    ''' <summary>
    ''' Scans the next token as a state machine in e. State 0 skips blanks and dispatches on the
    ''' first character, states 1 and 2 build names and keywords, states 3 to 9 build numbers,
    ''' states 11 to 14 handle division and comments, and states 20 and 21 handle the "&lt;" and
    ''' "&gt;" forms. Each return stores the code in TokenGuardado, and for numbers and names Token
    ''' holds the text that FuncionF reads.
    ''' </summary>
    Private Function LeerToken() As Integer
        Dim e As Integer = 0
        Dim finished As Boolean = True
        Dim c As String

        If b_token Then   ' Si se ha aceptado el ultimo token, leemos otro.
            b_token = False
            VaciaToken()
            While True
                c = Chr(LeerCaracter())
                Select Case e
                    Case 0 ' Estamos buscando un token.
                        If c = " " Or c = vbBack Then
                            ' El espacio en blanco puede preceder a un token.
                        ElseIf IsNumeric(c) Then  ' Si c es un numero, entonces puede ser el incio de
                            ConstruyeToken(c)     ' una constante numerica.
                            e = 3
                        ElseIf IsAlpha(c) Then    ' Si c es una letra entonces puede ser el comienzo
                            ConstruyeToken(c)     ' de un identificador.
                            e = 1
                        ElseIf c = "*" Then         ' symbol: *
                            ConstruyeToken(c)
                            TokenGuardado = MUL
                            Return MUL
                        ElseIf c = "/" Then
                            ConstruyeToken(c)
                            e = 11
                        ElseIf c = "%" Then         ' symbol: %
                            ConstruyeToken(c)
                            TokenGuardado = MODU
                            Return MODU
                        ElseIf c = "+" Then         ' symbol: +
                            ConstruyeToken(c)
                            TokenGuardado = SUM
                            Return SUM
                        ElseIf c = "-" Then         ' symbol: -
                            ConstruyeToken(c)
                            TokenGuardado = RES
                            Return RES
                        ElseIf c = "(" Then         ' symbol: (
                            ConstruyeToken(c)
                            TokenGuardado = ABRE
                            Return ABRE
                        ElseIf c = ")" Then         ' symbol: )
                            ConstruyeToken(c)
                            TokenGuardado = CIERRA
                            Return CIERRA
                        ElseIf c = "," Then         ' symbol: ,
                            ConstruyeToken(c)
                            TokenGuardado = COMA
                            Return COMA
                        ElseIf c = "?" Then         ' symbol: ?
                            ConstruyeToken(c)
                            TokenGuardado = INTERROGANTE
                            Return INTERROGANTE
                        ElseIf c = ":" Then         ' symbol: :
                            ConstruyeToken(c)
                            TokenGuardado = DOSPUNTOS
                            Return DOSPUNTOS
                        ElseIf c = "<" Then         ' symbol: <
                            ConstruyeToken(c)
                            e = 20
                        ElseIf c = "=" Then         ' symbol: =
                            ConstruyeToken(c)
                            TokenGuardado = IGUAL
                            Return IGUAL
                        ElseIf c = ">" Then         ' symbol: >
                            ConstruyeToken(c)
                            e = 21
                        ElseIf c = "$" Then
                            ConstruyeToken(c)
                            TokenGuardado = FIN
                            Return FIN
                        Else        ' Si c es cualquier otra cosa, es un simbolo no reconocido.
                            ConstruyeToken(c)
                            TokenGuardado = ERR
                            Return ERR
                        End If

                    Case 1 ' Buscando identificador, el primer caracter debe ser una letra, ya hemos
                        ' leido el primer caracter de la letra y estamos buscando los restantes
                        ' caracteres del identificador.
                        If IsNumeric(c) Or IsAlpha(c) Then
                            ConstruyeToken(c)
                        Else
                            ' The character that ends the name is pushed back and read again in
                            ' state 2, which pushes it back once more, so it starts the next
                            ' token.
                            DevuelveCaracter(c)
                            e = 2
                        End If

                    Case 2   ' Hemos terminado el token, hay que ver si hay que reconocer una palabra
                        ' clave y, en caso contrario, tenemos que devoler un identificadoR.
                        DevuelveCaracter(c)
                        ' Keywords match without regard to case, so "and", "And" and "AND" all
                        ' give BOL_AND; any other name gives ID.
                        If Token.ToUpper = "AND" Then
                            TokenGuardado = BOL_AND : Return BOL_AND
                        ElseIf Token.ToUpper = "OR" Then
                            TokenGuardado = BOL_OR : Return BOL_OR
                        ElseIf Token.ToUpper = "NOT" Then
                            TokenGuardado = BOL_NOT : Return BOL_NOT
                        ElseIf Token.ToUpper = "MAX" Then
                            TokenGuardado = FUN_MAXIMO : Return FUN_MAXIMO
                        Else
                            TokenGuardado = ID : Return ID
                        End If

                    Case 3  ' buscando constantes enteras, primer caracter ya conocido numerico,
                        ' recogemos el resto.
                        If IsNumeric(c) Then
                            ConstruyeToken(c)
                        ElseIf c = "." Then
                            ' The decimal point is stored as a point. FuncionF converts Token to
                            ' Double with the invariant culture, so the current culture does not
                            ' change how it is read.
                            ConstruyeToken(".")
                            e = 4
                        ElseIf c = "e" Or c = "E" Then
                            ' The exponent marker is stored as "E", so "2e3" becomes Token "2E3",
                            ' which parses to 2000.
                            ConstruyeToken("E")
                            e = 6
                        Else
                            ' State 9 reads this same character again and pushes it back, so it is
                            ' left to start the next token.
                            DevuelveCaracter(c)
                            e = 9
                        End If

                    Case 4  '   buscando la codificacion de los reales que no tienen parte entera.
                        ' debe haber al menos un decimal.
                        If IsNumeric(c) Then
                            ConstruyeToken(c)
                            e = 5
                        Else    ' en esta versión sólo aceptamos decimal si hay parte entera.
                            ' A point with no digit after it, as in "5.", is stored as "5.0".
                            ConstruyeToken("0")
                            DevuelveCaracter(c)
                            e = 9
                        End If

                    Case 5   ' buscando decimales y caracter abierto identificador de parte exponencial.
                        If IsNumeric(c) Then
                            ConstruyeToken(c)
                        ElseIf c = "e" Or c = "E" Then
                            ConstruyeToken("E")
                            e = 6
                        Else
                            DevuelveCaracter(c)
                            e = 9
                        End If

                    Case 6     '   buscando el entero que da la potencia del real exponencial.
                        ' A "+" after the exponent marker is dropped while "-" is kept, so
                        ' "1.5e-3" gives Token "1.5E-3" (0.0015) and "1e+2" gives "1E2". Any other
                        ' character returns ERR without being pushed back.
                        If IsNumeric(c) Then
                            ConstruyeToken(c)
                            e = 7
                        ElseIf c = "+" Then
                            e = 8
                        ElseIf c = "-" Then
                            ConstruyeToken(c)
                            e = 8
                        Else
                            TokenGuardado = ERR
                            Return ERR
                        End If

                    Case 7  '   buscando mas digitos enteros de la potencia.
                        If IsNumeric(c) Then
                            If finished Then
                                finished = False
                                ConstruyeToken(c)
                            Else
                                ConstruyeToken(c)
                            End If
                        Else
                            DevuelveCaracter(c)
                            e = 9
                        End If

                    Case 8  ' Hemos leido + o - de un numero exponencial, forzosamente tiene que venir un numeRo
                        ' tras de el, que nos servira para generar el resto del token.
                        If IsNumeric(c) Then
                            ConstruyeToken(c)
                            e = 7
                        Else
                            DevuelveCaracter(c)
                            TokenGuardado = ERR
                            Return ERR
                        End If

                    Case 9  '   final de token numerico.
                        DevuelveCaracter(c)
                        TokenGuardado = NUM
                        Return NUM
                    Case 11
                        If c = "*" Then
                            anidamientos = 1
                            VaciaToken()
                            e = 12
                        Else
                            DevuelveCaracter(c)
                            TokenGuardado = DIV
                            Return DIV
                        End If
                    ' Inside a comment every character is ignored except "*", "/" and the "$"
                    ' sentinel, so an unclosed comment ends the input with FIN.
                    Case 12
                        If c = "*" Then
                            e = 13
                        ElseIf c = "/" Then
                            e = 14
                        ElseIf c = "$" Then
                            ConstruyeToken(c)
                            TokenGuardado = FIN
                            Return FIN
                        End If
                    Case 13
                        If c = "/" Then
                            anidamientos = anidamientos - 1
                            If anidamientos = 0 Then
                                e = 0
                            Else
                                e = 12
                            End If
                        Else
                            DevuelveCaracter(c)
                            e = 12
                        End If

                    Case 14
                        If c = "*" Then
                            anidamientos = anidamientos + 1
                            e = 12
                        Else
                            DevuelveCaracter(c)
                            e = 12
                        End If

                    Case 20
                        If c = ">" Then
                            ConstruyeToken(c)
                            TokenGuardado = DISTINTO
                            Return DISTINTO
                        ElseIf c = "=" Then
                            ConstruyeToken(c)
                            TokenGuardado = MENORIGUAL
                            Return MENORIGUAL
                        Else    ' Es nuestro caso por que el siguiente token es el actual, no devolvemos
                            '          el caracter.
                            DevuelveCaracter(c)
                            TokenGuardado = MENOR
                            Return MENOR
                        End If

                    Case 21     '   >
                        ' The "=" of ">=" is not appended, so Token stays ">" and only
                        ' TokenGuardado tells the two apart.
                        If c = "=" Then
                            TokenGuardado = MAYORIGUAL
                            Return MAYORIGUAL
                        Else
                            DevuelveCaracter(c)
                            TokenGuardado = MAYOR
                            Return MAYOR
                        End If

                End Select
            End While
        Else
            ' The last token has not been accepted yet, so the saved code is returned without
            ' scanning, and repeated peeks agree.
            Return TokenGuardado
        End If
    End Function


    Private Sub VaciaToken()
        Token = ""
    End Sub


    Private Function IsAlpha(ByVal c As Object) As Boolean
        ' Only the ranges a to z and A to Z and the underscore count; digits are allowed after the
        ' first character by the IsNumeric test in state 1.
        If (c >= "a" And c <= "z") Or (c >= "A" And c <= "Z") Or c = "_" Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Marks the pending token as consumed; the next token is scanned only on the following
    ''' LeerToken.
    ''' </summary>
    Private Sub AceptarToken()
        b_token = True
    End Sub


    Private Sub ConstruyeToken(ByVal c As Object)
        Token = Token + c
    End Sub


    ''' <summary>
    ''' Parses "cond ? x : y". Both branches are evaluated, and a nonzero condition picks x, so "1 ?
    ''' 2 : 3" gives 2 and "0 ? 2 : 3" gives 3. The branches use FuncionE, so a nested ternary needs
    ''' parentheses; if ":" is missing, the condition's own value is returned.
    ''' </summary>
    Private Function FuncionC() As Double
        Dim a, B, c As Double
        A = FuncionE()
        If LeerToken() = INTERROGANTE Then
            AceptarToken()
            B = FuncionE()
            If LeerToken() = DOSPUNTOS Then
                AceptarToken()
                c = FuncionE()
                If A <> 0 Then
                    A = B
                Else
                    A = c
                End If
            End If
        End If
        Return A
    End Function


    ''' <summary>
    ''' AND and OR share one precedence level and associate to the left. Both operands are rounded
    ''' with CLng and combined bitwise, and a nonzero result becomes 1. So "1 AND 1" gives 1, but "2
    ''' AND 1" gives 0 because 2 And 1 is 0, and "0.4 OR 0" gives 0 after rounding.
    ''' </summary>
    Private Function FuncionE() As Double
        Dim a As Double
        a = FuncionES()
        While LeerToken() = BOL_AND Or LeerToken() = BOL_OR
            If LeerToken() = BOL_AND Then
                AceptarToken()
                If (CLng(a) And CLng(FuncionES())) Then a = 1 Else a = 0
            ElseIf LeerToken() = BOL_OR Then
                AceptarToken()
                If (CLng(a) Or CLng(FuncionES())) Then a = 1 Else a = 0
            End If
        End While
        Return a
    End Function


    ''' <summary>
    ''' "+" and "-" associate to the left: "8-3-2" is (8-3)-2, which is 3.
    ''' </summary>
    Private Function FuncionES() As Double
        Dim a As Double

        a = FuncionCO()
        While LeerToken() = SUM Or LeerToken() = RES
            If LeerToken() = SUM Then
                AceptarToken()
                a += FuncionCO()
            ElseIf LeerToken() = RES Then
                AceptarToken()
                a -= FuncionCO()
            End If
        End While
        Return a
    End Function


    ''' <summary>
    ''' Allows at most one comparison and yields 1 or 0. Comparisons bind tighter than "+" and "-",
    ''' so "1+2&lt;3" is 1+(2&lt;3), which is 2. In "1&lt;2&lt;3" the second "&lt;" is left pending,
    ''' and CalculaDouble returns False.
    ''' </summary>
    Private Function FuncionCO() As Double
        Dim a, b As Double

        a = FuncionT()
        If LeerToken() = MENORIGUAL Then
            AceptarToken()
            b = FuncionT()
            If a <= b Then a = 1 Else a = 0
        ElseIf LeerToken() = MENOR Then
            AceptarToken()
            b = FuncionT()
            If a < b Then a = 1 Else a = 0
        ElseIf LeerToken() = IGUAL Then
            AceptarToken()
            b = FuncionT()
            If a = b Then a = 1 Else a = 0
        ElseIf LeerToken() = MAYOR Then
            AceptarToken()
            b = FuncionT()
            If a > b Then a = 1 Else a = 0
        ElseIf LeerToken() = MAYORIGUAL Then
            AceptarToken()
            b = FuncionT()
            If a >= b Then a = 1 Else a = 0
        ElseIf LeerToken() = DISTINTO Then
            AceptarToken()
            b = FuncionT()
            If a <> b Then a = 1 Else a = 0
        End If
        Return a
    End Function


    ''' <summary>
    ''' "*", "/" and "%" associate to the left. Mod on Doubles keeps fractions, so "7.5 % 2" gives
    ''' 1.5; because the operands are Double, dividing by zero gives infinity rather than an error.
    ''' </summary>
    Private Function FuncionT() As Double
        Dim a As Double

        a = FuncionF()
        While LeerToken() = MUL Or LeerToken() = DIV Or LeerToken() = MODU
            If LeerToken() = MUL Then
                AceptarToken()
                a *= FuncionF()
            ElseIf LeerToken() = DIV Then
                AceptarToken()
                a /= FuncionF()
            ElseIf LeerToken() = MODU Then
                AceptarToken()
                a = a Mod FuncionF()
            End If
        End While
        Return a
    End Function

    ''' <summary>
    ''' Parses "(arg, arg, ...)" after MAX and keeps the largest, so "MAX(3, 7, 5)" gives 7. A
    ''' missing "(" or ")" returns 0 and leaves the unexpected token pending. Arguments go through
    ''' FuncionE, so a ternary argument needs its own parentheses.
    ''' </summary>
    Private Function FuncionMaximo() As Double
        Dim a, b As Double

        If LeerToken() = ABRE Then
            AceptarToken()
            a = FuncionE()
            While LeerToken() = COMA
                AceptarToken()
                b = FuncionE()
                If b > a Then a = b
            End While
            If LeerToken() = CIERRA Then
                AceptarToken()
            Else
                Return 0
            End If
        Else
            Return 0
        End If
        Return a
    End Function
    ''' <summary>
    ''' Parses primary values. Each branch accepts its token only after recognising it; a token that
    ''' starts no primary is left pending and 0 is returned, which later makes CalculaDouble report
    ''' failure.
    ''' </summary>
    Private Function FuncionF() As Double
        Dim a As Double
        Dim i As Object

        If LeerToken() = NUM Then
            ' The invariant culture reads the "." that the scanner stores, whatever the current
            ' culture is.
            a = Double.Parse(Token, Globalization.CultureInfo.InvariantCulture)
            AceptarToken()
        ElseIf LeerToken() = RES Then
            AceptarToken()
            ' Unary minus recurses into FuncionF, so it binds tighter than "*": "-2*3" is (-2)*3,
            ' and "--3" is 3.
            a = -FuncionF()
        ElseIf LeerToken() = ABRE Then
            AceptarToken()
            a = FuncionC()
            ' When ")" is absent nothing is consumed, so "(2+3" at the end of the input still
            ' gives 5 and is reported as success.
            If LeerToken() = CIERRA Then
                AceptarToken()
            Else
            End If
        ElseIf LeerToken() = BOL_NOT Then
            AceptarToken()
            ' NOT takes a whole FuncionE as its operand, so "NOT 0 + 1" is NOT(1), which is 0, and
            ' NOT also covers any AND or OR that follow.
            If FuncionE() Then Return 0 Else Return 1
        ElseIf LeerToken() = FUN_MAXIMO Then
            AceptarToken()
            a = FuncionMaximo()
        ElseIf LeerToken() = ID Then
            ' alfa, beta and pi are checked first and without regard to case, so a variable added
            ' under one of these names is never read.
            If Token.ToLower = "alfa" Then
                AceptarToken() : Return 1
            ElseIf Token.ToLower = "beta" Then
                AceptarToken() : Return 2
            ElseIf Token.ToLower = "pi" Then
                AceptarToken() : Return Math.PI
            ElseIf Not IsNothing(Variables) Then       ' solo si el analizador ha sido iniciado
                ' Names are compared without regard to case and the first match wins; an unknown
                ' name is not accepted, so the result is 0 and the name stays pending.
                For i = 0 To Variables.Length - 1
                    If Variables(i).nombre.ToLower = Token.ToLower Then
                        AceptarToken()
                        Return Variables(i).valor
                    End If
                Next
            End If
        Else

            Return 0
        End If
        Return a

    End Function

End Class
