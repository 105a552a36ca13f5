Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.plukscan2011.frmmain
        End Sub

    End Class

End Namespace
