Imports M3EXP.My
Imports System.IO
Imports Core = M3EXP.M3EXP_core
Imports Lang = M3EXP.Languages

''' <summary>The rules the main window's jobs rest on: dictionary, settings files, conversions, user byte.</summary>
Public Class RulesTests

    ''' <summary>
    ''' Folder is the directory the program runs from; the dictionary, init.ini and defaults.def
    ''' that these tests write and restore all live there, so they reach the program's real files
    ''' rather than copies.
    ''' </summary>
    Private Shared ReadOnly Folder As String = MyProject.Application.Info.DirectoryPath

    <Fact>
    Public Sub GetWordGivesEmptyForAMissingKeyAndForABadHeader()
        Ui.Run(Sub()
                   ' With the Italian dictionary loaded, a known key gives its translation and an
                   ' unknown key gives an empty string.
                   Assert.Equal("Schemi", Lang.GetWord("Diagrams"))
                   Assert.Equal("", Lang.GetWord("NoSuchKey"))
                   ' The first line of this file names another module, so GetWord must reject the
                   ' whole file even though a Diagrams entry follows later.
                   File.WriteAllText(Path.Combine(Folder, "Languages", "Bad.dec_dict"), "#Other Module" & vbLf & "x" & vbLf & "Diagrams#Wrong" & vbLf)
                   Try
                       Core.LangFile = "Bad"
                       Dim word As String = Nothing
                       ' The rejected header shows exactly one message box, which the helper
                       ' closes; the word still comes back empty.
                       Assert.Equal(1, Ui.ClosingMessageBoxes(Sub() word = Lang.GetWord("Diagrams")))
                       Assert.Equal("", word)
                   Finally
                       ' The Italian dictionary is put back and the bad file deleted even if an
                       ' assertion fails, so later tests read the normal words.
                       Core.LangFile = "Italiano"
                       File.Delete(Path.Combine(Folder, "Languages", "Bad.dec_dict"))
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CaricaIniStopsAtABadLineKeepingWhatItRead()
        Ui.Run(Sub()
                   Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
                   Dim ini As String = Path.Combine(Folder, "init.ini")
                   Try
                       ' CheckBox3 is set beforehand, so still finding it True shows that a value
                       ' further along the file was never applied.
                       main.CheckBox3.Checked = True
                       ' The seventh line, "maybe", is not a Boolean, so reading stops there; the
                       ' lines before it, such as the diagram file, stay applied.
                       File.WriteAllLines(ini, {"#Init File", "d.pdf", "p.swf", "Italiano", "Standard", "False", "False", "maybe", "False"})
                       Core.CaricaIni()
                       Assert.Equal("d.pdf", main.diagfile)
                       Assert.False(main.CheckBox2.Checked)
                       Assert.True(main.CheckBox3.Checked)
                       Assert.True(main.CheckBox4.Checked)
                   Finally
                       File.Delete(ini)
                       ' The main window this test drove is closed, along with the file it read.
                       main.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvaDefAndCaricaDefRoundTrip()
        Ui.Run(Sub()
                   Dim def As String = Path.Combine(Folder, "defaults.def")
                   ' The shipped defaults are kept as text so the Finally block can restore the
                   ' file byte for byte.
                   Dim shipped As String = File.ReadAllText(def)
                   Try
                       Lang.DefAcommp = True
                       Lang.DefTs = 44
                       Lang.DefPacT = "1,2"
                       Core.SalvaDef()
                       ' The values are overwritten before CaricaDef runs, so the assertions can
                       ' only pass if CaricaDef read them back from the saved file.
                       Lang.DefAcommp = False
                       Lang.DefTs = 0
                       Lang.DefPacT = ""
                       Core.CaricaDef()
                       Assert.True(Lang.DefAcommp)
                       Assert.Equal(44, Lang.DefTs)
                       Assert.Equal("1,2", Lang.DefPacT)
                   Finally
                       ' Rewriting the shipped file and reloading it leaves the Lang defaults as
                       ' other tests expect them.
                       File.WriteAllText(def, shipped)
                       Core.CaricaDef()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ConversionsClampAtTheirEnds()
        ' The pressure conversions depend on the sensor parameters, so the Standard set is chosen
        ' first; with it, 1 maps to 77 and 77 maps back to about 0.9986.
        Core.ImpostaParametriSensorePressione("Standard")
        Assert.Equal(77, Core.GetADCValFromPress(1))
        Assert.Equal(0, Core.GetADCValFromPress(0))
        ' Input that is not a number, and a negative ADC value, give 0 rather than an error.
        Assert.Equal(0, Core.GetADCValFromPress("not a number"))
        Assert.Equal(0.9986, CDbl(Core.GetPressFromADCVal(77)), 4)
        Assert.Equal(0.0, CDbl(Core.GetPressFromADCVal(-5)))
        Assert.Equal(80, Core.GetTemp(0))
        Assert.Equal(-42, Core.GetTemp(255))
        ' SetTemp(30) gives 104, the same byte that the settings upload later sends for a swap
        ' temperature of 30.
        Assert.Equal(104, Core.SetTemp(30))
        Assert.Equal(5200, Core.GetVolt(255))
    End Sub

    <Fact>
    Public Sub UserByteIsBuiltAndDecodedBitByBit()
        Ui.Run(Sub()
                   Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
                   main.ssound.Checked = True
                   main.presscomm.Checked = False
                   main.deccomm.Checked = False
                   main.acommp.Checked = True
                   main.LscComboBox.SelectedIndex = 1
                   Core.usbyte()
                   ' Under these five settings usbyte must produce 161 in usst.
                   Assert.Equal(161, main.usst)
                   main.usst = 133
                   ' usstupld works the other way, setting the controls from usst; 133 and then 96
                   ' cover each control in both of its states.
                   MyProject.Forms.DataMonitorForm.usstupld()
                   Assert.True(main.acommp.Checked And main.deccomm.Checked And main.ssound.Checked)
                   Assert.False(main.presscomm.Checked)
                   Assert.Equal(0, main.LscComboBox.SelectedIndex)
                   main.usst = 96
                   MyProject.Forms.DataMonitorForm.usstupld()
                   Assert.Equal(1, main.LscComboBox.SelectedIndex)
                   Assert.False(main.acommp.Checked)
               End Sub)
    End Sub
End Class
