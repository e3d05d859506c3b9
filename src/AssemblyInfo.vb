Imports System.Reflection

' The assembly's identity, fed from AssemblyInfoConstants.
<Assembly: AssemblyCompany(AssemblyInfoConstants.AssemblyCompany)>
<Assembly: AssemblyProduct(AssemblyInfoConstants.AssemblyProduct)>
<Assembly: AssemblyCopyright(AssemblyInfoConstants.AssemblyCopyright)>
<Assembly: AssemblyTrademark(AssemblyInfoConstants.AssemblyTrademark)>
<Assembly: AssemblyCulture(AssemblyInfoConstants.AssemblyCulture)>
<Assembly: AssemblyVersion(AssemblyInfoConstants.AssemblyVersion & AssemblyInfoConstants.AssemblyRevision)>
<Assembly: AssemblyFileVersion(AssemblyInfoConstants.AssemblyFileVersion & AssemblyInfoConstants.AssemblyRevision)>
