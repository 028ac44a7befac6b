Imports SCIP

Public Class ModClienteTests
    <Fact>
    Public Sub InicializaConLaConfiguracion()
        ' The module's values must be set on first use, and the version reported must equal the
        ' main assembly's version.
        Assert.False(String.IsNullOrEmpty(modCliente.strRutaProyectoGlobal))
        Assert.True(IO.Directory.Exists(modCliente.gblUnidadSistema.TrimEnd("\"c)))
        Assert.Equal(1, modCliente.CodSistema)
        Assert.Equal(GetType(clsGlobal).Assembly.GetName().Version.ToString(), modCliente.gblVersionActualClickOnce)
    End Sub
End Class
