Imports M3EXP.My

''' <summary>The start: the main window as the program itself creates and shows it.</summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensAndButton4ShowsTheReport()
        Ui.Run(Sub()
                   Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
                   main.Show()
                   Assert.True(main.Visible)
                   Ui.ClickLink(main.LinkLabel2)
                   main.Button4.PerformClick()
                   Assert.True(MyProject.Forms.rapp.Visible)
                   Assert.EndsWith(" : " & main.serno.Text, MyProject.Forms.rapp.Label1.Text)
               End Sub)
    End Sub
End Class
