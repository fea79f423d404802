Imports Xunit.Abstractions

<Assembly: TestCollectionOrderer("Konstruktion.Tests.ProgrammendeZuletzt", "Konstruktion.Tests")>

''' <summary>Runs the test that ends the program after all others.</summary>
Public Class ProgrammendeZuletzt
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(testCollections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        ' OrderBy on a Boolean puts False before True, so only the collection whose name ends in
        ' ProgrammendeTests moves to the end. The others keep their order because OrderBy is
        ' stable.
        Return testCollections.OrderBy(Function(c) c.DisplayName.EndsWith(NameOf(ProgrammendeTests)))
    End Function
End Class

Public Class ProgrammendeTests

    <Fact>
    Public Sub SchließenDesHauptmenüsBeendetDasProgramm()
        Run(Sub()
                Dim f = Reiter("TP_Englisch")
                Ctl(f, "BTM_Vokabel_Neu").PerformClick()
                f.Close()
                ' The vocabulary window opened by the click must close together with the main
                ' menu, leaving no open form.
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub
End Class
