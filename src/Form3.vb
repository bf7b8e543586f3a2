''' <summary>
''' A plain window whose caption is set to Form3 when it is built.
''' </summary>
Public Class Form3
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        Me.Text = "Form3"
    End Sub
End Class
