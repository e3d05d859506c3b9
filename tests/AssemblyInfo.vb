Imports Xunit.Abstractions

' BExTrace, the registry and the current folder are process-wide: the test classes run one after
' another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("com.sap.bi.et.common.Tests.RegistryTestsFirst", "comsapbietcommon.Tests")>

''' <summary>
''' Under Mono, System.Web's encoders (EscapingServices) put the web configuration in place of the
''' program's own, and App.config is no longer read after them. RegistryTests, which reads it, runs
''' first; xunit otherwise orders the test classes differently on every run.
''' </summary>
Public Class RegistryTestsFirst
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(ByVal iCollections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return iCollections.OrderBy(Function(lCollection) Not lCollection.DisplayName.EndsWith(".RegistryTests"))
    End Function

End Class
