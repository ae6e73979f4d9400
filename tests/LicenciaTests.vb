Public Class LicenciaTests

    <Fact>
    Public Sub UnaClaveErroneaDevuelveLaIdentificacionDelEquipo()
        Dim Identificacion = Convert.ToBase64String(Text.Encoding.ASCII.GetBytes(Environment.MachineName & " 0"))
        Assert.Equal(Identificacion, M_proteccion.ValidarSHA("clave erronea"))
        Assert.Equal(Identificacion, M_proteccion.ValidarSHA(""))
    End Sub

End Class
