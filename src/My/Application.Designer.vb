Option Strict On
Option Explicit On


Namespace My

    'NOTA: este archivo se genera automáticamente; no lo modifique directamente. Para realizar cambios,
    ' o si encuentra errores de compilación en este archivo, vaya al Diseñador de proyectos
    ' (vaya a Propiedades del proyecto o haga doble clic en el nodo My Project en
    ' el Explorador de soluciones) y realice cambios en la pestaña Aplicación.
    '
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        'El programa no tiene menú: el primer argumento (Remitos o Migracion) elige el formulario principal.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Select Case If(Me.CommandLineArgs.Count > 0, Me.CommandLineArgs(0), "")
                Case "Remitos"
                    Me.MainForm = Global.Sistema.Remitos
                Case "Migracion"
                    Me.MainForm = Global.Sistema.Migracion
                Case Else
                    Me.MainForm = Global.Sistema.Presupuestos
            End Select
        End Sub
    End Class
End Namespace
