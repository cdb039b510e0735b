Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.fertilizer_calc.all_forms
        End Sub
    End Class
End Namespace
