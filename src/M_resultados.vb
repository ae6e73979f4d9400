Imports System
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.common
Imports System.Data.DataSet

Partial Module M_resultados
    Public CadenaConexionBD As String = ""

    Dim tipo_franja() As String = {"HND", "HNN", "HXD", "HXN", _
                               "RET", "AUS", "INJ", "IJ", "IJT", "TNP", _
                               "ITNJ", "ITJ", "ERR"}

    'Busca un parametro dado en la cadena
    Private Function DParametroHorario(ByVal Clave, ByVal Datos) As String

        If Not IsNothing(Datos) Then
            If Datos.ToString > "" Then
                Dim lineas = Split(Replace(Datos, vbCrLf, vbLf), vbLf)
                For lineas_i = 0 To UBound(lineas)
                    Dim resultado = Split(lineas(lineas_i), "=")
                    ' Lines with zero or several "=" are skipped, so values containing "=" never
                    ' match.
                    If UBound(resultado) = 1 Then
                        ' Only the stored key is uppercased; Clave must be passed uppercase.
                        If UCase(resultado(0).ToString) = Clave Then
                            ' Empty values are skipped; a later duplicate key can still match.
                            If resultado(1).ToString > "" Then
                                Return (resultado(1).ToString)
                            End If
                        End If
                    End If
                Next
            End If
        End If
        Return ""
    End Function

    'Hora de inicio o final de una franja para el detalle: la real del marcaje si se ha pedido
    'en los parámetros (IsHorasReales) y se conoce, si no la redondeada.
    Private Function DFranjasInicio(ByVal franja As C_Franjas.Franja_) As String
        If My.Settings.IsHorasReales AndAlso franja.InicioReal <> Nothing Then Return Format(franja.InicioReal, "HH:mm")
        Return Format(franja.Inicio, "HH:mm")
    End Function

    Private Function DFranjasFinal(ByVal franja As C_Franjas.Franja_) As String
        If My.Settings.IsHorasReales AndAlso franja.FinalReal <> Nothing Then Return Format(franja.FinalReal, "HH:mm")
        Return Format(franja.Final, "HH:mm")
    End Function

End Module
