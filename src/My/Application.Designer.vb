Option Strict On
Option Explicit On

Namespace My

    'NOTE: This file is auto-generated; do not modify it directly.  To make changes,
    ' or if you encounter build errors in this file, go to the Project Designer
    ' (go to Project Properties or double-click the My Project node in
    ' Solution Explorer), and make changes on the Application tab.
    '
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            ' frmLicencia closes itself once it has opened the board, so the program lives on
            ' while any window is open.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        ''' <summary>
        ''' A licensed copy opens the board at once; an unregistered one shows the advert, then the
        ''' licence window, whose "No registrar" opens the board.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Dim cContraseña As New Global.Contraseña.Contraseña
            If cContraseña.ComprobarLicenciaCorrectaFichero Then
                Me.MainForm = New Global.Panel_De_La_Suerte.frmPrincipal(cContraseña)
            Else
                Dim fPublicidad As New Global.Panel_De_La_Suerte.frmPublicidad
                fPublicidad.ShowDialog()
                Me.MainForm = New Global.Panel_De_La_Suerte.frmLicencia(cContraseña, False)
            End If
        End Sub
    End Class
End Namespace
