Imports Microsoft.Win32

''' <summary>
''' Works on keys of its own (Software\SAP\BEx\RegistryTests and names with a fresh id) and deletes
''' them again.
''' </summary>
Public Class RegistryTests
    Implements IDisposable

    Private Const cSubKey As String = "RegistryTests"
    ''' <summary>
    ''' A fresh id per instance keeps the machine, class and VB setting names apart from those of
    ''' other runs.
    ''' </summary>
    Private ReadOnly mId As String = Guid.NewGuid.ToString("N")

    Public Sub Dispose() Implements IDisposable.Dispose
        ' With only the subkey, RegistryDelete removes the whole subkey after each test.
        BExRegistryServices.RegistryDelete(cSubKey)
    End Sub

    <Fact>
    Public Sub UserSettingsRoundTrip()
        BExRegistryServices.RegistrySet(cSubKey, "Text", "value")
        BExRegistryServices.RegistrySetInt(cSubKey, "Number", 42)
        BExRegistryServices.RegistrySetBool(cSubKey, "Flag", True)
        BExRegistryServices.RegistrySetEnum(cSubKey, "Level", TraceLevel.Warning)
        ' Each getter takes the default to use as its last argument.
        Assert.Equal("value", BExRegistryServices.RegistryGet(cSubKey, "Text", "default"))
        Assert.Equal(42, BExRegistryServices.RegistryGetInt(cSubKey, "Number", 7))
        Assert.True(BExRegistryServices.RegistryGetBool(cSubKey, "Flag", False))
        Assert.Equal(TraceLevel.Warning, BExRegistryServices.RegistryGetEnum(cSubKey, "Level", GetType(TraceLevel), TraceLevel.Off))
    End Sub

    <Fact>
    Public Sub MissingOrBadValuesGiveTheDefault()
        BExRegistryServices.RegistrySet(cSubKey, "Text", "not a number")
        ' A missing subkey or a missing value gives the default.
        Assert.Equal("default", BExRegistryServices.RegistryGet(cSubKey & "\Missing", "Text", "default"))
        Assert.Equal("default", BExRegistryServices.RegistryGet(cSubKey, "Missing", "default"))
        ' A string that does not parse as an integer, a Boolean or an enum name gives the default.
        Assert.Equal(7, BExRegistryServices.RegistryGetInt(cSubKey, "Text", 7))
        Assert.True(BExRegistryServices.RegistryGetBool(cSubKey, "Text", True))
        Assert.Equal(TraceLevel.Off, BExRegistryServices.RegistryGetEnum(cSubKey, "Text", GetType(TraceLevel), TraceLevel.Off))
    End Sub

    <Fact>
    Public Sub DeleteRemovesAValueOrTheWholeSubkey()
        BExRegistryServices.RegistrySet(cSubKey, "One", "1")
        BExRegistryServices.RegistrySet(cSubKey, "Two", "2")
        ' With a value name, RegistryDelete removes only that value and keeps the others.
        BExRegistryServices.RegistryDelete(cSubKey, "One")
        Assert.Equal("gone", BExRegistryServices.RegistryGet(cSubKey, "One", "gone"))
        Assert.Equal("2", BExRegistryServices.RegistryGet(cSubKey, "Two", "gone"))
        BExRegistryServices.RegistryDelete(cSubKey)
        ' With only the subkey, it removes the subkey itself from HKEY_CURRENT_USER.
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\SAP\BEx\" & cSubKey))
    End Sub

    <Fact>
    Public Sub MachineKeysAreWrittenAndCounted()
        Dim lKey As String = "SOFTWARE\RegistryTests" & mId
        Try
            ' The value goes under lKey\Sub, and a missing sub-part gives the default.
            BExRegistryServices.RegistrySetHKLMNamed(lKey, "Sub", "Name", "machine")
            Assert.Equal("machine", BExRegistryServices.RegistryGetHKLMNamed(lKey, "Sub", "Name", "default"))
            Assert.Equal("default", BExRegistryServices.RegistryGetHKLMNamed(lKey, "Missing", "Name", "default"))
            ' Counters under cSAPBEXHKLM\FrontendUsage start at 1 and rise by one per call;
            ' Finally removes both the key and the counter.
            Assert.Equal(1, BExRegistryServices.RegistryIncrementHKLM("RegistryTests" & mId))
            Assert.Equal(2, BExRegistryServices.RegistryIncrementHKLM("RegistryTests" & mId))
        Finally
            Registry.LocalMachine.DeleteSubKeyTree(lKey)
            Registry.LocalMachine.OpenSubKey(BExRegistryServices.cSAPBEXHKLM & "\FrontendUsage", True).DeleteValue("RegistryTests" & mId)
        End Try
    End Sub

    <Fact>
    Public Sub ComponentsAreFoundThroughTheirClassId()
        Dim lProgId As String = "RegistryTests" & mId & ".Connect"
        Dim lClsId As String = "{" & mId & "}"
        Dim lServer As String = GetType(BExRegistryServices).Assembly.Location
        ' A fake ProgID points to a class id whose InProcServer32 is this library's own assembly,
        ' so CheckComponentInstalled can follow the chain to a file.
        Registry.ClassesRoot.CreateSubKey(lProgId & "\clsid").SetValue("", lClsId)
        Registry.ClassesRoot.CreateSubKey("clsid\" & lClsId & "\InProcServer32").SetValue("", lServer)
        Try
            Dim lVersion As Object = ""
            Assert.True(BExRegistryServices.CheckComponentInstalled(lProgId, lVersion))
            ' The version comes back through the ByRef argument and equals the assembly's file
            ' version.
            Assert.Equal(AssemblyInfoConstants.AssemblyFileVersion & AssemblyInfoConstants.AssemblyRevision, lVersion)
            ' An unregistered ProgID gives False, and the version argument may be left out.
            Assert.False(BExRegistryServices.CheckComponentInstalled("RegistryTests" & mId & ".Unknown"))
            ' RegistryGetHKCR reads the default value of the ProgID's clsid subkey, and
            ' registryEntry reads the same class entry with "" as the value name.
            Assert.Equal(lClsId, BExRegistryServices.RegistryGetHKCR(lProgId, "clsid"))
            Assert.Equal(lServer, BExRegistryServices.registryEntry("clsid\" & lClsId & "\InProcServer32", ""))
        Finally
            Registry.ClassesRoot.DeleteSubKeyTree(lProgId)
            Registry.ClassesRoot.DeleteSubKeyTree("clsid\" & lClsId)
        End Try
    End Sub

    <Fact>
    Public Sub AppSettingsComeFromTheConfigFile()
        ' The RegistryTests.* keys must be in the test application's configuration with these
        ' values; missing keys and a non-numeric number give the default.
        Assert.Equal("from config", BExRegistryServices.GetApplicationSetting("RegistryTests.Text", "default"))
        Assert.Equal("default", BExRegistryServices.GetApplicationSetting("RegistryTests.Missing", "default"))
        Assert.Equal(42, BExRegistryServices.GetApplicationSettingInt("RegistryTests.Number", 7))
        Assert.Equal(7, BExRegistryServices.GetApplicationSettingInt("RegistryTests.BadNumber", 7))
        Assert.True(BExRegistryServices.GetApplicationSettingBool("RegistryTests.Flag", False))
        Assert.False(BExRegistryServices.GetApplicationSettingBool("RegistryTests.Missing", False))
    End Sub

    <Fact>
    Public Sub ConfigWinsOverRegistryOverDefault()
        BExRegistryServices.RegistrySet(cSubKey, "BothInConfig", "registry")
        BExRegistryServices.RegistrySet(cSubKey, "OnlyInRegistry", "registry")
        ' GetRegAppSetting takes the configuration first, then the registry subkey, then the
        ' default.
        Assert.Equal("config", BExRegistryServices.GetRegAppSetting(cSubKey, "BothInConfig", "default"))
        Assert.Equal("registry", BExRegistryServices.GetRegAppSetting(cSubKey, "OnlyInRegistry", "default"))
        Assert.Equal("default", BExRegistryServices.GetRegAppSetting(cSubKey, "Nowhere", "default"))
    End Sub

    <Fact>
    Public Sub VbSettingsAndEnvironmentVariablesReadBack()
        BExRegistryServices.SaveSetting("RegistryTests" & mId, "Section", "Key", "setting")
        ' GetAllSettings returns one row per key, with the key in column 0 and its value in column
        ' 1.
        Dim lSettings As String(,) = BExRegistryServices.GetAllSettings("RegistryTests" & mId, "Section")
        Assert.Equal("Key", lSettings(0, 0))
        Assert.Equal("setting", lSettings(0, 1))
        DeleteSetting("RegistryTests" & mId)
        Environment.SetEnvironmentVariable("REGISTRYTESTS_VARIABLE", mId)
        ' GetEnvironmentVariable sees a variable set in this process.
        Assert.Equal(mId, BExRegistryServices.GetEnvironmentVariable("REGISTRYTESTS_VARIABLE"))
    End Sub

End Class
