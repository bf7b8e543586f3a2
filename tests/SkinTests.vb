' Windows Forms runs on one thread at a time here: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Compares form colours with values read straight from the skin file, independently of the
''' skinning control.
''' </summary>
Public Class SkinTests
    ''' <summary>
    ''' The colour that the shipped skin file, beside the test exe, gives under name.
    ''' </summary>
    Private Shared Function SkinColour(ByVal name As String) As Integer
        Dim file As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Styles", "iTunes", "Normalitunes.ini")
        ' First throws if no line starts with name followed by "=". Unlike LoadSkin, nothing here
        ' is trimmed.
        Dim line As String = IO.File.ReadAllLines(file).First(Function(l) l.StartsWith(name + "="))
        ' For "XPCOLOR_3DFACE=#RRGGBB" the substring starts at 15, giving "#RRGGBB". Colours are
        ' compared as ARGB integers because Color equality also compares names.
        Return ColorTranslator.FromHtml(line.Substring(name.Length + 1)).ToArgb()
    End Function

    <Fact>
    Public Sub StartOpensFormDemoInTheSkinsFaceColour()
        Dim shown As Form = Nothing
        Dim backColor As Integer
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       shown = Application.OpenForms(0)
                                       backColor = shown.BackColor.ToArgb()
                                       shown.Close()
                                   End Sub
            timer.Start()
            ' Call lets a method be invoked on a New expression. Run blocks in its message loop,
            ' so the tick inspects and closes the first open form.
            Call New SampleCodeJock.My.MyApplication().Run(New String() {})
        End Using
        Assert.IsType(Of FormDemo)(shown)
        Assert.Equal(SkinColour("XPCOLOR_3DFACE"), backColor)
    End Sub

    <Fact>
    Public Sub ShowingAgainSkinsAgain()
        Using form As New FormDemo
            form.Show()
            ' Overwriting the colour proves that the skin is applied again on every show, not just
            ' the first one.
            form.BackColor = Color.Red
            form.Hide()
            form.Show()
            Assert.Equal(SkinColour("XPCOLOR_3DFACE"), form.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub SelectingATabPageSkinsThatPageOnly()
        Using form As New FormDemo
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage3
            Dim tabColour As Integer = SkinColour("xtpSkinDialogTab")
            For Each page As TabPage In form.TabControl1.TabPages
                ' Only TabPage3 may carry the tab colour. Every other page must differ from it.
                Assert.Equal(page Is form.TabPage3, page.BackColor.ToArgb() = tabColour)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StylesPathIsTheExeFolderThenStyles()
        Using form As New FormDemo
            ' Expects backslashes and a trailing separator on every platform. LoadSkin later
            ' converts the backslashes into the platform's separator.
            Assert.Equal(IO.Path.GetDirectoryName(GetType(SkinTests).Assembly.Location) + "\Styles\", form.StylesPath())
        End Using
    End Sub
End Class
