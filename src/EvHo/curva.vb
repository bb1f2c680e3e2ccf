' Declares the curve function kinds, numbered 0 to 3 and 10 to 11.
Namespace EvHo
Public NotInheritable Class curva

    Public Enum funcion
        [Step] = 0
        Zigzag = 1
        lin_0_1 = 2
        lin_1_0 = 3

        LogNegDecay = 10
        LogOpenEnd = 11
    End Enum

End Class
End Namespace
