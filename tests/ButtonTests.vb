''' <summary>
''' Checks that each FormDemo button opens the right dialog and that the form uses its own context
''' menu. DialogOpenedBy shows a FormDemo, starts a 100 ms Windows Forms timer, then clicks a
''' button. Ticks run on the UI thread through whatever message loop is pumping, so they can find
''' and close a dialog that is shown during PerformClick.
''' </summary>
Public Class ButtonTests
    ''' <summary>
    ''' Clicks the button of a shown FormDemo; a timer closes the dialog that opens, which is returned.
    ''' </summary>
    Private Shared Function DialogOpenedBy(ByVal button As Func(Of FormDemo, Button)) As Form
        Dim opened As Form = Nothing
        Using form As New FormDemo, timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           ' When several other forms are open, the last one
                                           ' listed wins. If none is open yet, opened stays
                                           ' Nothing and the timer keeps ticking.
                                           If open IsNot form Then opened = open
                                       Next
                                       ' If the click opens nothing, Using disposes the timer and
                                       ' Nothing is returned, so the caller's assertions fail.
                                       If opened IsNot Nothing Then
                                           timer.Stop()
                                           opened.Close()
                                       End If
                                   End Sub
            form.Show()
            timer.Start()
            ' PerformClick returns once the tick has closed the dialog it opened.
            button(form).PerformClick()
        End Using
        Return opened
    End Function

    <Fact>
    Public Sub MessageShowsTheMessageBox()
        Dim box As Form = DialogOpenedBy(Function(f) f.Button1)
        ' Reads private instance fields by reflection. A misnamed field makes GetField return
        ' Nothing, so the GetValue call throws.
        Dim field = Function(name As String) box.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
        Assert.Equal("Hi", box.Text)
        Assert.Equal("Message on a different thread. Check my theme.", field("msgbox_text"))
        Assert.Equal(New String() {"Yes", "No", "Cancel"}, box.Controls.OfType(Of Button).Select(Function(b) b.Text).ToArray())
        ' The focused button must be Cancel, the last of the three.
        Assert.Equal("Cancel", box.ActiveControl.Text)
        Assert.Same(SystemIcons.Error, field("icon_image"))
    End Sub

    <Fact>
    Public Sub FileDialogShowsAnOpenFileDialog()
        Assert.Equal("Open", DialogOpenedBy(Function(f) f.Button2).Text)
    End Sub

    <Fact>
    Public Sub FontDialogShowsAFontDialog()
        Assert.Equal("Font", DialogOpenedBy(Function(f) f.Button3).Text)
    End Sub

    <Fact>
    Public Sub ColorDialogShowsAColourDialog()
        Assert.Equal("Color", DialogOpenedBy(Function(f) f.Button4).Text)
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsAPrintPreviewDialog()
        Assert.IsType(Of PrintPreviewDialog)(DialogOpenedBy(Function(f) f.Button5))
    End Sub

    <Fact>
    Public Sub ChildWindowShowsForm3()
        Assert.IsType(Of Form3)(DialogOpenedBy(Function(f) f.Button6))
    End Sub

    <Fact>
    Public Sub RightClickMenuIsTheFormsContextMenu()
        Using form As New FormDemo
            form.Show()
            Assert.Same(form.ContextMenu1, form.ContextMenu)
        End Using
    End Sub
End Class
