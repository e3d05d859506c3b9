' Maps relative file names onto a process-wide root directory and offers read, write, copy,
' compare, delete and run helpers on top of that mapping. A relative name goes through
' ResolveFilename: a prefix registered in the URN table is swapped for its target first; otherwise
' CurrentRootFN is put in front, and it defaults to the temp path plus "bw\". Methods whose names
' end in FN take full paths and skip this step. Writers create missing parent folders before
' opening. The batch runners push the working directory before starting a process and pop it
' afterwards, and counters hand out numbered temp, scratch, session and trace names.
Imports System.IO
Imports System.Security
Imports System.CodeDom.Compiler
Imports System.Security.Permissions

''' <summary>
''' Every member is Shared, so the root, the URN table, the counters and the working-directory stack
''' are one set of state for the whole process.
''' </summary>
Public Class BExFileServices
    Private Declare Function GetSystemDirectory Lib "kernel32" Alias _
     "GetSystemDirectoryA" (ByVal lpBuffer As String, _
     ByVal nSize As Integer) As Integer

    ''' <summary>
    ''' The ANSI API writes the Windows directory into the caller's string buffer and returns its
    ''' length; winPath ignores that length and relies on nullTrim to cut the text.
    ''' </summary>
    Private Declare Function GetWindowsDirectory Lib "kernel32" Alias _
        "GetWindowsDirectoryA" (ByVal lpBuffer As String, _
        ByVal nSize As Integer) As Integer


    ' Start of the implementation part of the class
    Shared Function winPath() As String
        Dim s1 As New BExGlobal.FixedLengthString(255)
        ' The API fills the fixed 255-character buffer in place and ends the path with a null
        ' character, which nullTrim then looks for.
        GetWindowsDirectory(s1.Value, 255)
        Return nullTrim(s1.Value)
    End Function

    Shared Function AnalyzerPath() As String
        Return BExRegistryServices.registryEntry("SAP.BusinessExplorer.Analyzer", "path", False)
    End Function

    ''' <summary>
    ''' Returns the text before the first null character; InStr is 1-based, so a null at position 11
    ''' keeps 10 characters. The input must contain a null character: with none, InStr gives 0 and
    ''' Left(-1) raises an ArgumentException.
    ''' </summary>
    Private Shared Function nullTrim(ByRef myString As String) As String
        Return Left(myString, InStr(myString, vbNullChar) - 1)
    End Function

    ''' <summary>
    ''' The invalid path characters are read once per process and used by CreatePathFull and
    ''' CreatePathFN before they create a directory.
    ''' </summary>
    Private Shared invalidPathChars As Char() = System.IO.Path.GetInvalidPathChars()

    ''' <summary>
    ''' RectifyDirSep turns every cWrongDirSep into cDirSep, and the CurrentRootFN setter uses both
    ''' to normalise the root's trailing separator.
    ''' </summary>
    Public Shared cDirSep As Char = "\"c
    Public Shared cWrongDirSep As Char = "/"c
    ''' <summary>
    ''' Relative to the root: GetMimePath returns "mime\" and GetTempFileName builds names under
    ''' "temp\", such as "temp\tmp3.dat".
    ''' </summary>
    Private Const cMIMEDIRPrefix As String = "mime\"
    Private Const cTempPathPrefix As String = "temp\"
    ''' <summary>
    ''' A double quote and a single space; ExecuteBatchFN uses them to quote the program path and to
    ''' separate it from its arguments.
    ''' </summary>
    Private Const cQuatesinFile As String = """"
    Private Const cFileSpace As String = Chr(32)
    Friend Const cTempFilenamePrefix As String = "tmp"

    ''' <summary>
    ''' An empty value means that no root has been chosen yet; the CurrentRootFN getter then fills
    ''' in the default once.
    ''' </summary>
    Protected Shared oCurrentRoot As String = ""
    Public Const oCurrentRootPostFix As String = "bw\"

    ''' <summary>
    ''' Created on the first call to GetTempFileName, with the temp path plus "temp\" as its
    ''' directory.
    ''' </summary>
    Private Shared tmpFileCollection As TempFileCollection

    ' force-reload-Directory for debugging
    Public Shared Retrievedirs As String() = {"\\buildserver.example\stable\"}

    ''' <summary>
    ''' Counts the names handed out by GetTempFileName; it starts again at 0 in each process, so the
    ''' first name is "temp\tmp1.dat".
    ''' </summary>
    Protected Shared tmpCount As Integer = 0
    ''' <summary>
    ''' Cache for GetTempPathFN, filled on its first call.
    ''' </summary>
    Private Shared sTempPath As String
    Private Shared mExecFN As String

    ''' <summary>
    ''' Holds earlier working directories. Each PushToLocalDirFN pushes one entry and each
    ''' PopLocalDir removes one, so calls must come in pairs.
    ''' </summary>
    Private Shared mLocalDirStack As New Stack

    ''' <summary>
    ''' Maps URN prefixes (keys) to replacement path beginnings (values). Callers fill it through
    ''' BExURNs, and ResolveBWURN consults it before the root is applied.
    ''' </summary>
    Private Shared smBWURNS As New Hashtable

    ''' <summary>
    ''' Set after GetTempFileName has created the temp folder once, so later calls skip that step.
    ''' </summary>
    Private Shared mChkTempDirExistence As Boolean

    Private Declare Function GetShortPathName Lib "kernel32" Alias _
    "GetShortPathNameA" (ByVal lpszLongPath As String, _
    ByVal lpszShortPath As String, ByVal cchBuffer As Integer) As Integer

    ''' <summary>
    ''' Returns the 8.3 short form of an existing path. The buffer holds 255 characters, and the API
    ''' returns the number of characters it wrote, or 0 on failure, for example when the path does
    ''' not exist.
    ''' </summary>
    Shared Function GetShortName(ByVal sLongFileName As String) As String
        Dim lRetVal As Long
        Dim sShortPathName As String
        Dim lBufferLen As Integer

        '   Initialise the buffer.
        sShortPathName = Space(255)

        '   Get string length.
        lBufferLen = Len(sShortPathName)

        '   Get the short path.
        lRetVal = GetShortPathName( _
          sLongFileName, _
          sShortPathName, _
          lBufferLen)

        '  Strip away unwanted characters.
        If lRetVal > 0 AndAlso lRetVal < 2000 Then
            ' Keeps only the characters the API reported; for "C:\PROGRA~1\A.TXT" the API returns
            ' 17, and those 17 characters are kept.
            GetShortName = Left$(sShortPathName, lRetVal)
        Else
            ' On failure the caller gets the long name back unchanged, so the result is always a
            ' usable path string.
            GetShortName = sLongFileName
        End If
    End Function

    ' Sekundäre Verzeichnisse, accesible from within Webbrowser

    Private Const cTraceDir As String = "trace"
    ''' <summary>
    ''' Folder names relative to the root; GetTraceDir and the CleanUp methods build their paths
    ''' from them.
    ''' </summary>
    Private Const cScratchDir As String = "scratch"

    ''' <summary>
    ''' In Web environment, all files must reside in related to an entry assembly accessible path.
    ''' The physical path isn't static: login causes a reload of the assembly which is loaded
    ''' for each user. The hosting of the assembly inside IIS changes the entry assembly path.
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Property CurrentRootFN() As String
        Get
            ' Lazy default root: a temp path of "C:\Temp\" gives "C:\Temp\bw\". GetTempPathFN ends
            ' in a separator, so the root does as well.
            If oCurrentRoot = "" Then
                oCurrentRoot = GetTempPathFN() + oCurrentRootPostFix
                BExTrace.WriteLine("CurrentRoot Set to Temp Path" + oCurrentRoot)
            End If
            Return oCurrentRoot
        End Get
        Set(ByVal Value As String)
            ' Only the last character is normalised. "D:/data/" becomes "D:/data\" and "D:\data"
            ' becomes "D:\data\", while inner slashes stay. An empty value becomes "\", so the
            ' lazy default is not applied afterwards.
            oCurrentRoot = Value
            If oCurrentRoot.EndsWith(cWrongDirSep) Then
                oCurrentRoot = oCurrentRoot.Substring(0, oCurrentRoot.Length - 1) + cDirSep
            ElseIf Not oCurrentRoot.EndsWith(cDirSep) Then
                oCurrentRoot = oCurrentRoot + cDirSep
            End If
            BExTrace.WriteLine("CurrentRoot Set to " + oCurrentRoot)
        End Set
    End Property
    Public Shared Function GetTempPathFN() As String
        ' Computed once and cached for the rest of the process.
        If sTempPath Is Nothing OrElse sTempPath = String.Empty Then
            Dim tmpPath As String = System.IO.Path.GetTempPath()
            ' GetTempPath ends in a separator, so GetDirectoryName("C:\Temp\") gives "C:\Temp",
            ' which differs from the input; the separator is then added back, giving "C:\Temp\".
            Dim pathName As String = System.IO.Path.GetDirectoryName(tmpPath)

            If Not pathName = tmpPath Then
                tmpPath = pathName

                If Not (tmpPath.EndsWith(BExFileServices.cDirSep) Or tmpPath.EndsWith(BExFileServices.cWrongDirSep)) Then
                    tmpPath = tmpPath + BExFileServices.cDirSep
                End If
            End If
            sTempPath = tmpPath
        End If
        Return sTempPath
    End Function

    Public Shared Function GetScratchMimeDir() As String
        ' Inside this function, GetScratchMimeDir without parentheses is the return variable, so
        ' the relative name "tmp_mime\" is created under the root on every call.
        GetScratchMimeDir = "tmp_mime\"
        CreatePath(GetScratchMimeDir)
    End Function

    Public Shared Function GetScratchMimeDirFN() As String
        GetScratchMimeDirFN = ResolveFilename(GetScratchMimeDir())
    End Function

    Public Shared Function GetEntryAssemblyFilename() As String
        If Not (mExecFN Is Nothing) Then
            Return mExecFN
        Else
            ' FileVersionInfo.FileName is the full path of the entry assembly file; the result is
            ' cached in mExecFN after the first call.
            mExecFN = FileVersionInfo.GetVersionInfo(BExTrace.GetEntryAssemblySafe().Location).FileName
            Return mExecFN
        End If
    End Function
    ''' <summary>
    ''' The three version getters all return the same BExTrace file-version string.
    ''' </summary>
    Public Shared Function GetEntryAssemblyBuild() As String
        Return BExTrace.GetEntryAssemblyFileVersion()
    End Function

    Public Shared Function GetEntryAssemblyFileVersion() As String
        Return BExTrace.GetEntryAssemblyFileVersion()
    End Function

    Public Shared Function GetEntryAssemblyAssemblyVersion() As String
        Return BExTrace.GetEntryAssemblyFileVersion()
    End Function
    ''' <summary>
    ''' Der Verzeichnisname, in dem das BW-Viewer-Verzeichnis liegt
    ''' </summary>
    Public Shared Function GetEntryAssemblyDirectory() As String
        ' ExtractPath keeps everything up to and including the last separator, so the folder comes
        ' back with a trailing backslash.
        Return ExtractPath(GetEntryAssemblyFilename())
    End Function

    ''' <summary>
    ''' This overload takes no arguments, so it is chosen over the private kernel32 declaration of
    ''' the same name and uses the managed value.
    ''' </summary>
    Public Shared Function GetSystemDirectory() As String
        Return System.Environment.SystemDirectory
    End Function

    Public Shared Function GetStableUserDirectory() As String
        '' actually, temp should be more stable than the Windows dir
        Return GetTempPathFN()
    End Function

    ''' <summary>
    ''' Temp files are stored and managed inside the temp direectory. They are collected
    ''' automatically. They have a prefix to be differentated from other application data
    ''' inside the temp directory
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetTempFileName() As String
        ' The second constructor argument is keepFiles, so temp files stay on disk when the
        ' collection is cleaned up whenever error tracing is on.
        If tmpFileCollection Is Nothing Then
            tmpFileCollection = New TempFileCollection(GetTempPathFN() + cTempPathPrefix, BExTrace.TrcApp.TraceError)
        End If
        tmpCount = tmpCount + 1
        ' Builds a relative name such as "temp\tmp4.dat"; callers resolve it against the root
        ' themselves or call GetTempFileNameFN.
        GetTempFileName = cTempPathPrefix + cTempFilenamePrefix + tmpCount.ToString + ".dat"

        If Not mChkTempDirExistence Then
            ' inital creation of temp directory
            AssurePathExists(cTempPathPrefix)
            mChkTempDirExistence = True
        End If

        If BExTrace.TrcApp.TraceWarning Then
            ' Files are registered for automatic cleanup only when warning tracing is on. Here
            ' GetTempFileName is the return variable, not a recursive call, so the name just built
            ' is the one resolved.
            tmpFileCollection.AddFile(ResolveFilename(GetTempFileName), BExTrace.TrcApp.TraceError)
        End If
    End Function

    Public Shared Function GetTempFileNameFN() As String
        ' Here GetTempFileName is a call to the function above, so each call uses up the next
        ' number.
        GetTempFileNameFN = ResolveFilename(GetTempFileName)
    End Function

    Public Shared Function DiscardFile(ByVal fn As String) As String
        ' File.Delete does nothing for a missing file but throws for a missing folder or a locked
        ' file; fn is returned so calls can be chained.
        File.Delete(ResolveFilename(fn))
        Return fn
    End Function
    Public Shared Function DiscardFileSafe(ByVal fn As String) As String
        Try
            File.Delete(ResolveFilename(fn))
        Catch ex As Exception
            ' Any failure is only traced at Info level, so the caller cannot tell whether the
            ' delete happened.
            BExTrace.WriteException("$ ", ex, Diagnostics.TraceLevel.Info)
        End Try
        Return fn
    End Function

    Public Shared Function GetTextReader(ByVal fn As String) As System.IO.TextReader
        Try
            ' Encoding.Default is the system ANSI code page; StreamReader still switches encoding
            ' if the file starts with a byte order mark.
            Return New System.IO.StreamReader(ResolveFilename(fn), System.Text.Encoding.Default)
        Catch x As System.IO.FileNotFoundException
            BExTrace.WriteLine("GetTextReader: " + x.ToString)
            ' A missing file is copied from a Retrievedirs folder, and the open is then tried
            ' exactly once more; if the reload fails, Throw rethrows the original exception with
            ' its stack.
            If ForceReloadFile(fn) Then
                Return New System.IO.StreamReader(ResolveFilename(fn), System.Text.Encoding.Default)
            Else
                Throw
            End If
        Catch x As System.IO.DirectoryNotFoundException
            BExTrace.WriteException("GetTextReader: ", x, Diagnostics.TraceLevel.Warning)
            If ForceReloadFile(fn) Then
                Return New System.IO.StreamReader(ResolveFilename(fn), System.Text.Encoding.Default)
            Else
                Throw
            End If
        End Try
    End Function

    Public Shared Function FileStreamSafeCreating(ByVal fn As String, ByVal mode As IO.FileMode, ByVal acc As IO.FileAccess, ByVal share As IO.FileShare) As IO.FileStream
        ' With no folder part, ExtractPath gives "", which ResolveFilename turns into the root, so
        ' the root itself is created.
        CreatePath(ExtractPath(fn))
        Return New IO.FileStream(ResolveFilename(fn), mode, acc, share)
    End Function

    Public Shared Function FileStreamSafeCreatingFN(ByVal fullfn As String, ByVal mode As IO.FileMode, ByVal acc As IO.FileAccess, ByVal share As IO.FileShare) As IO.FileStream
        ' With no folder part, ExtractPath gives "" and CreatePathFull skips creation.
        CreatePathFull(ExtractPath(fullfn))
        Return New IO.FileStream(fullfn, mode, acc, share)
    End Function

    Public Shared Function FileStream(ByVal fn As String, ByVal mode As IO.FileMode, ByVal acc As IO.FileAccess, ByVal share As IO.FileShare) As IO.Stream
        ' Unlike FileStreamSafeCreating, no folder is created, so opening a file in a missing
        ' folder fails.
        Return New IO.FileStream(ResolveFilename(fn), mode, acc, share)
    End Function

    Public Shared Function FileToString(ByVal iFn As String) As String
        Dim mystreamreader As System.IO.StreamReader

        ' Uses StreamReader's default UTF-8 decoding with byte order mark detection, unlike
        ' GetTextReader, which uses the ANSI code page.
        mystreamreader = New System.IO.StreamReader(ResolveFilename(iFn))
        FileToString = mystreamreader.ReadToEnd()
        mystreamreader.Close()
    End Function

    Public Shared Function FileToStringFN(ByVal iFullname As String) As String
        Dim mystreamreader As System.IO.StreamReader

        mystreamreader = New System.IO.StreamReader(iFullname)
        FileToStringFN = mystreamreader.ReadToEnd()
        mystreamreader.Close()
    End Function

    Public Shared Sub StringToFile(ByVal fn As String, ByVal iString As String)
        Dim mystreamwriter As System.IO.StreamWriter

        ' FileMode.Create replaces any existing content; StreamWriter writes UTF-8 without a byte
        ' order mark, and closing the writer also closes the file stream.
        mystreamwriter = New System.IO.StreamWriter(FileStreamSafeCreating(fn, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.Write))
        mystreamwriter.Write(iString)
        mystreamwriter.Close()
    End Sub

    Public Shared Sub StringToFileFN(ByVal fullfn As String, ByVal iString As String)
        Dim mystreamwriter As System.IO.StreamWriter

        mystreamwriter = New System.IO.StreamWriter(FileStreamSafeCreatingFN(fullfn, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.Write))
        mystreamwriter.Write(iString)
        mystreamwriter.Close()
    End Sub

    Public Shared Sub AppendStringToFile(ByVal fn As String, ByVal iString As String)
        Dim mystreamwriter As System.IO.StreamWriter

        ' FileMode.Append creates the file if it is missing and otherwise writes after its last
        ' byte.
        mystreamwriter = New System.IO.StreamWriter(FileStreamSafeCreating(fn, IO.FileMode.Append, IO.FileAccess.Write, IO.FileShare.Write))
        mystreamwriter.Write(iString)
        mystreamwriter.Close()
    End Sub

    Public Shared Sub AppendStringToFileFN(ByVal fullfn As String, ByVal iString As String)
        Dim mystream As System.IO.Stream
        Dim mystreamwriter As System.IO.StreamWriter

        mystream = FileStreamSafeCreatingFN(fullfn, IO.FileMode.Append, IO.FileAccess.Write, IO.FileShare.Write)
        mystreamwriter = New System.IO.StreamWriter(mystream)
        mystreamwriter.Write(iString)
        mystreamwriter.Close()
        mystream.Close()
    End Sub

    Public Shared Function FileToByteArr(ByVal iFn As String) As Byte()
        ' Resolves the relative name, then reads the whole file through FileToByteArrFN.
        Return FileToByteArrFN(ResolveFilename(iFn))
    End Function

    Public Shared Function FileToByteArrFN(ByVal iFullname As String) As Byte()
        Dim mystream As System.IO.FileStream
        ' Opened for reading only, so a read-only file or one that another reader holds can be read.
        ' An empty file gives a zero-length array.
        mystream = New System.IO.FileStream(iFullname, IO.FileMode.Open, IO.FileAccess.Read)
        ' In VB the array bound is the last index, so Length - 1 gives exactly Length elements;
        ' Length is a Long, so a file beyond Integer range overflows here.
        Dim lByteArr(mystream.Length() - 1) As Byte

        mystream.Read(lByteArr, 0, mystream.Length())
        mystream.Close()

        FileToByteArrFN = lByteArr
    End Function

    ''' <summary>
    ''' Writes the bytes to the resolved file, replacing its content and creating missing folders.
    ''' </summary>
    Public Shared Sub ByteArrToString(ByVal fn As String, ByVal iByteArr() As Byte)
        ByteArrToFileFN(ResolveFilename(fn), iByteArr)
    End Sub
    Public Shared Sub ByteArrToFileFN(ByVal fullfn As String, ByVal iByteArr() As Byte)
        Dim mystream As System.IO.FileStream

        ' FileMode.Create truncates an existing file, and a zero-length array gives an empty file.
        mystream = FileStreamSafeCreatingFN(fullfn, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.Write)
        mystream.Write(iByteArr, 0, iByteArr.Length)
        mystream.Close()
    End Sub

    Public Shared Function FileExists(ByVal ifn As String) As Boolean
        ' File.Exists returns False instead of throwing for invalid or inaccessible paths.
        Return File.Exists(ResolveFilename(ifn))
    End Function

    Public Shared Function FileExistsFN(ByVal iFullName As String) As Boolean
        Return File.Exists(iFullName)
    End Function

    Public Shared Function FileLength(ByVal fn As String) As Long
        ' FileShare.ReadWrite lets the length be read while another process is still writing the
        ' file; a missing file throws.
        Dim mystream As System.IO.FileStream = System.IO.File.Open(ResolveFilename(fn), IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
        FileLength = mystream.Length()
        mystream.Close()
    End Function

    Public Shared Sub PushToLocalDir(ByVal fn As String)
        ' The relative name is resolved against the root and then used as the new working
        ' directory.
        PushToLocalDirFN(ResolveFilename(fn))
    End Sub

    Public Shared Sub PushToLocalDirFN(ByVal fullFN As String)
        Try
            ' The old directory is pushed before the change, so a failing SetCurrentDirectory
            ' still leaves one entry for the matching PopLocalDir. The working directory belongs
            ' to the whole process.
            mLocalDirStack.Push(Directory.GetCurrentDirectory())
            ' Do not set an empty local directory
            If Not (fullFN = String.Empty) Then
                Directory.SetCurrentDirectory(fullFN)
            End If
        Catch ex As Exception
            ' Failures are only traced, so the caller keeps running in the old directory.
            BExTrace.WriteException(" ", ex)
        End Try
    End Sub

    Public Shared Sub PopLocalDir()
        Dim LastDir As String = ""

        Try
            ' Only an empty stack is caught here; a failing SetCurrentDirectory propagates to the
            ' caller.
            LastDir = CStr(mLocalDirStack.Pop())
            ' catch reseting to empty local dir, keep env alive
            If Not (LastDir = String.Empty) Then
                Directory.SetCurrentDirectory(LastDir)
            End If
        Catch e As System.InvalidOperationException
            ' Stack empty -> bad design of Batch Pops
        End Try
    End Sub

    ' fn ist ausgeliefert mit abschluesseden Wracks;  protected: intern nach Pfaden aufbauen
    Public Shared Function ExecuteBatch(ByVal fn As String, Optional ByVal iMaskByQuotes As Boolean = True) As Integer
        ' Erst einen Pfadstack anlegen
        Try
            ' A name without a folder part gives "", which resolves to the root, so the batch then
            ' runs with the root as its working directory.
            PushToLocalDir(ExtractPath(fn))

            Dim QuotedFile As String
            If iMaskByQuotes Then
                ' The quotes keep a resolved path that contains spaces together as one command.
                QuotedFile = """" & ResolveFilename(fn) & """"
            Else
                QuotedFile = ResolveFilename(fn)
            End If
            ' Waits up to 30 seconds. Shell returns 0 when the process ended in time and otherwise
            ' returns the process ID; this method returns -1 after an exception.
            Return ExecuteProcess(QuotedFile, 30000)
        Catch ex As Exception
            BExTrace.WriteException("ExecutePath", ex)
            Return -1
        Finally
            ' Pops in every case, matching the push made at the start even when Shell throws.
            PopLocalDir()
        End Try

    End Function

    ' fullfn ist ausgeliefert mit abschluesseden Wracks;  protected: intern nach Pfaden aufbauen
    Public Shared Function ExecuteBatchFN(ByVal iFilename As String, Optional ByVal iArgs As String = "", Optional ByVal iMaskByQuotes As Boolean = True, Optional ByVal iTimeoutMillisec As Integer = 5000) As Integer
        ' Erst einen Pfadstack anlegen
        Dim lCommand As String = ""
        Dim retVal As Integer
        Try
            PushToLocalDirFN(ExtractPath((iFilename)))

            lCommand = iFilename + cFileSpace + iArgs
            ' "C:\a b\run.bat" with arguments "-x" becomes "\"C:\a b\run.bat\" -x"; only the path
            ' is quoted, and empty arguments leave a trailing space.
            If iMaskByQuotes Then
                lCommand = cQuatesinFile + iFilename + cQuatesinFile + cFileSpace + iArgs
            Else
                lCommand = iFilename + cFileSpace + iArgs
            End If
            retVal = ExecuteProcess(lCommand, iTimeoutMillisec)
        Catch ioExc As FileNotFoundException
            ' Shell throws FileNotFoundException for a missing program; that case returns -1,
            ' while other exceptions are traced and thrown again.
            BExTrace.WriteException("$ File not found:" + lCommand, ioExc)
            Return -1
        Catch ex As Exception
            BExTrace.WriteException("ExecutePath", ex)
            Throw ex
        Finally
            PopLocalDir()
        End Try
        Return retVal
    End Function
    ' fullfn ist ausgeliefert mit abschluesseden Wracks;  protected: intern nach Pfaden aufbauen
    Public Shared Function ExecuteBatchRelative(ByVal iFilename As String) As Integer
        Try
            ' No root resolution and no directory push happen here, so a relative name is taken
            ' against the process's current working directory.
            Return Shell(iFilename, AppWinStyle.MinimizedNoFocus, True, 30000)
        Catch ex As Exception
            BExTrace.WriteException("ExecutePath", ex)
            Throw (ex)
        End Try
    End Function

    ''' <summary>
    ''' breaks compability to previous 2.0 definition
    '  Brauchen wir alle nicht, stattdessen alle fullfn als Param:
    ''' </summary>
    Public Shared Sub CreatePathFull(ByVal fullpath As String)
        BExTrace.WriteLine("Creating Full Path " & fullpath)
        ' Directory.CreateDirectory creates every missing level and does nothing for an existing
        ' folder. Nothing and "" are skipped, and other failures propagate.
        If Not fullpath Is Nothing AndAlso fullpath <> "" AndAlso Not fullpath.Contains(New String(invalidPathChars)) Then
            Directory.CreateDirectory(fullpath)
        End If
    End Sub

    Public Shared Sub CreatePathFN(ByVal iFullpath As String)
        BExTrace.WriteLine("Creating Full Path " & iFullpath)

        ' Same guard as CreatePathFull, but failures are traced before they are rethrown.
        If Not iFullpath Is Nothing AndAlso iFullpath <> "" AndAlso Not iFullpath.Contains(New String(invalidPathChars)) Then
            Try
                Directory.CreateDirectory(iFullpath)
            Catch eX As Exception
                BExTrace.WriteException("$ Unable to create Directory " & iFullpath, eX)
                Throw eX
            End Try
        End If
    End Sub

    Public Shared Sub CreatePath(ByVal iPath As String)
        CreatePathFull(ResolveFilename(iPath))
    End Sub

    Public Shared Sub AssurePathExists(ByVal iPath As String)
        CreatePath(iPath)
    End Sub

    Public Shared Sub AssurePathExistsFN(ByVal iFullPathFN As String)
        CreatePathFN(iFullPathFN)
    End Sub

    ' Extrem wichtige Funktion für virtuelle Laufwerke: erzeugt sonst Inkonsistenzen 
    ' iToDirectoryFN darf nicht leer sein. Muss "/" enthalten
    Public Shared Sub SynchronizeDirectoriesFN(ByVal ifromDirectoryFN As String, ByVal iToDirectoryFN As String, Optional ByVal iRecursive As Boolean = False, Optional ByVal RemoveMissing As Boolean = False, Optional ByRef oArrrayWithProblems As ArrayList = Nothing)
        Dim myarr As ArrayList
        Dim mystr As String
        ' The files are listed first; each full path must start with ifromDirectoryFN exactly,
        ' because its relative part is cut off by length.
        myarr = BExDirectoryServices.GetFiles(ifromDirectoryFN, "*.*", iRecursive, 0)
        Dim lFileInfo As System.IO.FileInfo

        ' The target root is created before copying, while missing subfolders are created only
        ' when a copy fails.
        CreatePathFN(iToDirectoryFN)
        For Each mystr In myarr
            Try
                Try
                    ' Existing targets are set to Normal first, because File.Copy with overwrite
                    ' fails on a read-only destination; a missing target raises
                    ' FileNotFoundException, which is ignored.
                    File.SetAttributes(FileInOtherDirectory(ifromDirectoryFN, iToDirectoryFN, mystr), IO.FileAttributes.Normal)

                Catch x As FileNotFoundException
                    ' do nothing, just overwrite

                    ' FileNotFoundException occurs also if directory is not found or invalid !!!
                    ' Never swallow exception on the attribute settings.
                Catch ex As Exception
                    BExTrace.WriteException("$ syndir set attrib to normal: " & iToDirectoryFN & mystr, ex)
                End Try


                lFileInfo = New System.IO.FileInfo(mystr)
                If BExTrace.TrcApp.TraceInfo Then
                    System.Diagnostics.Trace.Assert(lFileInfo.FullName.StartsWith(ifromDirectoryFN))
                End If
                ' With source "C:\a\", target "D:\b\" and file "C:\a\sub\x.txt", the copy goes to
                ' "D:\b\sub\x.txt"; both folders therefore need trailing separators.
                File.Copy(mystr, iToDirectoryFN & lFileInfo.FullName.Substring(ifromDirectoryFN.Length), True)
            Catch x As System.IO.DirectoryNotFoundException
                ' The copy failed because a target subfolder was missing, so that folder is
                ' created and the copy is tried once more; a second failure is recorded in
                ' oArrrayWithProblems when one is supplied.
                AssurePathExistsFN(ExtractPathFull(iToDirectoryFN & lFileInfo.FullName.Substring(ifromDirectoryFN.Length)))
                Try
                    File.Copy(mystr, iToDirectoryFN & lFileInfo.FullName.Substring(ifromDirectoryFN.Length), True)
                Catch ex As Exception
                    If Not oArrrayWithProblems Is Nothing Then
                        oArrrayWithProblems.Add(ex.Message)
                    End If
                    BExTrace.WriteException("$Copy File " + mystr + " from " + ifromDirectoryFN + " to " + iToDirectoryFN + " failed", x)
                End Try
            Catch ex As Exception
                If Not oArrrayWithProblems Is Nothing Then
                    oArrrayWithProblems.Add(ex.Message)
                End If
                BExTrace.WriteException("$Copy File " + mystr + " from " + ifromDirectoryFN + " to " + iToDirectoryFN + " failed", ex)
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Turns CompareFiles result codes into labels for the log lines of CompareDirectores; any code
    ''' not listed, such as -3, becomes "ERRCMP".
    ''' </summary>
    Private Shared Function CompRet2String(ByVal iCOmpret As Integer) As String
        Select Case iCOmpret
            Case 0
                Return "EQUAL "
            Case 1
                Return "LENGTH"
            Case 2
                Return "LENOKDIFF"
            Case -1
                Return "FN1NOOPEN"
            Case -2
                Return "FN2NOOPEN"
            Case Else
                Return "ERRCMP"
        End Select
    End Function
    ''' <summary>
    ''' Swaps the folder prefix by length: with idir1 "C:\a\", idir2 "D:\b\" and ifn1 "C:\a\x.txt",
    ''' the result is "D:\b\x.txt". ifn1 must start with idir1.
    ''' </summary>
    Private Shared Function FileInOtherDirectory(ByVal idir1 As String, ByVal idir2 As String, ByVal ifn1 As String) As String
        Return idir2 + ifn1.Substring(idir1.Length)
    End Function

    ''' <summary>
    ''' Returns 0 for identical bytes, 1 for different lengths, and 2 for equal length with
    ''' differing content. It stays -1 when either file cannot be opened, and is -3 (ERRCMP) when
    ''' reading fails.
    ''' </summary>
    Public Shared Function CompareFiles(ByVal iFn1 As String, ByVal iFn2 As String) As Integer
        CompareFiles = -1
        Try
            Dim br As New BinaryReader(New FileStream(iFn1, FileMode.Open, FileAccess.Read))
            Try
                Dim br2 As New BinaryReader(New FileStream(iFn2, FileMode.Open, FileAccess.Read))
                Try
                    ' Files of equal length are compared byte by byte and the loop stops at the
                    ' first difference; equal lengths keep the second reader from reading past its
                    ' end.
                    If br.BaseStream.Length = br2.BaseStream.Length Then
                        CompareFiles = 0
                        While CompareFiles = 0 AndAlso br.BaseStream.Position < br.BaseStream.Length
                            If br.ReadByte() <> br2.ReadByte() Then CompareFiles = 2
                        End While
                    Else
                        CompareFiles = 1
                    End If
                Catch exLengh As Exception
                    CompareFiles = -3
                Finally
                    br2.Close()
                End Try
            Catch ex As Exception
                BExTrace.WriteException("open fn2", ex)
            Finally
                br.Close()
            End Try
        Catch exOpen As Exception
        End Try
    End Function

    Public Shared Function CompareDirectores(ByVal ifromDirectoryFN As String, ByVal iToDirectoryFN As String, Optional ByVal iRecursive As Boolean = False, Optional ByVal iTWLog As System.IO.TextWriter = Nothing) As Integer
        Dim myarr As ArrayList
        Dim mystr As String
        Dim lastErrorCode As Integer = 0
        ' First pass: each source file is compared with its counterpart, and any non-zero code,
        ' including -1 for a missing counterpart, is logged.
        myarr = BExDirectoryServices.GetFiles(ifromDirectoryFN, "*", iRecursive, 0)

        ' Creates the target if it is missing, so comparing against an absent target starts from
        ' an empty folder.
        CreatePathFN(iToDirectoryFN)
        For Each mystr In myarr
            Dim myStr2 As String = FileInOtherDirectory(ifromDirectoryFN, iToDirectoryFN, mystr)
            Dim compres As Integer = CompareFiles(mystr, myStr2)
            If compres <> 0 Then
                If Not iTWLog Is Nothing Then
                    iTWLog.WriteLine(compres.ToString + " - " + CompRet2String(compres) + "  : " + vbCrLf + mystr + vbCrLf + myStr2 + vbCrLf)
                End If
                lastErrorCode = compres
            End If
        Next

        ' Second pass, from the target side: only negative codes count, which catches files
        ' present in the target but not openable or absent in the source; content differences were
        ' already counted in the first pass.
        myarr = BExDirectoryServices.GetFiles(iToDirectoryFN, "*", iRecursive, 0)

        For Each mystr In myarr
            Dim myStr2 As String = FileInOtherDirectory(iToDirectoryFN, ifromDirectoryFN, mystr)
            Dim compres As Integer = CompareFiles(mystr, myStr2)
            If compres < 0 Then
                If Not iTWLog Is Nothing Then
                    iTWLog.WriteLine(compres.ToString + " - " + CompRet2String(compres) + "  : " + vbCrLf + mystr + vbCrLf + myStr2 + vbCrLf)
                End If
                lastErrorCode = compres
            End If
        Next
        ' Returns the code of the last problem found in either pass, or 0 when everything matched.
        Return lastErrorCode
    End Function

    Public Shared Sub RemoveDirForcedFN(ByVal iDirectoryFN As String)
        Dim myarr As ArrayList
        Dim mystr As String
        ' Deletes files recursively, then the folder with its subfolders. A failure is only
        ' traced.
        myarr = BExDirectoryServices.GetFiles(iDirectoryFN, "*.*", True, 0)

        For Each mystr In myarr
            Try
                Try
                    ' Read-only files cannot be deleted, so their attributes are reset first; each
                    ' file's failure is traced and the loop goes on.
                    File.SetAttributes(mystr, IO.FileAttributes.Normal)
                Catch ex As Exception
                    BExTrace.WriteException("$set attrib to normal: " + iDirectoryFN + mystr, ex)
                End Try

                File.Delete(mystr)
            Catch ex As Exception
                BExTrace.WriteException("$Removal of file  " + mystr, ex)
            End Try
        Next
        Try
            ' The recursive delete then removes the remaining subfolders and anything left in
            ' them.
            Directory.Delete(iDirectoryFN, True)
        Catch ex As Exception
            BExTrace.WriteException("$Removal of Directory failed  " + iDirectoryFN, ex)
        End Try
    End Sub

    Public Shared Sub CleanDirForcedFN(ByVal iDirectoryFN As String, Optional ByVal iRecursive As Boolean = False)
        Dim myarr As ArrayList
        Dim mystr As String
        ' Only files are removed; subfolders stay. Without iRecursive, only the top-level files
        ' are removed.
        myarr = BExDirectoryServices.GetFiles(iDirectoryFN, "*.*", iRecursive, 0)
        ' Afterwards the folder exists even if it was missing before.
        CreatePathFN(iDirectoryFN)

        For Each mystr In myarr
            Try
                Try
                    File.SetAttributes(mystr, IO.FileAttributes.Normal)
                Catch ex As Exception
                    BExTrace.WriteException("$ syndir set attrib to normal: " + iDirectoryFN + mystr, ex)
                End Try

                File.Delete(mystr)
            Catch x As Exception
                BExTrace.WriteException("$Deletion of file" + mystr + " from " + iDirectoryFN + " failed", x)
            End Try
        Next
    End Sub

    Public Shared Sub RemoveFileForcedFN(ByVal iFileFN As String)
        ' A missing file is skipped silently; for an existing one the read-only flag is cleared so
        ' that the delete can succeed.
        If File.Exists(iFileFN) Then
            Try
                Try
                    File.SetAttributes(iFileFN, IO.FileAttributes.Normal)
                Catch ex As Exception
                    BExTrace.WriteException("$ syndir set attrib to normal: " + iFileFN, ex)
                End Try

                File.Delete(iFileFN)
            Catch x As Exception
                BExTrace.WriteException("$Deletion of file" + iFileFN + " failed", x)
            End Try
        End If
    End Sub

    Public Shared Function ResolveFilenameAsURL(ByVal fn As String) As String
        Return "file://" & ResolveFilename(fn)
    End Function

    Public Shared Function ResolveFilenameSafe(ByVal iFN As String) As String
        Dim ResolvedURNString As String = ResolveBWURN(iFN)
        If Not ResolvedURNString Is Nothing Then
            Return ResolvedURNString
        End If

        ' UNC paths ("\\server" or "//server") and drive paths such as "C:\x" are returned
        ' unchanged; "C:" alone has only two characters and gets the root in front.
        If iFN.StartsWith("\\") OrElse iFN.StartsWith("//") Then
            ' unc path - don't resolve
            Return iFN
        ElseIf iFN.Length > 2 AndAlso iFN(1) = ":" Then
            ' drive path - don't resolve
            Return iFN
        End If

        Return CurrentRootFN + iFN
    End Function

    ''' <summary>
    ''' Unlike ResolveFilenameSafe, there is no check for absolute paths, so a full path passed in
    ''' is prefixed with the root too; full paths therefore go to the FN methods.
    ''' </summary>
    Public Shared Function ResolveFilename(ByVal fn As String) As String
        Dim ResolvedURNString As String = ResolveBWURN(fn)
        If ResolvedURNString Is Nothing Then
            Return CurrentRootFN + fn
        Else
            Return ResolvedURNString
        End If
    End Function

    Public Shared Function UnResolveFilename(ByVal iFullfn As String) As String
        ' The reverse of ResolveFilename, with a case-sensitive prefix match: with root
        ' "C:\Temp\bw\", "C:\Temp\bw\a\b.txt" gives "a\b.txt", and any other path comes back
        ' unchanged.
        If iFullfn.StartsWith(CurrentRootFN) Then
            Dim UnResolvedFN As String = iFullfn.Substring(CurrentRootFN.Length)
            BExTrace.WriteLine("Unresolved " & iFullfn & " to " & UnResolvedFN)
            Return UnResolvedFN
        End If
        BExTrace.WriteLine("Unresolve failed " & iFullfn & " to " & iFullfn)
        Return iFullfn
    End Function

    Public Shared Function ExtractPath(ByVal fn As String) As String
        ' fn is passed ByVal, so only this local copy is rectified: "a/b/c.txt" gives "a\b\". A
        ' separator found only at index 0, as in "\c.txt", gives "".
        RectifyDirSep(fn)
        If fn.LastIndexOf(BExFileServices.cDirSep) > 0 Then
            Return fn.Substring(0, fn.LastIndexOf(BExFileServices.cDirSep) + 1)
        Else
            Return ""
        End If
    End Function

    Public Shared Function ExtractPathFull(ByVal Fullfn As String) As String
        RectifyDirSep(Fullfn)
        If Fullfn.LastIndexOf(BExFileServices.cDirSep) > 0 Then
            Return Fullfn.Substring(0, Fullfn.LastIndexOf(BExFileServices.cDirSep) + 1)
        Else
            Return ""
        End If
    End Function

    ' Siehe ExtractFileName unter .NET
    Public Shared Function ExtractFile(ByVal fn As String) As String
        ' Returns the text after the last separator; with no separator, or only one at index 0,
        ' the whole rectified name is returned, and Nothing gives "".
        RectifyDirSep(fn)
        If fn.LastIndexOf(BExFileServices.cDirSep) > 0 Then
            Return fn.Substring(fn.LastIndexOf(BExFileServices.cDirSep) + 1)
        Else
            Return fn
        End If
    End Function

    Public Shared Function ExtractFileName(ByVal fn As String) As String
        RectifyDirSep(fn)
        If fn.LastIndexOf(BExFileServices.cDirSep) > 0 Then
            Return fn.Substring(fn.LastIndexOf(BExFileServices.cDirSep) + 1)
        Else
            Return fn
        End If
    End Function

    ''' <summary>
    ''' see .Net GetExtension 
    ''' </summary>
    Public Shared Function ForceExtension(ByVal iFileName As String, ByVal iNewExtension As String) As String
        ' An empty extension or an empty name returns the input before any separator
        ' rectification.
        If iNewExtension = String.Empty Then
            Return iFileName
        End If

        If iFileName = String.Empty Then
            Return iFileName
        End If

        RectifyDirSep(iFileName)

        If Not iNewExtension.StartsWith(".") Then
            iNewExtension = "." & iNewExtension
        End If

        ' The last '.' or separator decides the case: "a\b.old" becomes "a\b.txt", while
        ' "dir.v1\file" ends in a separator part and becomes "dir.v1\file.txt".
        Dim lStartOfOldExtension As Integer = iFileName.LastIndexOfAny(New Char() {"."c, BExFileServices.cDirSep})

        If lStartOfOldExtension = -1 OrElse iFileName(lStartOfOldExtension) = BExFileServices.cDirSep Then
            ' no extensions yet
            Return iFileName & iNewExtension
        End If

        ' A dot at index 0, as in ".profile", is treated as a bad name, traced and returned
        ' unchanged.
        If lStartOfOldExtension = 0 Then
            '' illegal filename
            BExTrace.WriteLine("$ Bad Filename : " & iFileName)
            Return iFileName
        End If

        Return iFileName.Substring(0, lStartOfOldExtension) & iNewExtension
    End Function
    ''' <summary>
    ''' consequent path would be consequently be forced separator
    ''' </summary>
    ''' <param name="fn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ExtractFileNameWithoutExtension(ByVal fn As String) As String
        ' Only the last extension is removed: "a/b/c.tar.gz" gives "c.tar", and ".hidden" is
        ' returned unchanged.
        Dim FileName As String = ExtractFileName(fn)
        If FileName = String.Empty Then
            Return FileName
        End If

        RectifyDirSep(FileName)

        Dim lStartOfExtension As Integer = FileName.LastIndexOfAny(New Char() {"."c, BExFileServices.cDirSep})

        If lStartOfExtension = -1 OrElse FileName(lStartOfExtension) = BExFileServices.cDirSep Then
            ' no extensions
            Return FileName
        End If

        If lStartOfExtension = 0 Then
            '' illegal filename
            BExTrace.WriteLine("$ Bad Filename : " & FileName)
            Return FileName
        End If
        ' extensions start with dot.
        Return FileName.Substring(0, lStartOfExtension)
    End Function

    Public Shared Function BWFNgifToURN(ByVal gifname As String) As String
        ' IsBWURN always accepts this prefix, but ResolveBWURN maps it only when a matching key is
        ' in the URN table.
        Return "bwgif://" + gifname
    End Function

    ''' <summary>
    ''' Mime path is actually a sub-folder of the temp folder and thus underlies garbage collection, this is only for 
    ''' copy of files which are related to virtual filedrivers
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetMimePathFN() As String
        ' The mime folder lies under the root as "mime\".
        Return ResolveFilename(cMIMEDIRPrefix)
    End Function
    Public Shared Function GetMimePath() As String
        Return cMIMEDIRPrefix
    End Function
    Public Shared ReadOnly Property BExURNs() As Hashtable
        Get
            ' The live table is returned, so callers register a prefix by adding an entry; keys
            ' and values are read with CStr.
            Return smBWURNS
        End Get
    End Property
    Public Shared Function IsBWURN(ByVal iPotentialBWURN As String) As Boolean
        If iPotentialBWURN.StartsWith("bwgif://") Then Return True
        Dim ent As DictionaryEntry
        ' The scan is linear and case-sensitive.
        For Each ent In BExURNs
            ' iterate over all URNs
            If iPotentialBWURN.StartsWith(CStr(ent.Key)) Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Shared Function ResolveBWURN(ByVal iBWURN As String) As String
        Dim ent As DictionaryEntry
        For Each ent In BExURNs
            ' iterate over all URNs
            If iBWURN.StartsWith(CStr(ent.Key)) Then
                Return CStr(ent.Value) + iBWURN.Substring(CStr(ent.Key).Length)
            End If
        Next
        ' Nothing tells ResolveFilename to fall back to putting the root in front.
        Return Nothing
    End Function

    Public Shared Function StripBWURN(ByVal iBWURNPath As String) As String
        If IsBWURN(iBWURNPath) Then
            Return iBWURNPath.Substring(iBWURNPath.IndexOf("://") + 3)
        Else
            Return iBWURNPath
        End If
    End Function

    Public Shared Function ResolveBWURNSafe(ByVal iBWURN As String) As String
        Try
            Return ResolveBWURN(iBWURN)
        Catch e As System.ArgumentException
            Return iBWURN
        End Try
    End Function

    Public Shared Sub RectifyDirSep(ByRef fn As String)
        ' Nothing and "" both become String.Empty, so the path helpers return "" rather than
        ' failing on Nothing.
        If fn Is Nothing OrElse fn.Length = 0 Then
            fn = String.Empty
            Return
        End If
        fn = fn.Replace(cWrongDirSep, cDirSep)
    End Sub

    Public Shared Function RemoveTrailingSlash(ByVal iFoldername As String) As String
        ' Removes one trailing separator after rectifying: "a/b/" gives "a\b".
        RectifyDirSep(iFoldername)
        If iFoldername.EndsWith(cDirSep) Then
            RemoveTrailingSlash = iFoldername.Substring(0, iFoldername.Length - 1)
        Else
            RemoveTrailingSlash = iFoldername
        End If
    End Function

    Private Shared smTerminalServer As [Boolean] = True

    Public Shared Function FullFNURLtoFullFN(ByVal ifullFNURL As System.String) As System.String
        If ifullFNURL.StartsWith("file:///") Then
            Return ifullFNURL.Remove(0, "file:///".Length).Replace("%20", " ")
        ElseIf ifullFNURL.StartsWith("file://") Then
            Return ifullFNURL.Remove(0, "file://".Length).Replace("%20", " ")
        Else
            Return ifullFNURL.Replace("%20", " ")
        End If
    End Function

    Public Shared Function FileNameToURLFn(ByVal iFullFN As System.String) As System.String
        ' Only spaces are escaped, to match FullFNURLtoFullFN.
        Return "file://" & iFullFN.Replace(" ", "%20")
    End Function

    Public Shared Function ForceReloadFile(ByVal fn As String) As Boolean
        BExTrace.WriteLine("ForceReloadFile :" & fn)
        Try
            ' ForceReloadFile bedeutet auch, dass die Ziele nie in einem Installationsverzeichnis liegen
            CreatePath(ExtractPath(fn))
        Catch eX As Exception
            BExTrace.WriteException("ForceReloadFile: Exception when creating path", eX)
        End Try
        For Each myRetrieveDir As String In Retrievedirs
            Try
                ' The copy goes from each Retrievedirs entry plus the relative name onto the
                ' resolved target, overwriting it; the first success returns True, and if every
                ' source fails the result is False.
                File.Copy(myRetrieveDir & fn, ResolveFilename(fn), True)
                Return True
            Catch eX As Exception
                BExTrace.WriteException("ForceReloadFile: Exception", eX)
            End Try
        Next
        Return False
    End Function
    Public Shared Function ForceReloadFileFN(ByVal fullfn As String) As Boolean
        BExTrace.WriteLine("ForceReloadFileFN :" & fullfn)
        Return False
    End Function
    Public Shared Sub CleanUpScratchDirectory()
        Try
            ' Deletes the scratch folder under the root recursively; failures are only traced.
            Dim scratchDir As String = ResolveFilename(cScratchDir)
            If Directory.Exists(scratchDir) Then
                Directory.Delete(scratchDir, True)
            End If
        Catch ex As Exception
            BExTrace.WriteException("$ ", ex)
        End Try
    End Sub

    Public Shared Sub CleanUpTraceDirectory()
        Try
            Dim traceDir As String = ResolveFilename(cTraceDir)
            If Directory.Exists(traceDir) Then
                Directory.Delete(traceDir, True)
            End If
        Catch ex As Exception
            BExTrace.WriteException("$ ", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Each name family has its own counter, starting at 0 in each process, so the first name uses
    ''' 1.
    ''' </summary>
    Private Shared keyscratchno As Integer = 0
    Private Shared keysessionno As Integer = 0
    Private Shared keytracedirno As Integer = 0
    Public Shared LastUniqueTraceDir As String = ""
    Private Shared keytraceno As Integer = 0
    Private Shared keytempno As Integer = 0

    Public Shared Function GetScratchFilename(Optional ByVal extension As String = ".html") As String
        ' Interlocked.Increment returns the new value atomically, so concurrent callers get
        ' different numbers.
        Dim lkeyno As Integer = Threading.Interlocked.Increment(keyscratchno)
        ' "{0,3:#}" right-aligns the number in three characters and the spaces become zeros: 7
        ' gives "007", and 1234 gives "1234". The "/" is left as is by ResolveFilename.
        Return "scratch/scratch" + String.Format("{0,3:#}", lkeyno).Replace(" ", "0") + extension
    End Function

    Public Shared Function GetSessionFilename(Optional ByVal extension As String = ".html") As String
        ' Thread-save number
        Dim lkeyno As Integer = Threading.Interlocked.Increment(keysessionno)
        Return "scratch/session_" + String.Format("{0,3:#}", lkeyno).Replace(" ", "0") + extension
    End Function

    Public Shared Sub SetUniqueTraceDirNumber(ByVal iNum As Integer)
        ' The next GetUniqueTraceDir call uses iNum + 1.
        keytracedirno = iNum
    End Sub

    Public Shared Function GetUniqueTraceDir() As String
        keytracedirno = keytracedirno + 1
        ' Gives names such as "trace/trc_004\" and keeps the last one in LastUniqueTraceDir.
        LastUniqueTraceDir = "trace/" + "trc_" + String.Format("{0,3:#}", keytracedirno).Replace(" ", "0") + BExFileServices.cDirSep
        Return LastUniqueTraceDir
    End Function

    Public Shared Function GetUniqueTraceDir(ByVal foldernamepostfix As String) As String
        ' Only the final name part of the postfix is used: "x/run" gives "trace\trc_005run\". Both
        ' overloads share one counter.
        Dim fnfile As String = ExtractFile(foldernamepostfix)

        keytracedirno = keytracedirno + 1
        LastUniqueTraceDir = cTraceDir + BExFileServices.cDirSep + "trc_" + String.Format("{0,3:#}", keytracedirno).Replace(" ", "0") + fnfile + BExFileServices.cDirSep
        Return LastUniqueTraceDir
    End Function

    Public Shared Function GetTraceDir() As String
        ' Full trace folder with a trailing separator; GetTraceDirFullRoot returns the same folder
        ' without it.
        Return CurrentRootFN + cTraceDir + BExFileServices.cDirSep

    End Function

    Public Shared Function GetTraceDirFullRoot() As String
        Return ResolveFilename(cTraceDir)
    End Function

    Public Shared Function GetTraceKey(Optional ByVal root As String = "trace\", Optional ByVal extension As String = ".html") As String
        keytraceno = 1 + keytraceno
        ' With the default root, this gives names such as "trace\trc_003.html".
        Return root + "trc_" + String.Format("{0,3:#}", keytraceno).Replace(" ", "0") + extension
    End Function


    Public Shared Function GetTempKey(Optional ByVal ifnInfix As String = "", Optional ByVal iExtension As String = ".xhtml") As String
        keytempno = keytempno + 1
        ' With infix "_a", this gives names such as "temp/tmp_002_a.xhtml".
        Return "temp/" + "tmp_" + String.Format("{0,3:#}", keytempno).Replace(" ", "0") + ifnInfix + iExtension
    End Function


    Public Shared Function IsTerminalServer() As Boolean
        ' Bestimmt alles, was unter Terminalserver laeuft, als Terminalserver -- gemeint sind Negativausprägungen
        Try
            Dim lTerminalServer As String = BExRegistryServices.GetEnvironmentVariableThrowing("TerminalServer")
            ' Any value other than "", "0" or a case-insensitive "false" counts as a terminal
            ' server, so "1" or "yes" gives True; a missing variable throws and gives False.
            If Not lTerminalServer = String.Empty AndAlso Not lTerminalServer = "0" AndAlso Not lTerminalServer.ToLower = "false" Then
                Return True
            End If
        Catch
            'throws an exception if not terminalserver
            Return False
        End Try
        Return False
    End Function

    Public Shared Function SafeTerminalServerUserDirectory() As String
        BExTrace.WriteLine("$ Get Safe TS User Directory")
        Dim environmentspecialFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        BExTrace.WriteLine("Environment.SpecialFolder: " + environmentspecialFolder)
        Try
            Dim windowsHOMEDRIVE As String = BExRegistryServices.GetEnvironmentVariableThrowing("HOMEDRIVE")
            BExTrace.WriteLine("$ Returning Homedrive & (""\"") : " + windowsHOMEDRIVE)
            ' A home drive of "H:" is returned as "H:\"; an empty value or an exception falls back
            ' to the Personal (Documents) folder.
            If Not windowsHOMEDRIVE = String.Empty Then
                If Not windowsHOMEDRIVE.EndsWith(cDirSep) Then
                    Return windowsHOMEDRIVE + cDirSep
                Else
                    Return windowsHOMEDRIVE
                End If
            End If
        Catch
            Return environmentspecialFolder
        End Try
        Return environmentspecialFolder
    End Function

    Public Shared Function ForceUTF8EncodingDeclarationinXML(ByVal iString As [String]) As [String]
        If iString = String.Empty Then
            Return iString
        End If

        ' A leading U+FEFF byte order mark character is dropped. Every case-sensitive "utf-16" in
        ' the text is then replaced, not only the one in the XML declaration, and the text itself
        ' is not re-encoded.
        If iString(0) = ChrW(65279) Then
            Return iString.Substring(1).Replace("utf-16", "utf-8")
        End If
        Return iString.Replace("utf-16", "utf-8")
    End Function
    Public Shared Function StripBOM(ByVal iString As [String]) As [String]
        If iString = String.Empty Then
            Return iString
        End If

        If iString(0) = ChrW(65279) Then
            Return iString.Substring(1)
        End If
        Return iString
    End Function

    Private Shared Function ExecuteProcess(ByVal iFilename As String, Optional ByVal iTimeoutMillisec As Integer = 5000) As Integer
        ' With Wait set, Shell blocks for up to the timeout and returns 0 if the process has
        ' ended, or its process ID if it is still running; MinimizedNoFocus starts it minimized
        ' without taking focus.
        Return Shell(iFilename, AppWinStyle.MinimizedNoFocus, True, iTimeoutMillisec)

        ' a winstyle of hide would try to hide an active maxized or visible window instance of analyzer
    End Function
End Class
