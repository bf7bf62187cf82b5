Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ModernUI_VBNET.Form1
        End Sub
    End Class
End Namespace
