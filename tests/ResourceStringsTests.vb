''' <summary>
''' Finds every static non-public String property of ResourceStrings by reflection and expects
''' exactly 48 of them, each with non-empty text, naming the failing property.
''' </summary>
Public Class ResourceStringsTests
    <Fact>
    Public Sub EveryTextIsThere()
        Dim texts = GetType(Global.Dialogs.ResourceStrings).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(String))
        Assert.Equal(48, texts.Count())
        For Each p In texts
            Assert.False(String.IsNullOrEmpty(CStr(p.GetValue(Nothing))), p.Name)
        Next
    End Sub
End Class
