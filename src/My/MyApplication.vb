Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Runs at startup to pick the form the application shows first.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.procedues6.frmProcedures6
        End Sub
    End Class
End Namespace
