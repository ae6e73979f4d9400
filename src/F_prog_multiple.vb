''' <summary>
''' Programación múltiple of the generic calendar selected in F_calendarios: the dialog of
''' F_prog_multiple_usr writing calendar days instead of a user's.
''' </summary>
Public Class F_prog_multiple
    Inherits F_prog_multiple_usr

    Public Sub New()
        Text = "Programación múltiple al calendario..."
    End Sub

    Protected Overrides Function Actual() As DataRowView
        Return F_calendarios.CalendariosBindingSource.Current
    End Function

    Protected Overrides Sub GrabarDia(ByVal id, ByVal dia, ByVal tipo_dia, ByVal id_horario, ByVal vacaciones)
        F_calendarios.GrabarDiaCalendarioGenerico(id, dia, tipo_dia, id_horario, vacaciones)
    End Sub

    Protected Overrides Sub Refrescar()
        F_calendarios.SeleccionarDiasCalendario()
    End Sub
End Class
