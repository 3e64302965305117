Imports System.Reflection

''' <summary>
''' Creates the main form the way the VB application framework does at startup, then checks its
''' title and its five tab captions in order.
''' </summary>
Public Class ArranqueTests

    <Fact>
    Public Sub ElArranqueAbreLaVentanaPrincipalConSusCincoPestanas()
        Dim aplicacion As New Global.obtadex.My.MyApplication
        ' OnCreateMainForm is not public and is what assigns MainForm, so it must run before
        ' MainForm is read.
        GetType(Global.obtadex.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(aplicacion, Nothing)
        Dim principal = CType(GetType(Global.obtadex.My.MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(aplicacion), Form1)
        principal.Show()

        Assert.Equal("Creación de elemento <item>", principal.Text)
        ' Captions are compared element by element, so order matters.
        Assert.Equal({"RSS 2.0", "Google", "Yahoo", "Itunes", "GeoRSS"}, principal.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray)
        principal.Close()
    End Sub

End Class
