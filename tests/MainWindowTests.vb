Imports M3EXP.My
Imports System.IO

''' <summary>The main window's jobs, through the window as the start joins it.</summary>
Public Class MainWindowTests

    ''' <summary>
    ''' The application folder, where these tests look for init.ini and the Diagrams folder.
    ''' </summary>
    Private Shared ReadOnly Folder As String = MyProject.Application.Info.DirectoryPath

    ''' <summary>A newly started main window.</summary>
    Private Shared Function Shown() As Global.M3EXP.M3EXP
        ' Setting the My.Forms default instance to Nothing disposes the current window, so the
        ' next read builds a new one and its Load runs again.
        MyProject.Forms.M3EXP = Nothing
        Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub LoadFillsTheListsAndTheLanguageChoiceTranslates()
        Ui.Run(Sub()
                   Dim main = Shown()
                   ' Both lists are sorted before comparing, so the order in which the window
                   ' fills them does not matter.
                   Assert.Equal({"English", "Italiano"}, main.ComboBox2.Items.Cast(Of String).OrderBy(Function(x) x))
                   Assert.Equal({"Extended", "Standard"}, main.ComboBox4.Items.Cast(Of String).OrderBy(Function(x) x))
                   Assert.Equal("AUTO", main.PortID.Text)
                   ' The window starts in Italian, as the LinkLabel1 text shows; the Finally
                   ' switches back so later tests also start that way.
                   Assert.Equal("Monitor in tempo reale", main.LinkLabel1.Text)
                   Assert.NotEqual("", main.scl1.Text)
                   ' Once dcktimer stops, the window is expected to have checked connect by
                   ' itself.
                   Assert.True(Ui.WaitFor(Function() Not main.dcktimer.Enabled))
                   Assert.True(main.connect.Checked)
                   Try
                       main.ComboBox2.SelectedItem = "English"
                       ' Choosing a language must translate the open window at once, with no
                       ' restart.
                       Assert.Equal("Real Time Monitor", main.LinkLabel1.Text)
                   Finally
                       main.ComboBox2.SelectedItem = "Italiano"
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SideLinksShowTheirFrame()
        Ui.Run(Sub()
                   Dim main = Shown()
                   ' Each link must show its own frame and hide the one shown before.
                   Ui.ClickLink(main.LinkLabel2)
                   Assert.True(main.SetupFrame.Visible)
                   Assert.False(main.MonitFrame.Visible)
                   Ui.ClickLink(main.LinkLabel3)
                   Assert.True(main.GroupBox21.Visible)
                   Assert.False(main.SetupFrame.Visible)
                   Ui.ClickLink(main.LinkLabel4)
                   Assert.True(main.AboutFrame.Visible)
                   Ui.ClickLink(main.LinkLabel1)
                   Assert.True(main.MonitFrame.Visible)
                   Assert.False(main.AboutFrame.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitSavesTheSettingsAndTheNextStartReadsThem()
        Ui.Run(Sub()
                   Dim main = Shown()
                   Try
                       main.CheckBox9.Checked = False
                       main.ComboBox2.SelectedItem = "English"
                       ' LinkLabel6 closes the window, which must then be disposed and have
                       ' written init.ini into the application folder.
                       Ui.ClickLink(main.LinkLabel6)
                       Assert.True(main.IsDisposed)
                       Assert.True(File.Exists(Path.Combine(Folder, "init.ini")))
                       ' A new start must read the saved file: CheckBox9 off also hides
                       ' manometro_map, and the English text shows the language was kept.
                       main = Shown()
                       Assert.False(main.CheckBox9.Checked)
                       Assert.False(main.manometro_map.Visible)
                       Assert.Equal("Real Time Monitor", main.LinkLabel1.Text)
                   Finally
                       ' Deleting init.ini and resetting the shared LangFile, which outlives the
                       ' window, keeps the next start from seeing this test's saved settings or
                       ' English.
                       File.Delete(Path.Combine(Folder, "init.ini"))
                       main.Close()
                       Global.M3EXP.M3EXP_core.LangFile = "Italiano"
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub RestoreDefaultsShowsTheDefaultsFile()
        Ui.Run(Sub()
                   Dim main = Shown()
                   Ui.ClickLink(main.LinkLabel2)
                   ' These are the values of the defaults file, the same as the Ecu module's
                   ' starting EEPROM, which EcuJobsTests writes back through this button.
                   main.Button2.PerformClick()
                   Assert.Equal("30", main.SwapTemperatureCombo.Text)
                   Assert.Equal("10", main.ColdTemperatureCombo.Text)
                   Assert.Equal("0,7", main.compresst.Text)
                   Assert.Equal("0,7", main.comdepresst.Text)
                   Assert.Equal("0,5", main.tacp.Text)
                   Assert.True(main.tcomm.Checked)
                   Assert.False(main.acommp.Checked)
                   Assert.True(main.ssound.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub SensorChoiceChangesEveryPressureConversion()
        Ui.Run(Sub()
                   Dim main = Shown()
                   Try
                       main.ComboBox4.SelectedItem = "Standard"
                       ' The same ADC value of 100 gives exactly twice the pressure with the
                       ' Extended sensor (2.5872 against 1.2936), checked to three decimals.
                       Assert.Equal(1.2936, CDbl(Global.M3EXP.M3EXP_core.GetPressFromADCVal(100)), 3)
                       main.ComboBox4.SelectedItem = "Extended"
                       Assert.Equal(2.5872, CDbl(Global.M3EXP.M3EXP_core.GetPressFromADCVal(100)), 3)
                   Finally
                       ' GetPressFromADCVal is shared, so Standard is left selected for the tests
                       ' that run after this one.
                       main.ComboBox4.SelectedItem = "Standard"
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ADiagramLinkHandsItsFileToXdgOpen()
        Ui.Run(Sub()
                   Dim extra = Enumerable.Range(1, 5).Select(Function(i) Path.Combine(Folder, "Diagrams", "Extra " & i & ".txt")).ToArray()
                   Dim bin As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                   Dim record As String = Path.Combine(bin, "record")
                   Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
                   Directory.CreateDirectory(bin)
                   ' A fake xdg-open placed first on PATH appends its arguments as one line to the
                   ' record file; VB strings have no escapes, so the backslash-n reaches printf,
                   ' which turns it into the newline.
                   File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s\n' ""$*"" >> '" & record & "'" & vbLf)
                   ' The script must be executable to be run through PATH; WaitForExit makes sure
                   ' chmod has finished before the window starts.
                   Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
                   Environment.SetEnvironmentVariable("PATH", bin & ":" & searchPath)
                   Try
                       ' Seven files: the first six fill the six links.
                       For Each f As String In extra
                           ' Empty files are enough, since only their names fill the links.
                           File.WriteAllText(f, "")
                       Next
                       Dim main = Shown()
                       Assert.DoesNotContain("", {main.scl1.Text, main.scl2.Text, main.scl3.Text, main.scl4.Text, main.scl5.Text, main.scl6.Text})
                       Ui.ClickLink(main.LinkLabel3)
                       Ui.ClickLink(main.scl1)
                       ' The record is read only once it ends with a newline, so a line still
                       ' being written is not taken.
                       Assert.True(Ui.WaitFor(Function() File.Exists(record) AndAlso File.ReadAllText(record).EndsWith(vbLf)))
                       Dim opened As String = File.ReadAllText(record).TrimEnd()
                       ' The link text is the file name, so the opened path must be that name
                       ' inside Diagrams.
                       Assert.Equal(Path.Combine(Folder, "Diagrams", main.scl1.Text), opened)
                       Assert.True(File.Exists(opened))
                   Finally
                       ' PATH, the temporary folder and the extra files are restored even when an
                       ' assertion fails, so other tests see the usual folders and opener.
                       Environment.SetEnvironmentVariable("PATH", searchPath)
                       Directory.Delete(bin, True)
                       For Each f As String In extra
                           File.Delete(f)
                       Next
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AnInstrumentCheckBoxHidesItsGauge()
        Ui.Run(Sub()
                   Dim main = Shown()
                   ' Unchecking CheckBox10 must hide both the gas gauge and epgas; checking it
                   ' again must bring the gauge back.
                   main.CheckBox10.Checked = False
                   Assert.False(main.manometro_gas.Visible)
                   Assert.False(main.epgas.Visible)
                   main.CheckBox10.Checked = True
                   Assert.True(main.manometro_gas.Visible)
               End Sub)
    End Sub
End Class
