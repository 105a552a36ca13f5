Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            ' Mono measures text for the newer rendering shorter than it draws it, which hides the
            ' text of sized labels such as the barcode sheet's title; its GDI+ rendering fits.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(True)
            Me.MainForm = Global.plukscan2011.frmmain
        End Sub

    End Class

End Namespace
