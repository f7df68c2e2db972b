Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SynoLio.frmOrder
        End Sub
    End Class
End Namespace
