Imports Xunit.Abstractions
Imports Xunit.Sdk

<Assembly: TestCollectionOrderer("Telefon_Detail.Tests.Poradi", "Tests")>

''' <summary>
''' Runs the test classes by name, Konec (the program's exit) last; a class that names it as its
''' test case orderer runs its tests by name too.
''' </summary>
Public Class Poradi
    Implements ITestCollectionOrderer, ITestCaseOrderer

    Public Function OrderTestCollections(kolekce As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return kolekce.OrderBy(Function(k) k.DisplayName.EndsWith(".Konec")).ThenBy(Function(k) k.DisplayName)
    End Function

    Public Function OrderTestCases(Of T As ITestCase)(pripady As IEnumerable(Of T)) As IEnumerable(Of T) Implements ITestCaseOrderer.OrderTestCases
        Return pripady.OrderBy(Function(p) p.TestMethod.Method.Name, StringComparer.Ordinal)
    End Function
End Class
