Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Widerstand.frmWiderstand
        End Sub

        ' Mono draws no text on 003's bordered warning labels with TextRenderer, so use GDI+.
        Protected Overloads Shared ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
