Public Class ArranqueTests
    Inherits Prueba

    <Fact>
    Public Sub SinLicenciaMuestraPublicidadLicenciaYTableroSinRegistrar()
        Dim fTablero As frmPrincipal = Nothing
        Respuestas.Cuando("frmPublicidad", Sub(f) CType(f, frmPublicidad).btnAceptar.PerformClick()) _
                  .Cuando("frmLicencia", Sub(f) CType(f, frmLicencia).btnNoRegistrar.PerformClick()) _
                  .Caja() _
                  .Cuando("frmPrincipal", Sub(f)
                                              fTablero = CType(f, frmPrincipal)
                                              Assert.True(fTablero.lblRegistro.Visible)
                                              Assert.Equal("90", fTablero.lblTiempoRegistro.Text)
                                              f.Close()
                                          End Sub)

        Global.Panel_De_La_Suerte.My.MyApplication.Main(New String() {})

        Assert.Equal(0, Respuestas.Pendientes)
        Assert.NotNull(fTablero)
        Assert.Equal("El programa no ha sido registrado. Sólo lo podrá usar con características limitadas.", Respuestas.Cajas(0))
    End Sub

End Class
