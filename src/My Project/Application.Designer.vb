Namespace My

    ' The program's start: the compiler's Sub Main runs My.Application, which opens this main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LaminatedBowls.LaminatedBowlsForm
        End Sub

    End Class

End Namespace
