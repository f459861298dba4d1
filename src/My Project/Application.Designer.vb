Namespace My

    ''' <summary>
    ''' The Visual Basic application framework starts the program through this class; the compiler
    ''' supplies Sub Main. Form_Main is the main form, and the program ends when it closes.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Form_Main
        End Sub

    End Class

End Namespace
