Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Ser_Kybd.frmMain
        End Sub
    End Class
End Namespace
