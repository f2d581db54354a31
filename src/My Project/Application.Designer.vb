Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Topo.frmTopographicalSearch
        End Sub
    End Class
End Namespace
