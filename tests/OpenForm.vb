<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets CPmain as the program makes it: My.Forms' default instance, shown so that
''' Form1_Load runs. Every open form is closed after the test.
''' </summary>
Public MustInherit Class OpenForm
    Implements IDisposable

    Protected ReadOnly F As CPmain

    Protected Sub New()
        F = Global.Calcutiles.My.MyProject.Forms.CPmain
        F.Show()
        Application.DoEvents()
    End Sub

    Protected Shared Function Picture(ByVal c As Control) As Bitmap
        Dim bmp As New Bitmap(c.Width, c.Height)
        c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
        Return bmp
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        F.Dispose()
    End Sub

End Class
