Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.H0509YS.H0509YS
        End Sub

    End Class

End Namespace
