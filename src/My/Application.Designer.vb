Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        ' The licence form is the main form. Form1 and demo use each other's default instances
        ' (demo.Demomu_kontrol, Form1.ShowDialog), so this must be the default instance of demo.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SelriDex.demo
        End Sub
    End Class
End Namespace
