' Stand-in for the Windows-only ActiveX skinning control (a renderer that no registry serves):
' only the members that FormDemo calls. It reads a skin's ini file of NAME=#RRGGBB lines and
' paints windows with those colours.
Namespace AxXtremeSkinFramework
    Public Class AxSkinFramework
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly Skin As New Dictionary(Of String, String)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Reads the skin file path + iniFileName; backslashes in them are folder separators.
        ''' </summary>
        Public Function LoadSkin(ByVal path As String, ByVal iniFileName As String) As Boolean
            Dim file As String = (path + iniFileName).Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(file) Then Return False
            Skin.Clear()
            For Each line As String In IO.File.ReadAllLines(file)
                Dim parts() As String = line.Split("="c)
                If parts.Length = 2 Then Skin(parts(0).Trim()) = parts(1).Trim()
            Next
            Return True
        End Function

        Public Function GetColor(ByVal index As XtremeSkinFramework.XTPColorManagerColor) As System.Drawing.Color
            If Not Skin.ContainsKey(index.ToString()) Then Return System.Drawing.SystemColors.Control
            Return System.Drawing.ColorTranslator.FromHtml(Skin(index.ToString()))
        End Function

        Public Sub ApplyWindow(ByVal hWnd As Integer)
            WindowOf(hWnd).BackColor = GetColor(XtremeSkinFramework.XTPColorManagerColor.XPCOLOR_3DFACE)
        End Sub

        Public Sub EnableThemeDialogTexture(ByVal hWnd As Integer, ByVal style As XtremeSkinFramework.SKINDIALOGSTYLE)
            If Skin.ContainsKey(style.ToString()) Then
                WindowOf(hWnd).BackColor = System.Drawing.ColorTranslator.FromHtml(Skin(style.ToString()))
            End If
        End Sub

        Private Shared Function WindowOf(ByVal hWnd As Integer) As System.Windows.Forms.Control
            Return System.Windows.Forms.Control.FromHandle(New IntPtr(hWnd))
        End Function
    End Class
End Namespace
