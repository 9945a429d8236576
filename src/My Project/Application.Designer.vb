Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.ConnectIt_Configuration.frmConfiguration()
        End Sub
    End Class
End Namespace
