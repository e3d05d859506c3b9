Imports System.Drawing
Imports System.Text.RegularExpressions

Public Class StartupTests

    ''' <summary>
    ''' Counts the flushes that System.Diagnostics.Trace passes on to its listeners.
    ''' </summary>
    Private Class FlushCounter
        Inherits TraceListener
        ''' <summary>
        ''' Only the flushes count here, so Write and WriteLine ignore their text.
        ''' </summary>
        Public Flushes As Integer
        Public Overrides Sub Write(ByVal iMessage As String)
        End Sub
        Public Overrides Sub WriteLine(ByVal iMessage As String)
        End Sub
        Public Overrides Sub Flush()
            Flushes += 1
        End Sub
    End Class

    <Fact>
    Public Sub FirstUseCreatesTheHiddenFormAndReadsThePlatform()
        Assert.Equal(PlatformID.Unix, Environment.OSVersion.Platform)
        ' On this Unix platform OSVersion reads as PRE95 and both Unicode flags are off.
        Assert.Equal(BExGlobal.EnumOSVersion.PRE95, BExGlobal.OSVersion)
        ' The first use of BExGlobal has already created the default instance of the form.
        Assert.NotNull(frmHtmlMessage.DefInstance)
        Assert.False(BExGlobal.IsUnicodePlatform)
        Assert.False(BExGlobal.IsFullUnicodePlatform)
    End Sub

    <Fact>
    Public Sub DisposeCleansUp()
        Dim lCounter As New FlushCounter
        ' The listener is added only around Dispose and removed in Finally, so exactly the flushes
        ' that Dispose causes are counted.
        System.Diagnostics.Trace.Listeners.Add(lCounter)
        Try
            Call New BExGlobal().Dispose()
        Finally
            System.Diagnostics.Trace.Listeners.Remove(lCounter)
        End Try
        Assert.Equal(1, lCounter.Flushes)
    End Sub

    <Fact>
    Public Sub SAPColorIsMagentaForEveryColor()
        For Each lColor As BExGlobal.RBtColor In [Enum].GetValues(GetType(BExGlobal.RBtColor))
            ' SAPColor gives &HFF00FF for every value of RBtColor.
            Assert.Equal(&HFF00FF, BExGlobal.SAPColor(lColor))
        Next
    End Sub

    <Fact>
    Public Sub FixedLengthStringsPadAndCut()
        Dim lString As New BExGlobal.FixedLengthString(5)
        ' A new string holds five spaces; shorter values are padded on the right and longer ones
        ' cut to five characters.
        Assert.Equal("     ", lString.Value)
        lString.Value = "abc"
        Assert.Equal("abc  ", lString.Value)
        lString.Value = "abcdefg"
        Assert.Equal("abcde", lString.Value)
    End Sub

    <Fact>
    Public Sub TwipsAndPixelsConvertAtTheDisplayDpi()
        Dim lDpiX As Single
        Using lForm As New Windows.Forms.Form, lGraphics As Graphics = lForm.CreateGraphics
            lDpiX = lGraphics.DpiX
        End Using
        ' There are 1440 twips per inch: at 96 dpi a pixel is 15 twips and 1440 twips are 96
        ' pixels, checked to three decimals.
        Assert.Equal(1440 / lDpiX, HandlePixel.TwipsPerPixelX, 3)
        Assert.Equal(lDpiX, HandlePixel.TwipsToPixelsX(1440), 3)
        Assert.Equal(1440, HandlePixel.PixelsToTwipsX(lDpiX), 3)
        ' Ten pixels survive the round trip through twips along Y.
        Assert.Equal(10, HandlePixel.TwipsToPixelsY(HandlePixel.PixelsToTwipsY(10)), 3)
    End Sub

    <Fact>
    Public Sub Guid25IdsAreDistinctBase36Numbers()
        Dim lIds As New HashSet(Of String)
        For lCount As Integer = 1 To 500
            Dim lId As String = BExGUID.GetGuid25
            ' Each id has 25 base-36 digits, the first only 0 to F, and all 500 are distinct.
            Assert.Matches("^[0-9A-F][0-9A-Z]{24}$", lId)
            Assert.True(lIds.Add(lId))
        Next
    End Sub

    <Fact>
    Public Sub TheAssemblyCarriesItsVersionConstants()
        Dim lAssembly As Reflection.Assembly = GetType(BExGlobal).Assembly
        Dim lVersion As String = AssemblyInfoConstants.AssemblyVersion & AssemblyInfoConstants.AssemblyRevision
        ' The assembly version is AssemblyVersion followed by AssemblyRevision, and the file
        ' version uses AssemblyFileVersion with the same revision.
        Assert.Equal(New Version(lVersion), lAssembly.GetName.Version)
        Assert.Equal(AssemblyInfoConstants.AssemblyFileVersion & AssemblyInfoConstants.AssemblyRevision, FileVersionInfo.GetVersionInfo(lAssembly.Location).FileVersion)
    End Sub

End Class
