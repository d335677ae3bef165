Imports System.Reflection
Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub EveryResourceGivesANonEmptyObjectOfItsType()
        ' Reflection reads the non-public shared properties of the resources class, leaving out
        ' ResourceManager and Culture, which are not resources.
        Dim read = GetType(Global._500_Rummy.My.Resources.Resources).
            GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.Name <> "ResourceManager" AndAlso p.Name <> "Culture").ToList()
        Assert.Equal(56, read.Where(Function(p) p.PropertyType Is GetType(Drawing.Bitmap)).Count())
        Assert.Equal(8, read.Where(Function(p) p.PropertyType Is GetType(IO.UnmanagedMemoryStream)).Count())
        ' With 56 bitmaps and 8 streams among 65 properties, one property is of some other type,
        ' and the loop's last branch casts it to String.
        Assert.Equal(65, read.Count)
        For Each resource In read
            Dim value = resource.GetValue(Nothing)
            ' IsInstanceOfType is false for Nothing, so a missing resource fails here and names
            ' itself.
            Assert.True(resource.PropertyType.IsInstanceOfType(value), resource.Name)
            If TypeOf value Is Drawing.Bitmap Then
                Assert.True(DirectCast(value, Drawing.Bitmap).Width > 0, resource.Name)
            ElseIf TypeOf value Is IO.Stream Then
                Assert.True(DirectCast(value, IO.Stream).Length > 0, resource.Name)
            Else
                Assert.False(String.IsNullOrWhiteSpace(DirectCast(value, String)), resource.Name)
            End If
        Next
    End Sub
End Class
