Imports System.Drawing
Imports System.Globalization
Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub EveryBitmapIsThere()
        ' Nothing makes each resource lookup use the current UI culture, while de-DE also probes
        ' German resources before falling back to the neutral ones.
        For Each culture In {Nothing, New CultureInfo("de-DE")}
            My.Resources.Culture = culture
            Dim bitmaps As Bitmap() = {My.Resources.IXVIVAN, My.Resources.IXVIVAN_logo, My.Resources.IXVIVAN_logo40,
                My.Resources.IXVIVAN1, My.Resources.IXVIVAN2, My.Resources.DVB, My.Resources.NotAus, My.Resources.NotAus1,
                My.Resources.SnippingTool_exe_01_09, My.Resources.WHN, My.Resources.Zeit1}
            Assert.All(bitmaps, Sub(b) Assert.NotNull(b))
        Next
        ' Culture is shared static state, so it is reset to let later lookups use the current UI
        ' culture again.
        My.Resources.Culture = Nothing
    End Sub
End Class
