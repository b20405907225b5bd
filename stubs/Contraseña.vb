' Stand-in for the licence. It knows no key and accepts none: no entry of three boxes of three
' characters matches LicenciaPrograma, and ComprobarLicenciaCorrectaFichero is always False, so
' the copy stays unregistered.
Namespace Contraseña

    Public Class Contraseña

        Public Function ComprobarLicenciaCorrectaFichero() As Boolean
            Return False
        End Function

        Public Function LicenciaPrograma() As String
            Return ""
        End Function

        Public Sub CrearFicheroContraseña(ByVal licencia As String)
            IO.File.WriteAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "licencia.lic"), licencia)
        End Sub

    End Class

End Namespace
