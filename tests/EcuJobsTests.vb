Imports M3EXP.My
Imports System.IO

''' <summary>The jobs that read, change or record the ECU, through the window and the stand-in.</summary>
Public Class EcuJobsTests

    ''' <summary>
    ''' Connects, shows the setup frame through LinkLabel2 and waits for ReadButton to be enabled,
    ''' so each job test starts from a window ready to read.
    ''' </summary>
    Friend Shared Function Setup() As Global.M3EXP.M3EXP
        Dim main = ConnectionTests.Connected()
        Ui.ClickLink(main.LinkLabel2)
        Assert.True(Ui.WaitFor(Function() main.ReadButton.Enabled, 20))
        Return main
    End Function

    ''' <summary>Waits for a read (by ReadButton when click is set) to start and end.</summary>
    Friend Shared Sub Read(ByVal main As Global.M3EXP.M3EXP, Optional ByVal click As Boolean = True)
        If click Then main.ReadButton.PerformClick()
        ' The start is awaited first; without it the second wait could pass at once on the state
        ' before the read. The calls with click False follow WriteButton or the Uploader, so those
        ' jobs are expected to start the read themselves.
        Assert.True(Ui.WaitFor(Function() main.readtime.Enabled, 30))
        Assert.True(Ui.WaitFor(Function() Not main.readtime.Enabled AndAlso main.ReadButton.Enabled, 20))
    End Sub

    Private Shared Sub Settings(ByVal main As Global.M3EXP.M3EXP, ByVal swap As String, ByVal cold As String, ByVal up As String, ByVal down As String, ByVal minimum As String, ByVal level As Integer)
        ' Pressures are given with a comma as decimal separator, the way the window shows them;
        ' level is an index into LscComboBox.
        main.SwapTemperatureCombo.Text = swap
        main.ColdTemperatureCombo.Text = cold
        main.compresst.Text = up
        main.comdepresst.Text = down
        main.tacp.Text = minimum
        main.LscComboBox.SelectedIndex = level
    End Sub

    Private Shared Sub AssertSettings(ByVal main As Global.M3EXP.M3EXP, ByVal swap As String, ByVal cold As String, ByVal up As String, ByVal down As String, ByVal minimum As String, ByVal level As Integer)
        ' Both sides become six-string arrays so a single assertion reports every field at once;
        ' the level index goes in as text.
        Assert.Equal({swap, cold, up, down, minimum, level.ToString()}, {main.SwapTemperatureCombo.Text, main.ColdTemperatureCombo.Text, main.compresst.Text, main.comdepresst.Text, main.tacp.Text, main.LscComboBox.SelectedIndex.ToString()})
    End Sub

    <Fact>
    Public Sub ReadShowsTheEcuParameters()
        Ui.Run(Sub()
                   Dim main = Setup()
                   ' Every expected value is what the Ecu module's EEPROM starts with: serial at
                   ' 248, installer text at 224 (padded with two spaces, hence the Trim), date
                   ' bytes 12, 5, 14 shown as "12/5/2014", and the settings at 1, 2 and 16 to 19.
                   Read(main)
                   Assert.Equal("EC300123", main.serno.Text)
                   Assert.Equal("12", main.FirmwareVersionLabel.Text)
                   Assert.Equal("A3", main.HardwareVersionLabel.Text)
                   Assert.Equal("Officina Rossi", main.instll.Text.Trim())
                   Assert.Equal("12/5/2014", main.instdt.Text)
                   AssertSettings(main, "30", "10", "0,7", "0,7", "0,5", 1)
                   Assert.True(main.ssound.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteIsReadBackAndDefaultsThenWriteRestoreTheDefaults()
        Ui.Run(Sub()
                   Dim main = Setup()
                   Read(main)
                   ' The new values go to the ECU; Read with click False then waits for the read
                   ' that the write starts.
                   Settings(main, "40", "14", "0,9", "0,5", "1,0", 2)
                   main.ssound.Checked = False
                   main.WriteButton.PerformClick()
                   Read(main, False)
                   ' The fields are overwritten with other values before the next read, so the
                   ' assertions below pass only if the written values come back from the ECU.
                   Settings(main, "20", "2", "0,6", "0,4", "0,2", 0)
                   Read(main)
                   AssertSettings(main, "40", "14", "0,9", "0,5", "1,0", 2)
                   Assert.False(main.ssound.Checked)
                   ' TempCommTest is expected to hold the swap temperature of 40 just read back.
                   Assert.Equal(40, Global.M3EXP.Languages.TempCommTest)

                   ' Button2 loads the defaults that MainWindowTests checks, and level index 1 is
                   ' set here to match the Ecu module's start; writing them returns its EEPROM to
                   ' the starting values that the other tests' reads expect.
                   main.Button2.PerformClick()
                   main.LscComboBox.SelectedIndex = 1
                   main.WriteButton.PerformClick()
                   Read(main, False)
                   Settings(main, "20", "2", "0,6", "0,4", "0,2", 0)
                   Read(main)
                   AssertSettings(main, "30", "10", "0,7", "0,7", "0,5", 1)
                   Assert.True(main.ssound.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ACommandButtonSendsItsByteUntilEchoed()
        Ui.Run(Sub()
                   Dim main = Setup()
                   Ui.ClickLink(main.LinkLabel1)
                   ' OutputValueText holds the command waiting to go out; send expects the
                   ' button's byte there at once and then waits for it to clear, which the test
                   ' takes as the Ecu module having echoed the byte.
                   Dim commands As TextBox = MyProject.Forms.DataMonitorForm.OutputValueText
                   Dim send = Sub(button As Button, command As String)
                                  button.PerformClick()
                                  Assert.Equal(command, commands.Text)
                                  Assert.True(Ui.WaitFor(Function() commands.Text = ""))
                              End Sub
                   ' Each 16 switches the fuel; Reset (45) is enabled on petrol only. Start from gas.
                   If main.Button1.Enabled Then send(main.Button3, "16")
                   Assert.True(Ui.WaitFor(Function() Not main.Button1.Enabled, 5))
                   ' A 16 from gas goes to petrol, where Button1 turns on.
                   send(main.Button3, "16")
                   Assert.True(Ui.WaitFor(Function() main.Button1.Enabled, 5))
                   Ui.ClickLink(main.LinkLabel2)
                   ' The Ecu module takes 45 and changes nothing, so the fuel stays petrol;
                   ' Button5's 16 then ends the test on gas, the state the Ecu module is in after
                   ' warm-up.
                   send(main.Button1, "45")
                   send(main.Button5, "16")
                   Assert.True(Ui.WaitFor(Function() Not main.Button1.Enabled, 5))
               End Sub)
    End Sub

    ''' <summary>Writes serial, installer and date by the Uploader window.</summary>
    Friend Shared Sub Upload(ByVal main As Global.M3EXP.M3EXP, ByVal serial As String, ByVal installer As String, ByVal dateText As String)
        Dim up As Global.M3EXP.Uploader = MyProject.Forms.Uploader
        up.Show()
        up.TextBox1.Text = serial
        up.TextBox2.Text = installer
        up.TextBox3.Text = dateText
        up.SerialCheckBox.Checked = True
        up.InstDateCheckBox.Checked = True
        ' Both check boxes are set so that serial, installer and date are all written; the upload
        ' counts as finished when statstep reads "3".
        up.Button1.PerformClick()
        Assert.True(Ui.WaitFor(Function() up.statstep.Text = "3", 30))
    End Sub

    <Fact>
    Public Sub UploaderWritesSerialInstallerAndDate()
        Ui.Run(Sub()
                   Dim main = Setup()
                   Try
                       ' "010203" is day, month and year in two digits each and reads back as
                       ' "1/2/2003", just as the date bytes 12, 5, 14 read back as "12/5/2014".
                       Upload(main, "EC77", "Prova", "010203")
                       Read(main, False)
                       Assert.Equal("EC77", main.serno.Text.Trim())
                       Assert.Equal("Prova", main.instll.Text.Trim())
                       Assert.Equal("1/2/2003", main.instdt.Text)
                   Finally
                       ' The Finally writes back the Ecu module's starting values, "120514" being
                       ' its 12/5/2014, so later tests read the EEPROM they expect; the Ecu module
                       ' sends eight serial bytes and EC300123 fills all of them, so no Trim is
                       ' needed below.
                       Upload(main, "EC300123", "Officina Rossi", "120514")
                       Read(main, False)
                   End Try
                   Assert.Equal("EC300123", main.serno.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportPrintsOnePageWithTheReportLines()
        Ui.Run(Sub()
                   Dim main = Setup()
                   Read(main)
                   ' Clearing the default instance makes Button4 open a new report window instead
                   ' of reusing one from an earlier test.
                   MyProject.Forms.rapp = Nothing
                   main.Button4.PerformClick()
                   Dim preview As New Printing.PreviewPrintController
                   ' PreviewPrintController renders the pages to images instead of sending them to
                   ' a printer, and GetPreviewPageInfo returns them.
                   main.PrintDocument1.PrintController = preview
                   main.PrintDocument1.Print()
                   Dim pages = preview.GetPreviewPageInfo()
                   Assert.Single(pages)
                   ' The report lines start under the logo, left of where the header starts.
                   Dim page As New Bitmap(pages(0).Image)
                   ' Pixels per page unit: margins and PhysicalSize are in hundredths of an inch,
                   ' so a preview 1700 pixels wide of a page 850 wide gives 2, and a left margin
                   ' of 100 then starts at column 200.
                   Dim scale As Double = page.Width / pages(0).PhysicalSize.Width
                   Dim margins = main.PrintDocument1.DefaultPageSettings.Margins
                   Dim logo As Image = main.pers.LogoProd.Image
                   Dim left As Integer = CInt(margins.Left * scale), top As Integer = CInt((margins.Top + logo.Height + 30) * scale)
                   ' The searched box runs from the left margin to 100 plus the logo width past
                   ' it, and from 30 below the logo down to the bottom margin; any pixel with
                   ' brightness under 0.5 counts as printed text.
                   Dim columns = Enumerable.Range(left, CInt((margins.Left + 100 + logo.Width) * scale) - left)
                   Dim rows = Enumerable.Range(top, page.Height - CInt(margins.Bottom * scale) - top)
                   Assert.True(columns.Any(Function(x) rows.Any(Function(y) page.GetPixel(x, y).GetBrightness() < 0.5)))
                   ' Closing the report lets the next report test get a fresh window.
                   MyProject.Forms.rapp.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportSaveWritesBothFiles()
        Ui.Run(Sub()
                   Dim main = Setup()
                   Read(main)
                   MyProject.Forms.rapp = Nothing
                   main.Button4.PerformClick()
                   Dim report As Global.M3EXP.rapp = MyProject.Forms.rapp
                   report.TextBox2.Text = "Mario Bianchi"
                   report.SaveButton.PerformClick()
                   ' The report file name carries the serial; in each folder, the application's
                   ' Logs/Reports and the Reports folder under the application name in Documents,
                   ' the last match GetFiles lists is read.
                   Dim pattern As String = "Report * with EC300123.txt"
                   Dim documents As String = Path.Combine(MyProject.Computer.FileSystem.SpecialDirectories.MyDocuments, main.pers.nome_applicazione, "Reports")
                   For Each folder As String In {Path.Combine(MyProject.Application.Info.DirectoryPath, "Logs", "Reports"), documents}
                       Dim text As String = File.ReadAllText(Directory.GetFiles(folder, pattern).Last())
                       Assert.Contains(report.Label1.Text, text)
                       Assert.Contains("Officina Rossi", text)
                       ' The name typed into TextBox2 must appear with the " : " separator before
                       ' it.
                       Assert.Contains(" : Mario Bianchi", text)
                   Next
                   report.Close()
               End Sub)
    End Sub
End Class
