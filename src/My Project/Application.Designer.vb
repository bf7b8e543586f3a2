Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SampleCodeJock.FormDemo
        End Sub
    End Class
End Namespace
