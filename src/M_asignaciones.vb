' Manages card assignments stored as rows of the tarjetas table over OLE DB, with each function
' opening and disposing its own connection from the string it receives. The two check functions
' count conflicting rows and report the first conflict through Msg. The conflicts they reject are
' exactly what the insert and update can create: a second active row for a card, or an inactive
' row that ends on or after the new start date. SQL is built by concatenating values, with dates
' written as #MM/dd/yyyy# literals. The read function appends matching rows to a DataTable
' supplied by the caller.
Option Explicit On 

Imports System.Data
Imports System.Data.OleDb

Module  M_asignaciones

    ''' <summary>
    ''' Runs two COUNT queries in order and stops at the first one that finds rows. For example, if
    ''' the card already has one active row, the first count is 1, Msg gets the active-card text and
    ''' the date check never runs. True means both counts were 0.
    ''' </summary>
    Public Function Verificar_Asignacion(ByVal ConnectionString As String, ByVal IDusuario As Integer, ByVal Tarjeta As Integer, ByVal Fecha_desde As Date, ByRef Msg As String) As Boolean
        Dim command_verificacion As New System.Data.OleDb.OleDbCommand
        Dim linea
        Dim Sql

        Using connection As New OleDbConnection(ConnectionString)

            connection.Open()
            command_verificacion.Connection = connection

            '  Comprobamos que la tarjeta no esté activa
            Sql = "SELECT count(*) " & _
                    "FROM tarjetas WHERE  " & _
                    "tarjeta = " & Tarjeta.ToString & _
                    " AND  activa = true"
            command_verificacion.CommandText = Sql
            ' ExecuteScalar returns the count as an Object, and linea is late-bound, so the > 0
            ' comparison converts it at run time.
            linea = command_verificacion.ExecuteScalar()

            If linea > 0 Then
                Msg = "No se puede realizar la asignación, la tarjeta ya está activa."
                Return False
            End If

            '  comprobamos que no existan asignaciones de la misma tarjeta a otros usuarios
            '  cuya fecha de finalización sea mayor o igual que la fecha de asignación
            Sql = "SELECT count(*) " & _
                    "FROM tarjetas WHERE  " & _
                    " tarjeta = " & Tarjeta.ToString & _
                    " AND   Activa = False" & _
                    " AND   Fecha_hasta >= #" & Format(Fecha_desde, "MM/dd/yyyy") & "#"
            ' Fecha_desde is written month-first between # signs, the Access date literal form, so
            ' the query does not depend on regional date order. Because of >=, a past assignment
            ' ending on the same day as the new start counts as a conflict.
            command_verificacion.CommandText = Sql
            linea = command_verificacion.ExecuteScalar()

            If linea > 0 Then
                Msg = "No se puede realizar, existen otras asignaciones de la misma tarjeta que su fecha de finalización es mayor o igual que la fecha de inicio que pretendemos asignar."
                Return False
            End If

            Return True
        End Using
    End Function

    ''' <summary>
    ''' Applies the same two checks as Verificar_Asignacion, but each query also excludes the row
    ''' whose id is ID, so the assignment being edited is not counted against itself. For example,
    ''' editing the card's only active row gives a count of 0 and passes.
    ''' </summary>
    Public Function Verificar_Modificar_Asignacion(ByVal ConnectionString As String, ByVal ID As Integer, ByVal Tarjeta As Integer, ByVal Fecha_desde As Date, ByVal Fecha_hasta As Object, ByRef Msg As String) As Boolean
        Dim command_verificacion As New System.Data.OleDb.OleDbCommand
        Dim linea
        Dim Sql

        Using connection As New OleDbConnection(ConnectionString)

            connection.Open()
            command_verificacion.Connection = connection

            '  Comprobamos que la tarjeta no esté activa
            Sql = "SELECT count(*) " & _
                    "FROM tarjetas WHERE  " & _
                    "tarjeta = " & Tarjeta.ToString & _
                    " AND  activa = true AND id <> " & ID.ToString()
            command_verificacion.CommandText = Sql
            linea = command_verificacion.ExecuteScalar()

            If linea > 0 Then
                Msg = "No se puede realizar la asignación, la tarjeta ya está activa."
                Return False
            End If

            '  comprobamos que no existan asignaciones de la misma tarjeta a otros usuarios
            '  cuya fecha de finalización sea mayor o igual que la fecha de asignación
            Sql = "SELECT count(*) " & _
                    "FROM tarjetas WHERE  " & _
                    " tarjeta = " & Tarjeta.ToString & _
                    " AND   Activa = False" & _
                    " AND   Fecha_hasta >= #" & Format(Fecha_desde, "MM/dd/yyyy") & _
                    "# AND   id <> " & ID.ToString()
            command_verificacion.CommandText = Sql
            linea = command_verificacion.ExecuteScalar()

            If linea > 0 Then
                Msg = "No se puede realizar la asignación, existen otras asignaciones de la misma tarjeta que se solapan con el periodo de fechas indicado."
                Return False
            End If

            Return True
        End Using
    End Function

    ''' <summary>
    ''' Inserts an active, open-ended assignment (tipo 1, fecha_hasta NULL) and returns its new key
    ''' through ID. The result is True whenever no exception escapes, so failures surface as
    ''' exceptions rather than as False.
    ''' </summary>
    Public Function Añadir_Asignacion(ByVal connectionString As String, ByVal id_usuario As Integer, ByVal Tarjeta As Integer, ByVal Fecha_desde As Date, ByRef ID As Integer) As Boolean

        Dim command_verificacion As New System.Data.OleDb.OleDbCommand
        Dim Sql
        Using connection As New OleDbConnection(connectionString)

            connection.Open()
            command_verificacion.Connection = connection

            'insertamos el usuario
            Sql = "INSERT INTO tarjetas(id_usuario, tipo, tarjeta, fecha_desde,fecha_hasta,Activa) " & _
                   " VALUES (" & id_usuario.ToString & ", 1,  " & Tarjeta.ToString & ", #" & Format(Fecha_desde, "MM/dd/yyyy") & "#, NULL, true )"
            command_verificacion.CommandText = Sql
            command_verificacion.ExecuteNonQuery()

            ' @@IDENTITY reports the last autonumber generated on this connection, so it has to
            ' run on the same open connection right after the INSERT to see this row's key.
            command_verificacion.CommandText = "SELECT @@IDENTITY"
            ID = CInt(command_verificacion.ExecuteScalar())

        End Using
        Return True
    End Function

    ''' <summary>
    ''' Rewrites tarjeta, fecha_desde and activa on the row with the given id. activa is written as
    ''' its integer text, so Access True must arrive as -1 and False as 0.
    ''' </summary>
    Public Function Modificar_Asignacion(ByVal connectionString As String, ByVal id As Integer, ByVal Tarjeta As Integer, ByVal Fecha_desde As Date, ByVal Fecha_hasta As Object, ByRef activa As Integer) As Boolean

        Dim command_verificacion As New System.Data.OleDb.OleDbCommand
        Dim Sql
        Using connection As New OleDbConnection(connectionString)

            connection.Open()
            command_verificacion.Connection = connection

            ' An empty Fecha_hasta, such as DBNull.Value whose ToString is an empty string, omits
            ' fecha_hasta from the UPDATE, leaving the stored end date as it was. Any other value
            ' is formatted as a date literal.
            If Fecha_hasta.ToString = "" Then 'actualizamos el usuario
                Sql = "UPDATE tarjetas SET " & _
                        " tarjeta = " & Tarjeta.ToString & _
                        ",  fecha_desde = #" & Format(Fecha_desde, "MM/dd/yyyy") & "#" & _
                        ",   " & _
                        " activa= " & activa.ToString & _
                        "  WHERE id = " & id.ToString
            Else
                Sql = "UPDATE tarjetas SET " & _
                    " tarjeta = " & Tarjeta.ToString & _
                    ",  fecha_desde = #" & Format(Fecha_desde, "MM/dd/yyyy") & "#" & _
                    ",  fecha_hasta = #" & Format(Fecha_hasta, "MM/dd/yyyy") & "#" & _
                    ", " & _
                    " activa= " & activa.ToString & _
                    "  WHERE id = " & id.ToString
            End If
            command_verificacion.CommandText = Sql
            command_verificacion.ExecuteNonQuery()

        End Using
        Return True
    End Function

    ''' <summary>
    ''' Deletes the row with this id. An id that matches no row deletes nothing and still returns
    ''' True.
    ''' </summary>
    Public Function Eliminar_Asignacion(ByVal connectionString As String, ByVal id As Integer) As Boolean

        Dim command_verificacion As New System.Data.OleDb.OleDbCommand
        Dim Sql
        Using connection As New OleDbConnection(connectionString)

            connection.Open()
            command_verificacion.Connection = connection

            'eliminamos 
            Sql = "DELETE FROM tarjetas " & _
                        " WHERE id = " & id.ToString
            command_verificacion.CommandText = Sql
            command_verificacion.ExecuteNonQuery()

        End Using
        Return True
    End Function

    ''' <summary>
    ''' Appends the user's assignments to DTable, which must already have the columns id,
    ''' id_usuario, fecha_desde, fecha_hasta, tarjeta, activa and tipo. Rows already in the table
    ''' are kept.
    ''' </summary>
    Public Function Leer_Asignaciones_usuario(ByVal ConnectionString As String, ByVal Id_usuario As Integer, ByVal Activa As Integer, ByRef DTable As DataTable) As Boolean

        Dim command_verificacion As New System.Data.OleDb.OleDbCommand

        Dim reader As OleDbDataReader
        Dim Sql

        Using connection As New OleDbConnection(ConnectionString)

            connection.Open()
            command_verificacion.Connection = connection
            ' Activa = -1, the Access value of True, selects only active assignments, ordered by
            ' start date and then card. Any other value, 0 included, returns all of them ordered
            ' by start date.
            Select Case Activa
                Case -1
                    Sql = "SELECT * FROM tarjetas " & _
                       " WHERE  id_usuario = " & Id_usuario.ToString & _
                       " AND  Activa = True " & _
                       " ORDER BY fecha_desde,Tarjeta "
                Case Else
                    Sql = "SELECT * FROM tarjetas " & _
                        " WHERE  id_usuario = " & Id_usuario.ToString & _
                        " ORDER BY fecha_desde "
            End Select

            command_verificacion.CommandText = Sql
            reader = command_verificacion.ExecuteReader()

            While reader.Read

                Dim Newrow As DataRow
                Newrow = DTable.NewRow()
                Newrow("id") = reader("id")
                Newrow("id_usuario") = reader("id_usuario")
                Newrow("fecha_desde") = reader("fecha_desde")
                Newrow("fecha_hasta") = reader("fecha_hasta")
                Newrow("tarjeta") = reader("tarjeta")
                Newrow("activa") = reader("activa")
                Newrow("tipo") = reader("tipo")
                DTable.Rows.Add(Newrow)
            End While

        End Using
        Return True
    End Function

End Module
