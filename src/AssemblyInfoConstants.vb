Public Class AssemblyInfoConstants
    Public Const AssemblyCompany As String = "SAP"
    Public Const AssemblyProduct As String = "SAP BW Business Explorer"
    Public Const AssemblyCopyright As String = "(c) 2003-2021, SAP SE"
    Public Const AssemblyTrademark As String = ""
    Public Const AssemblyCulture As String = ""
    ' major.minor.build. revision numbers are determined by  
    ' Deployment task fetch of the definition line from NWInstallcfg.xml
    ' release= Main_Release.CSR_Package_Number -> Patch-Level
    Public Const AssemblyVersion As String = "8000.1.400."
    Public Const AssemblyRevision As String = "0"
    ''' <summary>
    ''' Kept equal to AssemblyVersion, trailing dot included.
    ''' </summary>
    Public Const AssemblyFileVersion As String = "8000.1.400."
End Class
