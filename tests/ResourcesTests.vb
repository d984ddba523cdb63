Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EveryTextAndPictureLoadsFromTheEmbeddedResources()
        ' The generated resource properties are static and found only with NonPublic. Each string
        ' property must load non-empty, and its name is the failure message.
        For Each p In GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            If p.PropertyType Is GetType(String) Then Assert.False(String.IsNullOrEmpty(CStr(p.GetValue(Nothing))), p.Name)
        Next
        Assert.Equal("Артистичний – дослідницький – конвенційний", My.Resources.ADK)
        Assert.Equal("Реалістичний – артистичний", My.Resources.RA)
        ' Matching sizes show the pictures decode from the embedded data.
        Assert.Equal(New Drawing.Size(16, 16), My.Resources.help.Size)
        Assert.Equal(New Drawing.Size(32, 32), My.Resources.icon1.Size)
    End Sub
End Class
