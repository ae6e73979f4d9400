Imports System.Runtime.InteropServices 'clase para la utilizacion de DLL
Imports System.Text 'clase para la modificacion de tipos de texto
Imports System.Security.Cryptography 'clase para la criptografia
''' <summary>
''' The machine identity is the computer name, a space and the C: volume serial, joined the same way
''' in Didentificacion and ValidarSHA.
''' </summary>
Module M_proteccion
    ''' <summary>
    ''' La funcion retorna el nombre de usuario mediante una llamada a la API de windows
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Declare Function GetUserName Lib "advapi32.dll" Alias "GetUserNameA" ( _
            ByVal lpBuffer As String, _
            ByRef nSize As Integer) As Integer

    ''' <summary>
    ''' La funcion retorna informacion del volumen de datos guardado en el disco duro
    ''' </summary>
    ''' <remarks></remarks>
    Public Declare Function GetVolumeInformation Lib "kernel32.dll" Alias "GetVolumeInformationA" ( _
           ByVal ByVallpRootPathName As String, _
           ByVal lpVolumeNameBuffer As StringBuilder, _
           ByVal nVolumeNameSize As Integer, _
           ByRef lpVolumeSerialNumber As Integer, _
           ByVal lpMaximumComponentLength As Integer, _
           ByVal lpFileSystemFlags As Integer, _
           ByVal lpFileSystemNameBuffer As StringBuilder, _
           ByVal nFileSystemNameSize As Integer) _
           As Long

    Function GetUser()
        ' The buffer holds 25 characters and N passes that size to GetUserName.
        Dim Usuario As New String(" ", 25)
        Dim Nombre As String
        Dim N As Integer = 25
        Dim Rcod As Integer

        Rcod = GetUserName(Usuario, N)
        'quito la cadena del 0 nulo
        Nombre = Microsoft.VisualBasic.Left(Usuario, InStr(Usuario, Microsoft.VisualBasic.vbNullChar) - 1)
        MsgBox(Nombre)
    End Function

    ''' <summary>
    ''' La funcion devuelve el identificador del <paramref name="drive"></paramref>
    ''' </summary>
    ''' <param name="drive">
    ''' indica la unidad de disco de la que se desea recuperar la informacion
    ''' </param>
    ''' <returns>
    ''' identificador del drive
    ''' </returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DriveSerialNumber(ByVal drive As String) As String
        Dim nameBuffer As StringBuilder = New StringBuilder(255)
        Dim serialNumber As Integer
        Dim sysNameBuffer As Object = New StringBuilder(255)

        ' For drive "C" the root path passed is "C:".
        Dim vnm As String = String.Format("{0}:", drive.PadLeft(1))
        GetVolumeInformation( _
        vnm, _
        nameBuffer, _
        255, _
        serialNumber, _
        0, _
        0, _
        sysNameBuffer, _
        255)

        ' Lowercase hex without leading zeros, e.g. 6699 gives "1a2b" and -1 gives "ffffffff".
        Return serialNumber.ToString("x")
    End Function

    Private Function Didentificacion() As String

        'Cadena2 contiene el identificador del disco duro
        Dim Cadena1, Cadena2, CBytes, Longitud, Posic As Object
        Dim bytes() As Byte 'Array para convertir la cadena en bytes
        Dim identificacion As String

        'Obtenemos el nombre del Equipo
        Cadena1 = System.Environment.MachineName.ToString()

        'Obtenemos la unidad de disco 
        Cadena2 = DriveSerialNumber("C")

        'Obtenemos la cadena con la longitud de la suma de ambas cadenas
        CBytes = Cadena1 + " " + Cadena2

        'Convertimos el string de id en un array de bytes
        Longitud = Len(CBytes) - 1
        ReDim bytes(Longitud)

        'Con el bucle For guardaremos cada caracter de la cadena anterior en el array
        For Posic = 0 To Longitud
            ' Each character is stored as its Asc code, one byte per character.
            bytes(Posic) = Asc(Mid(CBytes, Posic + 1, 1))
        Next

        ' Base64 of the bytes, e.g. an 8-character identity gives 12 characters.
        identificacion = Convert.ToBase64String(bytes)

        Return identificacion
    End Function

    Public Function ValidarSHA(ByVal codigoSHA) As String
        Dim bytes() As Byte 'Array para convertir la cadena en bytes
        Dim Cadena1, Cadena2, Clave, CBytes, Posic As Object
        Dim SHa256base64 As Object

        'Obtenemos el nombre del Equipo
        Cadena1 = System.Environment.MachineName.ToString()
        'Obtenemos la unidad de disco 
        Cadena2 = DriveSerialNumber("C")
        'Obtenemos la cadena con la longitud de la suma de ambas cadenas
        CBytes = Cadena1 + " " + Cadena2 + "LICENSE_SALT_PLACEHOLDER"

        Clave = Len(CBytes) - 1
        ReDim bytes(Clave)

        For Posic = 0 To Clave
            bytes(Posic) = Asc(Mid(CBytes, Posic + 1, 1))
        Next

        Dim mySHA256 As New SHA256Managed
        Dim hashValue() As Byte

        hashValue = mySHA256.ComputeHash(bytes)
        ' A 32-byte SHA-256 hash always encodes to 44 Base64 characters.
        SHa256base64 = Convert.ToBase64String(hashValue)

        ' Renaming the computer or reformatting C changes the expected code.
        If codigoSHA = SHa256base64 Then
            Return "OK"
        Else
            ' On a mismatch the caller gets this machine's identification instead of "OK".
            Return Didentificacion()
        End If

    End Function
End Module
