Imports System.Reflection

''' <summary>
''' What the tests share: a fresh data folder holding a CH3.mdb made from src/CH3.sql, opened by the
''' program's own Provider, and answers to the message boxes and dialogs that a job shows.
''' </summary>
Module Entorno

    Public Function NuevaCarpeta(Optional ByVal ConBaseDeDatos As Boolean = True) As String
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "ch-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        If ConBaseDeDatos Then
            Dim Esquema = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "CH3.sql")
            Dim Sqlite = Process.Start(New ProcessStartInfo("sqlite3", IO.Path.Combine(Carpeta, "CH3.mdb")) With {.UseShellExecute = False, .RedirectStandardInput = True})
            Sqlite.StandardInput.Write(IO.File.ReadAllText(Esquema))
            Sqlite.StandardInput.Close()
            Sqlite.WaitForExit()
        End If
        ' Settings back to their defaults (Mono's Reset keeps the saved values).
        For Each Ajuste As Configuration.SettingsProperty In ControlHorarioNet.My.MySettings.Default.Properties
            If Ajuste.DefaultValue IsNot Nothing Then ControlHorarioNet.My.MySettings.Default(Ajuste.Name) = Convert.ChangeType(Ajuste.DefaultValue, Ajuste.PropertyType, Globalization.CultureInfo.InvariantCulture)
        Next
        ControlHorarioNet.My.MySettings.Default.Carpeta_Datos = Carpeta
        If ConBaseDeDatos Then Provider.IniciarProveedor()
        Return Carpeta
    End Function

    ''' <summary>Runs SQL on the data folder's CH3, the ? taking Valores in order; returns the first value.</summary>
    Public Function Consulta(ByVal Texto As String, ByVal ParamArray Valores() As Object) As Object
        Using Conexion As Common.DbConnection = New CH2DataSetTableAdapters.UsuariosTableAdapter().Connection
            Conexion.Open()
            Dim Orden = Conexion.CreateCommand()
            Orden.CommandText = Texto
            For Each Valor In Valores
                Dim Parametro = Orden.CreateParameter()
                Parametro.Value = Valor
                Orden.Parameters.Add(Parametro)
            Next
            Return Orden.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Raises what a control raises itself (OnClick, OnValidating...), as a user's action would.</summary>
    Public Sub Llamar(ByVal Objeto As Object, ByVal Metodo As String, ByVal ParamArray Argumentos() As Object)
        Objeto.GetType.GetMethod(Metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, Argumentos.Select(Function(a) a.GetType).ToArray, Nothing).Invoke(Objeto, Argumentos)
    End Sub

    ''' <summary>The program's start: Form1, the main form, shown.</summary>
    Public Function Arrancar() As Form1
        Dim Principal = ControlHorarioNet.My.MyProject.Forms.Form1
        Principal.Show()
        Return Principal
    End Function

    ''' <summary>
    ''' Runs Accion answering each message box with Respuesta and handing any other modal form to
    ''' Dialogo; returns the texts of the message boxes in the order they were shown.
    ''' </summary>
    Public Function Mensajes(ByVal Accion As Action, Optional ByVal Respuesta As DialogResult = DialogResult.OK, Optional ByVal Dialogo As Action(Of Form) = Nothing) As List(Of String)
        Dim Textos As New List(Of String)
        Dim Atendidos As New List(Of Form)
        Dim Dialogos As New List(Of Form)
        Dim Reloj As New Timer With {.Interval = 50}
        AddHandler Reloj.Tick,
            Sub()
                For Each Formulario In Application.OpenForms.Cast(Of Form).ToList
                    If Formulario.Modal AndAlso Formulario.Visible AndAlso Not Atendidos.Contains(Formulario) Then
                        Atendidos.Add(Formulario)
                        Dialogos.Add(Formulario)
                        Dim Texto = Formulario.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If Texto IsNot Nothing Then
                            Textos.Add(Texto.GetValue(Formulario))
                            Formulario.DialogResult = Respuesta
                        ElseIf Dialogo IsNot Nothing Then
                            ' Posted, so that the timer can answer the message boxes the dialog shows.
                            Formulario.BeginInvoke(Dialogo, Formulario)
                        End If
                    End If
                Next
                Atendidos.RemoveAll(Function(f) Not f.Visible)
            End Sub
        Reloj.Start()
        Try
            Accion()
        Finally
            Reloj.Dispose()
            ' Disposed here, since Mono fails when it finalizes a hidden dialog that has an owner.
            Dialogos.ForEach(Sub(f) f.Dispose())
        End Try
        Return Textos
    End Function

End Module
