''' <summary>
''' Checks what loading CPmain leaves in place: the main form, the open about window, the tab
''' titles, the load values and the diagram.
''' </summary>
Public Class StartTests
    Inherits OpenForm

    <Fact>
    Public Sub MainWindowLoadsWithResultsDiagramAndAbout()
        Dim app = Global.Calcutiles.My.MyProject.Application
        Dim hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm is not public, so it is invoked by reflection, and it must pick the
        ' same default instance.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.Same(F, app.GetType().GetProperty("MainForm", hidden).GetValue(app))

        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is CPabout)
        Assert.Equal("Punzonamiento", F.TabPage1.Text)
        Assert.Equal("Cuantías", F.TabPage2.Text)
        Assert.Equal(20.0, CDbl(F.Label39.Text))
        Assert.Equal(0.243, CDbl(F.Label48.Text), 9)
        Assert.NotEmpty(F.ToolTip1.GetToolTip(F.Label143))

        Dim bmp = Picture(F.P_Dib)
        ' After load, the diagram's top-left corner is black and its bottom-right corner is white.
        Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(bmp.Width - 1, bmp.Height - 1).ToArgb())
    End Sub

End Class
