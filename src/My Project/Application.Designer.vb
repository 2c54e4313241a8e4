'------------------------------------------------------------------------------
' My.Application: the program starts with frmTest as its main form.
'------------------------------------------------------------------------------

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.形状記憶脳筋.frmTest
        End Sub
    End Class
End Namespace
