Module Utiles

    ' The program's title, read from Label181 in Form1_Load.
    Public tex As String

    ''' <summary>
    ''' The number in a box's or combo's text. A decimal comma is read as a point;
    ''' empty or half-typed text gives 0.
    ''' </summary>
    Public Function nval(ByVal x As Object) As Double
        Return Val(Replace(CStr(x), ",", "."))
    End Function

End Module
