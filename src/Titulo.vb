' STAND-IN: dc would decode the hidden title stored in Label181. This stand-in decodes nothing and
' leaves the text as it is.
Module Titulo

    Public Sub dc(ByRef texto As String)
    End Sub

End Module
