Namespace Global.CajaTexto

    ''' <summary>
    ''' The program's message boxes, all under the title "Atención" unless another is given.
    ''' </summary>
    Public Class CajaTexto

        Public Sub MsgBoxInformacion(ByVal cTexto As String)
            MsgBox(cTexto, MsgBoxStyle.Information, "Atención")
        End Sub

        Public Sub MsgBoxExclamacion(ByVal cTexto As String)
            MsgBox(cTexto, MsgBoxStyle.Exclamation, "Atención")
        End Sub

        ''' <summary>
        ''' Returns vbYes or vbNo.
        ''' </summary>
        Public Function MsgBoxConRespuestaSiNo(ByVal cTexto As String, Optional ByVal cTitulo As String = "Atención") As MsgBoxResult
            Return MsgBox(cTexto, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, cTitulo)
        End Function

    End Class

End Namespace
