' Loads a web page into the wbPublicidad browser control when the form opens. btnWeb sends that
' same control to another page, and btnAceptar closes the form.
Partial Public Class frmPublicidad

    Private Const SW_NORMAL = 1

    Private Sub Publicidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wbPublicidad.Navigate("http://www.panelweb.example/publicidad_panelsuerte.html")
    End Sub

    Private Sub btnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeb.Click
        ' continue to URL
        wbPublicidad.Navigate("http://www.panelweb.example")
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.Close()

    End Sub
End Class
