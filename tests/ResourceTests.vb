Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class ResourceTests

    <Theory>
    <InlineData("")>
    <InlineData("zh-CN")>
    Public Sub EveryImageAndFontComesBack(cultureName As String)
        ' Each Byte() resource is expected to equal this file's bytes, read from the test output
        ' directory.
        Dim font As Byte() = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "placeholder-font.bin"))
        ' An empty name sets Culture to Nothing, so lookups fall back to the current UI culture;
        ' "zh-CN" runs the same checks through that culture.
        My.Resources.Resource1.Culture = If(cultureName = "", Nothing, New CultureInfo(cultureName))
        Try
            Dim images = 0, fonts = 0
            ' Resources are found by reflection as static non-public properties, so the counts
            ' below fail if any are added or removed.
            For Each p In GetType(My.Resources.Resource1).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
                If p.PropertyType Is GetType(Bitmap) Then
                    Assert.IsType(Of Bitmap)(p.GetValue(Nothing))
                    images += 1
                ElseIf p.PropertyType Is GetType(Byte()) Then
                    Assert.Equal(font, CType(p.GetValue(Nothing), Byte()))
                    fonts += 1
                End If
            Next
            Assert.Equal(59, images)
            Assert.Equal(7, fonts)
        Finally
            ' Culture is shared static state, so it is reset even when an assertion fails.
            My.Resources.Resource1.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub MyResourcesFindsItsResourceSet()
        ' With tryParents False, this returns Nothing unless the invariant resource set can be
        ' loaded directly.
        Assert.NotNull(My.Resources.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
    End Sub
End Class
