''' <summary>
''' Checks through reflection that each System.Drawing property of the resources class returns a
''' value of its declared type.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryPropertyReturnsItsImage()
        ' Passing True makes a missing class throw instead of returning Nothing.
        Dim resources = GetType(Rule_Activation).Assembly.GetType("Verbot_Knowledgebase_Editor.My.Resources.Resources", True)
        Dim images = resources.GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType.Namespace = "System.Drawing").ToList()
        Assert.Equal(172, images.Count)
        For Each image In images
            Assert.IsType(image.PropertyType, image.GetValue(Nothing))
        Next
    End Sub

End Class
