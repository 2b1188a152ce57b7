Imports Xunit
Imports Xunit.Abstractions

' The log's settings and the SOAP log switch are process-wide, so tests run one after another, by
' collection name. "Framework" runs first: under Mono 6.8 the SOAP extension from the config runs
' only while no other SOAP client has been built in the process. "Web request" runs last: from then on
' Mono's System.Web reads web configuration, which doesn't list the program's SOAP extensions.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("Tests.ByName", "Tests")>

Public Class ByName
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(iCollections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return iCollections.OrderBy(Function(c) c.DisplayName, StringComparer.Ordinal)
    End Function
End Class
