Public Class FormulasTests

    <Fact>
    Public Sub CalculaUnaFormulaConLasVariablesDelDia()
        Dim Compilador As New C_CompiladorEx
        Compilador.Add("HN", 480)
        Compilador.Add("HX", 30)
        Compilador.Add("PRECIOA", 12.5)
        Dim Valor As Double
        Assert.True(Compilador.CalculaDouble("(HN + HX) / 60 * PRECIOA", Valor))
        Assert.Equal(106.25, Valor)
        ' A leading minus takes only the first operand.
        Assert.True(Compilador.CalculaDouble("-HX + HN", Valor))
        Assert.Equal(450, Valor)
    End Sub

    <Fact>
    Public Sub UnaFormulaQueNoSeLeeEnteraDaError()
        Dim Compilador As New C_CompiladorEx
        Dim Valor As Double = 5
        Assert.False(Compilador.CalculaDouble("2 3", Valor))
        Assert.Equal(0, Valor)
    End Sub

End Class
