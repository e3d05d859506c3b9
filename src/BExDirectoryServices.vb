' Collects the paths of files matching a pattern in one directory and, when asked, in its
' subdirectories by recursion, with iLevel counting depth. The depth cap throws outside the Try,
' so it escapes every recursive call to the first caller. Caught permission, argument or
' missing-directory errors give an empty list for that directory only, so siblings are still
' collected.
Option Strict On
Option Explicit On

Imports System.Collections

Public Class BExDirectoryServices
    ''' <summary>
    ''' Levels 0 through 25 are read, so the start directory plus 25 nested levels; level 26 throws.
    ''' </summary>
    Public Const cDirLevelLimit As Integer = 25

    ''' <summary>
    ''' Each nested call passes iLevel + 1, so a caller starting at 0 gets the full depth allowance.
    ''' </summary>
    Public Shared Function GetFiles(ByVal iPath As String, ByVal iPattern As String, Optional ByVal iRecurse As Boolean = False, Optional ByVal iLevel As Integer = 0) As ArrayList
        If iLevel > cDirLevelLimit Then
            Throw New Exception("Directories nested too deep")
        End If
        Dim oFiles As String() = Nothing
        Try
            oFiles = IO.Directory.GetFiles(iPath, iPattern)

            If oFiles Is Nothing Then
                Return New ArrayList
            End If
        Catch ae As ArgumentNullException
            BExTrace.WriteException(" ", ae)
        Catch se As Security.SecurityException
            Console.WriteLine("The caller does not have the required permission.")
            Return New ArrayList
        Catch ae As ArgumentException
            Console.WriteLine("Path is an empty string, contains only white spaces, or contains invalid characters.")
            Return New ArrayList
        Catch dnfe As IO.DirectoryNotFoundException
            Console.WriteLine("The path encapsulated in the Directory object does not exist.")
            Return New ArrayList
        End Try

        ' The result lists this directory's own matches first, then each subdirectory's results in
        ' the order GetDirectories returns them.
        Dim oReturnArr As ArrayList = New ArrayList(oFiles)

        If iRecurse Then
            Dim oSubFileList As ArrayList
            For Each oDir As String In IO.Directory.GetDirectories(iPath)
                oSubFileList = GetFiles(oDir, iPattern, True, iLevel + 1)
                If oSubFileList IsNot Nothing Then
                    oReturnArr.AddRange(oSubFileList)
                End If
            Next

        End If

        Return oReturnArr
    End Function

End Class
