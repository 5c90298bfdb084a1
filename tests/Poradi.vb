Imports Xunit.Abstractions

<Assembly: TestCollectionOrderer("Telefon_Detail.Tests.Poradi", "Tests")>

''' <summary>Runs the test classes by name, Konec (the program's exit) last.</summary>
Public Class Poradi
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(kolekce As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return kolekce.OrderBy(Function(k) k.DisplayName.EndsWith(".Konec")).ThenBy(Function(k) k.DisplayName)
    End Function
End Class
