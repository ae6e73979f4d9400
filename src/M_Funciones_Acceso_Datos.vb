''' <summary>
''' Saves one calendar day for a user by counting calendarios_dias rows for that user and date, then
''' updating them or inserting a row, with tipo always set to 1.
''' </summary>
Module M_Funciones_Acceso_Datos

    Public Sub GrabarDiaCalendario(ByVal IDusuario, ByVal Fecha, ByVal TipoDia, ByVal IDhorario, ByVal Vacaciones)
        Dim rs
        Dim SQLstr = ""
        rs = 0

        ' The date goes between # signs as MM/dd/yyyy, so 5 March is always written 03/05 whatever
        ' the locale.
        SQLstr = "SELECT count(*) FROM calendarios_dias WHERE  id_usuario=" & CLng(IDusuario).ToString & " AND FechaHora=#" & Format(Fecha, "MM/dd/yyyy") & "#"
        SQL.SendSQL(My.Settings.CH2ConnectionString, SQLstr, 1, rs)
        ' A positive count updates every matching row instead of adding another.
        If rs > 0 Then
            ' A missing vacation flag is saved as False.
            If Vacaciones = Nothing Then Vacaciones = False
            SQLstr = "UPDATE calendarios_dias SET tipo=1, tipo_dia=" & CLng(TipoDia).ToString & ", id_horario=" & CLng(IDhorario).ToString & ", vacaciones=" & CBool(Vacaciones).ToString & " WHERE  id_usuario=" & CLng(IDusuario).ToString & " AND FechaHora=#" & Format(Fecha, "MM/dd/yyyy") & "#"
            SQL.SendSQL(My.Settings.CH2ConnectionString, SQLstr, 2, rs)
        Else
            If Vacaciones = Nothing Then Vacaciones = False
            ' New rows get id_calendario 0.
            SQLstr = "INSERT INTO calendarios_dias (id_calendario, tipo, id_usuario, tipo_dia, id_horario, fechahora, vacaciones) " & _
                      " VALUES (0,1," & CLng(IDusuario).ToString & "," & CLng(TipoDia).ToString & "," & CLng(IDhorario).ToString & ",#" & Format(Fecha, "MM/dd/yyyy") & "#, " & CBool(Vacaciones).ToString & ")"
            SQL.SendSQL(My.Settings.CH2ConnectionString, SQLstr, 2, rs)
        End If
    End Sub
End Module
