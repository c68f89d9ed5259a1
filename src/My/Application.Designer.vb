Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hesap_makinesi.Form1
        End Sub
    End Class
End Namespace
