Module Program
    Sub Main(ByVal Args() As String)
    End Sub
End Module
