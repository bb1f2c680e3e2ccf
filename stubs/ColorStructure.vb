' Stand-in for the outside library Crisis.Graph2, which can't be had: the program only names the type.
Namespace Crisis.Graph2
    Public Class ColorStructure
    End Class
End Namespace
