''' <summary>
''' Public values shared across the program: a zero constant, a display label, a user limit with its
''' matching startup message, and a limit date kept as text.
''' </summary>
Module M_variables
    Public Const CONST_FICHA_USUARIO = 0
    Public Const VERSION As String = "Control Horario.Net  ver 1.2.1"

    ' Control de versión limitada
    Public MAX_USUARIOS As Integer = 20
    ''' <summary>
    ''' The message repeats the limit of 20, so it must be changed together with MAX_USUARIOS.
    ''' </summary>
    Public MSG_INICIO As String = "(versión limitada a 20 usuarios)"
    Public MAX_periodo As String = "31/12/2110"

End Module
