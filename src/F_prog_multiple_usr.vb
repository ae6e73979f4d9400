Imports System.Data.SqlClient

Public Class F_prog_multiple_usr

#Region "Eventos"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub F_prog_multiple_usr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Fecha_Desde.Value = Now
        Me.Fecha_Hasta.Value = Now

        Me.HorariosTableAdapter.Fill(Me.CH2DataSet.Horarios)
        Me.Tipo_diaTableAdapter.Fill(Me.CH2DataSet.tipo_dia)
        AddHandler Numeric_Aplicar.Validating, AddressOf NumeroEscrito
        AddHandler Numeric_NoAplicar.Validating, AddressOf NumeroEscrito
        
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim datarow_usuario_actual As DataRowView = Actual()

        ' A user row still being added is skipped without any message.
        If datarow_usuario_actual.IsNew() Then
            Exit Sub
        End If

        If MsgBox("¿Desea aplicar la programación múltiple al calendario?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' usuario seleccionado
            Me.Cursor = Cursors.WaitCursor

            Dim nid_usu As Object = datarow_usuario_actual("id")
            Dim ntid_dia As Object = Me.Combo_TipoDia.SelectedValue
            Dim nid_hor As Object = Me.Combo_Horario.SelectedValue
            Dim nfestivo As Object = False
            Dim ndia As Date
            Dim nbucle As Object = 0
            Dim npasa As Object = 0


            ' inicializaciones
            ndia = Fecha_Desde.Value.Date

            ' Both ends are inclusive and compared by date only; if Hasta is before Desde nothing
            ' is written.
            Do While ndia <= Me.Fecha_Hasta.Value.Date
                nbucle += 1
                ' si la fecha en cuestión cumple el bucle grabar
                If (nbucle <= Me.Numeric_Aplicar.Value) Then
                    GrabarDia(nid_usu, ndia, ntid_dia, nid_hor, nfestivo)
                    ndia = DateAdd(DateInterval.Day, 1, ndia)
                Else
                    npasa += 1
                    ' Going one past the skip count restarts the cycle without moving the date, so
                    ' that day is retried as the first applied day. Example: Aplicar 2, NoAplicar
                    ' 1 writes days 1-2, skips 3, writes 4-5. Aplicar's minimum of 1 keeps this
                    ' from looping forever.
                    If npasa > Me.Numeric_NoAplicar.Value Then
                        nbucle = 0
                        npasa = 0
                    Else
                        ' continuar
                        ndia = DateAdd(DateInterval.Day, 1, ndia)
                    End If
                End If
            Loop

            Me.Cursor = System.Windows.Forms.Cursors.Default
            ' Refresh the calendar so the written days show.
            Refrescar()
        End If
     
    End Sub

#End Region

    ' The calendar that is programmed: the user's of F_usuarios here, a generic one in F_prog_multiple.
    Protected Overridable Function Actual() As DataRowView
        Return F_usuarios.UsuariosBindingSource.Current
    End Function

    Protected Overridable Sub GrabarDia(ByVal id, ByVal dia, ByVal tipo_dia, ByVal id_horario, ByVal vacaciones)
        GrabarDiaCalendario(id, dia, tipo_dia, id_horario, vacaciones)
    End Sub

    Protected Overridable Sub Refrescar()
        F_usuarios.SeleccionarDiasCalendario()
    End Sub
End Class
