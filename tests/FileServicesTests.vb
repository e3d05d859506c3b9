''' <summary>
''' Each test works under a root folder of its own, set as CurrentRootFN, and deletes it again.
''' </summary>
Public Class FileServicesTests
    Implements IDisposable

    ''' <summary>
    ''' The "N" format gives 32 hex digits with no dashes, and xUnit builds a new instance for each
    ''' test, so every test gets a folder no other test uses.
    ''' </summary>
    Private ReadOnly mFolder As String = Path.Combine(Path.GetTempPath, "FileServicesTests." & Guid.NewGuid.ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(mFolder)
        ' CurrentRootFN is shared by the whole process, so it is set again for each test; Dispose
        ' does not restore it.
        BExFileServices.CurrentRootFN = mFolder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(mFolder, True)
    End Sub

    Private Function Full(ByVal iName As String) As String
        ' Full joins with "/" so that its result can go straight to the File and Directory
        ' methods, while the tests give BExFileServices its own backslash names.
        Return mFolder & "/" & iName
    End Function

    Private Shared Sub WriteFile(ByVal iFullName As String, ByVal ParamArray iBytes() As Byte)
        ' The parent folders are created first so nested names such as "list/sub/b.txt" work;
        ' ParamArray lets callers list the bytes inline.
        Directory.CreateDirectory(Path.GetDirectoryName(iFullName))
        File.WriteAllBytes(iFullName, iBytes)
    End Sub

    <Fact>
    Public Sub RootEndsInOneBackslash()
        ' The setter stores the root with one trailing backslash, and a trailing "/" is replaced
        ' rather than kept beside it.
        Assert.Equal(mFolder & "\", BExFileServices.CurrentRootFN)
        BExFileServices.CurrentRootFN = mFolder & "/"
        Assert.Equal(mFolder & "\", BExFileServices.CurrentRootFN)
    End Sub

    <Fact>
    Public Sub RootRelativeFilesAreWrittenAndRead()
        BExFileServices.StringToFile("sub\text.txt", "hello")
        BExFileServices.AppendStringToFile("sub\text.txt", " world")
        Assert.Equal("hello world", BExFileServices.FileToString("sub\text.txt"))
        ' The backslash name written through BExFileServices and the "/" path built by Full reach
        ' the same file.
        Assert.Equal("hello world", File.ReadAllText(Full("sub/text.txt")))
        Assert.True(BExFileServices.FileExists("sub\text.txt"))
        ' FileLength counts the 11 bytes of "hello world".
        Assert.Equal(11, BExFileServices.FileLength("sub\text.txt"))
        ' ByteArrToString writes the array to the named file, as the read-back below shows.
        BExFileServices.ByteArrToString("bytes\data.bin", {0, 200, 255})
        Assert.Equal(New Byte() {0, 200, 255}, BExFileServices.FileToByteArr("bytes\data.bin"))
        ' While another stream holds the file open for reading, FileToByteArr can still read it.
        Using lHolder As FileStream = File.OpenRead(Full("bytes/data.bin"))
            Assert.Equal(New Byte() {0, 200, 255}, BExFileServices.FileToByteArr("bytes\data.bin"))
        End Using
        BExFileServices.DiscardFileSafe("sub\text.txt")
        Assert.False(BExFileServices.FileExists("sub\text.txt"))
        ' Discarding a file whose folder does not exist raises nothing.
        BExFileServices.DiscardFileSafe("missing\text.txt")
    End Sub

    <Fact>
    Public Sub NamesResolveAgainstTheRootOrAnUrn()
        Dim lRoot As String = BExFileServices.CurrentRootFN
        ' ResolveFilename puts the root in front of a relative name, and UnResolveFilename removes
        ' it again; a name outside the root comes back unchanged.
        Assert.Equal(lRoot & "a\b.txt", BExFileServices.ResolveFilename("a\b.txt"))
        Assert.Equal("a\b.txt", BExFileServices.UnResolveFilename(lRoot & "a\b.txt"))
        Assert.Equal("/elsewhere/b.txt", BExFileServices.UnResolveFilename("/elsewhere/b.txt"))
        ' ResolveFilenameSafe leaves drive-letter and UNC paths as they are and adds the root only
        ' to relative names.
        Assert.Equal("C:\x\b.txt", BExFileServices.ResolveFilenameSafe("C:\x\b.txt"))
        Assert.Equal("\\server\share\b.txt", BExFileServices.ResolveFilenameSafe("\\server\share\b.txt"))
        Assert.Equal(lRoot & "b.txt", BExFileServices.ResolveFilenameSafe("b.txt"))
        ' BExURNs is a shared map from prefix to folder, so the entry is removed in Finally to
        ' keep it away from other tests.
        BExFileServices.BExURNs("tst://") = "/urn/folder/"
        Try
            Assert.True(BExFileServices.IsBWURN("tst://a.gif"))
            Assert.False(BExFileServices.IsBWURN("other://a.gif"))
            ' The prefix is swapped for its folder, whose trailing "/" separates it from the rest;
            ' ResolveFilename does the same instead of adding the root, and StripBWURN only drops
            ' the prefix.
            Assert.Equal("/urn/folder/a.gif", BExFileServices.ResolveBWURN("tst://a.gif"))
            Assert.Equal("/urn/folder/a.gif", BExFileServices.ResolveFilename("tst://a.gif"))
            Assert.Equal("a.gif", BExFileServices.StripBWURN("tst://a.gif"))
        Finally
            BExFileServices.BExURNs.Remove("tst://")
        End Try
    End Sub

    <Fact>
    Public Sub GeneratedNamesCountUp()
        Dim lFirst As String = BExFileServices.GetTempFileName
        ' Temp names have the form "temp\tmp<n>.dat", so the digits start after the 8 characters
        ' of "temp\tmp" and number length minus 12: for "temp\tmp12.dat" (14 characters) this
        ' takes 2 digits from index 8, giving 12, and the next call must give 13.
        Dim lNumber As Integer = CInt(lFirst.Substring("temp\tmp".Length, lFirst.Length - "temp\tmp.dat".Length))
        Assert.Equal("temp\tmp" & (lNumber + 1) & ".dat", BExFileServices.GetTempFileName)
        ' GetTempFileName also creates the temp folder under the root.
        Assert.True(Directory.Exists(Full("temp")))
        Dim lScratch As String = BExFileServices.GetScratchFilename(".xml")
        ' Scratch and session names use "/" and three-digit numbers.
        Assert.Matches("^scratch/scratch\d{3}\.xml$", lScratch)
        Assert.Matches("^scratch/session_\d{3}\.xml$", BExFileServices.GetSessionFilename(".xml"))
        ' After the counter is set to 4 the next directory is numbered 005, so the counter is
        ' raised before it is formatted.
        BExFileServices.SetUniqueTraceDirNumber(4)
        Assert.Equal("trace/trc_005\", BExFileServices.GetUniqueTraceDir)
        ' With a path argument only its last part "run" is appended, "x/" is dropped, and the
        ' separators become backslashes.
        Assert.Equal("trace\trc_006run\", BExFileServices.GetUniqueTraceDir("x/run"))
        Dim lTraceKey As String = BExFileServices.GetTraceKey
        Assert.Matches("^trace\\trc_\d{3}\.html$", lTraceKey)
        ' "trace\trc_" has 10 characters, so the three digits sit at index 10, and each call
        ' raises them by one.
        Assert.Equal(CInt(lTraceKey.Substring(10, 3)) + 1, CInt(BExFileServices.GetTraceKey.Substring(10, 3)))
        Dim lTempKey As String = BExFileServices.GetTempKey("_a")
        Assert.Matches("^temp/tmp_\d{3}_a\.xhtml$", lTempKey)
        ' "temp/tmp_" has 9 characters; the suffix goes before ".xhtml", and a call without a
        ' suffix still counts on from the same number.
        Assert.Equal(CInt(lTempKey.Substring(9, 3)) + 1, CInt(BExFileServices.GetTempKey.Substring(9, 3)))
    End Sub

    <Fact>
    Public Sub NamesAreTakenApart()
        ' ExtractPath ends the folder with a backslash even when the name used "/", and gives an
        ' empty string for a name without a folder.
        Assert.Equal("a\", BExFileServices.ExtractPath("a/b.txt"))
        Assert.Equal("", BExFileServices.ExtractPath("b.txt"))
        Assert.Equal("b.txt", BExFileServices.ExtractFile("a/b.txt"))
        Assert.Equal("b.txt", BExFileServices.ExtractFileName("a\b.txt"))
        ' Only the last extension is dropped.
        Assert.Equal("report.tar", BExFileServices.ExtractFileNameWithoutExtension("x/report.tar.gz"))
        ' ForceExtension adds or replaces the last extension and takes the extension with or
        ' without its dot.
        Assert.Equal("a.txt", BExFileServices.ForceExtension("a", "txt"))
        Assert.Equal("a.txt", BExFileServices.ForceExtension("a.b", ".txt"))
        ' A dot in a folder name does not count as an extension, and the "/" becomes a backslash.
        Assert.Equal("dir.v1\file.txt", BExFileServices.ForceExtension("dir.v1/file", "txt"))
        ' A name that starts with a dot is left unchanged.
        Assert.Equal(".cfg", BExFileServices.ForceExtension(".cfg", "txt"))
        Assert.Equal("C:\a", BExFileServices.RemoveTrailingSlash("C:/a/"))
        Assert.Equal("C:/a b.txt", BExFileServices.FullFNURLtoFullFN("file:///C:/a%20b.txt"))
        Assert.Equal("file://C:\a%20b.txt", BExFileServices.FileNameToURLFn("C:\a b.txt"))
        ' The byte order mark is dropped and the declared encoding is rewritten to utf-8.
        Assert.Equal("<?xml encoding=""utf-8""?>", BExFileServices.ForceUTF8EncodingDeclarationinXML(ChrW(65279) & "<?xml encoding=""utf-16""?>"))
        Assert.Equal("text", BExFileServices.StripBOM(ChrW(65279) & "text"))
    End Sub

    <Fact>
    Public Sub GetFilesListsFoldersToALimitedDepth()
        WriteFile(Full("list/a.txt"), 1)
        WriteFile(Full("list/sub/b.txt"), 2)
        ' Without the third argument only the top folder is searched; with True subfolders count
        ' too, and a missing folder gives an empty result.
        Assert.Equal(1, BExDirectoryServices.GetFiles(Full("list"), "*.txt").Count)
        Assert.Equal(2, BExDirectoryServices.GetFiles(Full("list"), "*.txt", True).Count)
        Assert.Empty(BExDirectoryServices.GetFiles(Full("missing"), "*.txt"))
        Dim lDeep As String = Full("deep")
        ' The loop runs cDirLevelLimit + 2 times, so the chain is deeper than the limit;
        ' Assert.Throws needs exactly the type Exception, not a subclass.
        For lLevel As Integer = 0 To BExDirectoryServices.cDirLevelLimit + 1
            lDeep = lDeep & "/d"
        Next
        Directory.CreateDirectory(lDeep)
        Assert.Throws(Of Exception)(Function() BExDirectoryServices.GetFiles(Full("deep"), "*", True))
    End Sub

    <Fact>
    Public Sub FoldersAreSynchronizedAndCompared()
        WriteFile(Full("from/a.txt"), 1, 2)
        WriteFile(Full("from/sub/b.txt"), 3)
        ' With True the subfolder is copied too.
        BExFileServices.SynchronizeDirectoriesFN(Full("from/"), Full("to/"), True)
        Assert.Equal(New Byte() {3}, File.ReadAllBytes(Full("to/sub/b.txt")))
        ' Equal folders give 0, and one file with different content gives 2.
        Assert.Equal(0, BExFileServices.CompareDirectores(Full("from/"), Full("to/"), True))
        WriteFile(Full("to/sub/b.txt"), 4)
        Assert.Equal(2, BExFileServices.CompareDirectores(Full("from/"), Full("to/"), True))
    End Sub

    <Fact>
    Public Sub CompareFilesComparesBytes()
        WriteFile(Full("c/one"), &HC3, &HA9, 1)
        WriteFile(Full("c/same"), &HC3, &HA9, 1)
        WriteFile(Full("c/longer"), &HC3, &HA9, 1, 1)
        WriteFile(Full("c/other"), &HC3, &HA9, 2)
        WriteFile(Full("c/tail"), 1, &HE2)
        WriteFile(Full("c/othertail"), 1, &HE3)
        ' CompareFiles gives 0 for equal bytes, 1 for different lengths, 2 for a differing byte at
        ' the same length and -1 for a missing file.
        Assert.Equal(0, BExFileServices.CompareFiles(Full("c/one"), Full("c/same")))
        Assert.Equal(1, BExFileServices.CompareFiles(Full("c/one"), Full("c/longer")))
        Assert.Equal(2, BExFileServices.CompareFiles(Full("c/one"), Full("c/other")))
        ' These two files differ only in a final byte above &H7F, and they still count as
        ' different.
        Assert.Equal(2, BExFileServices.CompareFiles(Full("c/tail"), Full("c/othertail")))
        Assert.Equal(-1, BExFileServices.CompareFiles(Full("c/one"), Full("c/missing")))
    End Sub

    <Fact>
    Public Sub ForcedRemovalDeletesFilesAndFolders()
        WriteFile(Full("clean/a.txt"), 1)
        WriteFile(Full("clean/sub/b.txt"), 2)
        ' With True the files in subfolders are deleted too, but the folders stay.
        BExFileServices.CleanDirForcedFN(Full("clean/"), True)
        Assert.Empty(Directory.GetFiles(Full("clean"), "*", SearchOption.AllDirectories))
        Assert.True(Directory.Exists(Full("clean/sub")))
        WriteFile(Full("clean/sub/b.txt"), 2)
        BExFileServices.RemoveDirForcedFN(Full("clean/"))
        Assert.False(Directory.Exists(Full("clean")))
        WriteFile(Full("readonly.txt"), 1)
        File.SetAttributes(Full("readonly.txt"), FileAttributes.ReadOnly)
        ' RemoveFileForcedFN deletes a file even when it is marked read-only.
        BExFileServices.RemoveFileForcedFN(Full("readonly.txt"))
        Assert.False(File.Exists(Full("readonly.txt")))
    End Sub

    <Fact>
    Public Sub AMissingFileIsReloadedFromTheRetrieveFolder()
        ' Retrievedirs is shared, so it is saved here and restored in Finally.
        Dim lRetrievedirs As String() = BExFileServices.Retrievedirs
        WriteFile(Full("stable/reload/sub/r.txt"), AscW("r"c))
        ' The root now points at a folder that does not exist, so the reader can only get the file
        ' from the retrieve folder, which holds it at the same relative path.
        BExFileServices.CurrentRootFN = Full("root")
        BExFileServices.Retrievedirs = {Full("stable/")}
        Try
            Using lReader As TextReader = BExFileServices.GetTextReader("reload\sub\r.txt")
                Assert.Equal("r", lReader.ReadToEnd)
            End Using
        Finally
            BExFileServices.Retrievedirs = lRetrievedirs
        End Try
    End Sub

    <Fact>
    Public Sub BatchesRunInTheirOwnFolder()
        ' The script writes its first argument to out.txt in the current directory, so out.txt
        ' appearing in mFolder shows that the batch runs in its own folder; chmod makes the script
        ' executable.
        File.WriteAllText(Full("run.sh"), "#!/bin/sh" & vbLf & "echo ""$1"" > out.txt" & vbLf)
        Process.Start("chmod", "+x " & Full("run.sh")).WaitForExit()
        Dim lCurrent As String = Directory.GetCurrentDirectory
        ' ExecuteBatchFN returns the exit code, and -1 for a missing file.
        Assert.Equal(0, BExFileServices.ExecuteBatchFN(Full("run.sh"), "argument"))
        Assert.Equal("argument" & vbLf, File.ReadAllText(Full("out.txt")))
        Assert.Equal(-1, BExFileServices.ExecuteBatchFN(Full("missing.sh")))
        File.Delete(Full("out.txt"))
        ' ExecuteBatch resolves the name against the root.
        Assert.Equal(0, BExFileServices.ExecuteBatch("run.sh"))
        Assert.True(File.Exists(Full("out.txt")))
        Assert.Equal(-1, BExFileServices.ExecuteBatch("missing.sh"))
        ' Running the batches leaves the test's current directory as it was.
        Assert.Equal(lCurrent, Directory.GetCurrentDirectory)
        ' PushToLocalDirFN changes the current directory, and PopLocalDir returns to the one
        ' before.
        BExFileServices.PushToLocalDirFN(mFolder)
        Assert.Equal(mFolder, Directory.GetCurrentDirectory)
        BExFileServices.PopLocalDir()
        Assert.Equal(lCurrent, Directory.GetCurrentDirectory)
    End Sub

    <Fact>
    Public Sub CommandLineArgumentsAreFound()
        Dim lArgs As String() = Environment.GetCommandLineArgs
        ' The runner's own arguments are used: the value of an argument is the one that follows
        ' it, so the last argument has none and gets the default. This needs at least two
        ' arguments.
        Assert.Equal(lArgs(1), BExEnvironment.Commandline.ArgValue(lArgs(0), "default"))
        Assert.Equal("default", BExEnvironment.Commandline.ArgValue(lArgs(lArgs.Length - 1), "default"))
        Assert.Equal("default", BExEnvironment.Commandline.ArgValue("/no-such-argument", "default"))
        Assert.True(BExEnvironment.Commandline.HasArg(lArgs(0)))
        ' HasArg matches whole arguments only, so a name one character short is not found.
        Assert.False(BExEnvironment.Commandline.HasArg(lArgs(0).Substring(0, lArgs(0).Length - 1)))
    End Sub

End Class
