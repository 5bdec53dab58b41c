Imports M3EXP.My
Imports Xunit.Abstractions
<Assembly: TestCollectionOrderer("Tests.RegistrationLast", "Tests")>

''' <summary>
''' Installation registration. Today's year is past the 15 that a read takes for "not registered",
''' so after it every read registers again: it runs last.
''' </summary>
Public Class RegistrationTests

    <Fact>
    Public Sub AReadOfAnUnregisteredEcuWritesTheInstallerAndToday()
        Ui.Run(Sub()
                   Dim main = EcuJobsTests.Setup()
                   EcuJobsTests.Upload(main, "EC300123", "Altro", "010120")
                   Assert.True(Ui.WaitFor(Function() main.instll.Text.Trim() = "Altro" AndAlso main.instdt.Text = "Non eseguita", 20))
                   Assert.True(Ui.WaitFor(Function() main.instll.Text.Trim() = main.utente, 60))
                   Assert.Equal("Officina Rossi", main.utente)
                   Assert.Equal(Format(Now, "ddMM") & (Now.Year - 2000), MyProject.Forms.Uploader.Datainst)
               End Sub)
    End Sub
End Class

Public Class RegistrationLast
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(ByVal collections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return collections.OrderBy(Function(c) c.DisplayName.Contains(NameOf(RegistrationTests)))
    End Function
End Class
