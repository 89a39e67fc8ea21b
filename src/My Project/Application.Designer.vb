Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ADbasic6.FHauptform
        End Sub

    End Class

End Namespace
