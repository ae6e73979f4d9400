Imports ControlHorarioNet.My

Public Class PrincipalTests

    <Fact>
    Public Sub SinClaveValidaElProgramaQuedaLimitadoA20Usuarios()
        For Each Clave In {"", "clave erronea"}
            NuevaCarpeta()
            MySettings.Default.Key = Clave
            M_variables.MAX_USUARIOS = 1000
            Dim Principal = Arrancar()
            Assert.Equal(20, M_variables.MAX_USUARIOS)
            Assert.EndsWith("(versión limitada a 20 usuarios)", Principal.Text)
            Assert.True(Principal.ArchivoToolStripMenuItem.Enabled)
            Principal.Close()
        Next
    End Sub

    <Fact>
    Public Sub SinCH3LosMenusQuedanDesactivados()
        NuevaCarpeta(ConBaseDeDatos:=False)
        Dim Principal As Form1 = Nothing
        Assert.Single(Mensajes(Sub() Principal = Arrancar()))
        Assert.False(Principal.ArchivoToolStripMenuItem.Enabled)
        Assert.True(Principal.ConfiguraciónToolStripMenuItem1.Enabled)
        Principal.Close()
    End Sub

    <Fact>
    Public Sub ElAccesoCompruebaUsuarioYContraseña()
        NuevaCarpeta()
        Dim Usuarios As New CH2DataSet.Usuarios_sistemaDataTable
        Usuarios.AddUsuarios_sistemaRow("ana", "secreta", 0)
        Call New CH2DataSetTableAdapters.Usuarios_sistemaTableAdapter().Update(Usuarios)
        MySettings.Default.Autentificarse = True
        Dim Principal As Form1 = Nothing
        Dim Textos = Mensajes(Sub() Principal = Arrancar(), Dialogo:=
            Sub(Formulario)
                Dim Acceso As F_password = Formulario
                Acceso.TextBox1.Text = "ana"
                Acceso.TextBox2.Text = "mala"
                Acceso.Button1.PerformClick()
                Acceso.TextBox2.Text = "secreta"
                Acceso.Button1.PerformClick()
            End Sub)
        Assert.Equal({"El usuario o la contraseña no son correctos."}, Textos)
        Assert.Equal("ana", Principal.Usuario)
        Assert.Equal("Restringido", Principal.StatusStrip1.Items(1).Text)
        Principal.Close()
    End Sub

    <Fact>
    Public Sub LosParametrosSeGuardanEnLaConfiguracion()
        NuevaCarpeta()
        Dim Principal = Arrancar()
        Dim Tapado As Boolean
        Mensajes(Sub() Principal.ParámetrosToolStripMenuItem.PerformClick(), Dialogo:=
            Sub(Formulario)
                Dim Parametros As F_parametros = Formulario
                Tapado = Parametros.Label1.Right > Parametros.NumericUpDown1.Left OrElse Parametros.CheckBox3.Right > Parametros.ClientSize.Width
                Parametros.CheckBox2.Checked = False
                Parametros.CheckBox3.Checked = True
                Parametros.NumericUpDown1.Value = 70
                Parametros.Button1.PerformClick()
            End Sub)
        Principal.Close()
        ' Every text and the whole number show.
        Assert.False(Tapado)
        MySettings.Default.Reload()
        Assert.False(MySettings.Default.IsAusencias)
        Assert.True(MySettings.Default.IsHorasReales)
        Assert.Equal(70, MySettings.Default.ListadosColumnas)
        Assert.False(MySettings.Default.Autentificarse)
    End Sub

    <Fact>
    Public Sub UnaClaveErroneaEnAcercaDeNoQuitaElLimite()
        NuevaCarpeta()
        Dim Principal = Arrancar()
        Dim Codigo = ""
        Mensajes(Sub() Principal.AcercaDeToolStripMenuItem.PerformClick(), Dialogo:=
            Sub(Formulario)
                Dim Acercade As F_acercade = Formulario
                Codigo = Acercade.TextBox1.Text
                Acercade.TextBox2.Text = "clave erronea"
                Acercade.Button1.PerformClick()
            End Sub)
        Principal.Close()
        Assert.Equal(M_proteccion.ValidarSHA(""), Codigo)
        Assert.Equal("clave erronea", MySettings.Default.Key)
        Principal = Arrancar()
        Assert.Equal(20, M_variables.MAX_USUARIOS)
        Principal.Close()
    End Sub

    <Fact>
    Public Sub LaNuevaCarpetaDeDatosSeUsaAlReiniciar()
        Dim Otra = IO.Path.Combine(NuevaCarpeta(), "otra")
        IO.Directory.CreateDirectory(Otra)
        Dim Principal = Arrancar()
        Dim Textos = Mensajes(Sub() Principal.DatosToolStripMenuItem.PerformClick(), Dialogo:=
            Sub(Formulario)
                Dim Configuracion As F_configuracion = Formulario
                Configuracion.TextBox1.Text = Otra
                Configuracion.Button2.PerformClick()
            End Sub)
        Assert.Equal({"La nueva carpeta de datos se usará al reiniciar el programa."}, Textos)
        Principal.Close()
        MySettings.Default.Reload()
        Assert.Equal(Otra, MySettings.Default.Carpeta_Datos)
        Assert.Single(Mensajes(Sub() Principal = Arrancar()))
        Assert.False(Principal.ArchivoToolStripMenuItem.Enabled)
        Principal.Close()
    End Sub

    <Fact>
    Public Sub LaOrientacionDeLaPaginaSeGuardaAlAceptar()
        NuevaCarpeta()
        Dim Principal = Arrancar()
        Principal.pageSettings.Landscape = True
        Mensajes(Sub() Principal.ConfigurarImpresoraToolStripMenuItem.PerformClick(), Dialogo:=Sub(Pagina) Pagina.DialogResult = DialogResult.OK)
        Assert.True(MySettings.Default.Pagina)
        Principal.Close()
    End Sub

    <Fact>
    Public Sub SalirCierraElProgramaSinTerminarElProceso()
        NuevaCarpeta()
        Dim Principal = Arrancar()
        Principal.SalirToolStripMenuItem.PerformClick()
        Assert.True(Principal.IsDisposed)
    End Sub

End Class
