Public Class ProveedorTests

    <Fact>
    Public Sub SinCH3EnLaCarpetaDeDatosElProveedorNoArranca()
        NuevaCarpeta(ConBaseDeDatos:=False)
        Dim Resultado As Boolean = True
        Dim Textos = Mensajes(Sub() Resultado = Provider.IniciarProveedor())
        Assert.False(Resultado)
        Assert.Single(Textos)
    End Sub

End Class
