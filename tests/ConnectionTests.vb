Imports M3EXP.My
Imports System.IO

''' <summary>Connecting to the ECU stand-in over the link, and the frame decoder's rules.</summary>
Public Class ConnectionTests

    ''' <summary>
    ''' Returns the shared main window linked to the Ecu module. It waits for dcktimer to stop, and
    ''' if Timer1 is not running by then it turns connect off and on again with the first port entry
    ''' selected. A running Timer1 is taken as the sign of a live link, and the job tests in
    ''' EcuJobsTests connect through here as well.
    ''' </summary>
    Friend Shared Function Connected() As Global.M3EXP.M3EXP
        Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
        main.Show()
        Assert.True(Ui.WaitFor(Function() Not main.dcktimer.Enabled))
        If Not main.Timer1.Enabled Then
            main.connect.Checked = False
            main.PortID.SelectedIndex = 0
            main.connect.Checked = True
        End If
        Assert.True(Ui.WaitFor(Function() main.Timer1.Enabled))
        Return main
    End Function

    Private Shared Function IsGreen(ByVal image As Image) As Boolean
        ' A LED counts as green only when its pixel at (5, 5) has a green component of exactly
        ' 200, so 199 or 201 fails; CType throws if the image is not a Bitmap.
        Return CType(image, Bitmap).GetPixel(5, 5).G = 200
    End Function

    <Fact>
    Public Sub AutoConnectShowsLiveReadingsAndDisconnectLogsTheClose()
        Ui.Run(Sub()
                   Dim main = Connected()
                   Assert.True(MyProject.Forms.DataMonitorForm.CommPort.PortOpen)
                   ' Port number 3 matches the COM3 link file in the application folder that the
                   ' second half of this test moves away.
                   Assert.Equal(3, MyProject.Forms.DataMonitorForm.CommPort.CommPort)
                   Assert.True(Ui.WaitFor(Function() Val(main.RpmLabel.Text) > 0 AndAlso main.contagiri.Needle.Value > 0 AndAlso main.Label7.Text.Contains(" mV ")))
                   Assert.True(Ui.WaitFor(Function() {main.Injector1Led, main.Injector2Led, main.Injector3Led, main.Injector4Led, main.Injector5Led}.Any(Function(led) IsGreen(led.Image))))
                   Assert.True(Ui.WaitFor(Function() {main.g1s, main.g2s, main.g3s, main.g4s}.Any(Function(led) IsGreen(led.Image))))
                   ' The session file may appear later than the live readings, hence the longer
                   ' timeout passed here.
                   Assert.True(Ui.WaitFor(Function() File.Exists(Global.M3EXP.Languages.SessionFile), 20))
                   main.connect.Checked = False
                   ' Unchecking connect is expected to close the port at once, since this is
                   ' checked with no wait.
                   Assert.False(MyProject.Forms.DataMonitorForm.CommPort.PortOpen)
                   Assert.Contains("Session closed", File.ReadAllText(Global.M3EXP.Languages.SessionFile))
                   ' A listed port that cannot be opened is reported, and connect is unchecked.
                   Dim link As String = Path.Combine(MyProject.Application.Info.DirectoryPath, "COM3")
                   main.PortID.SelectedIndex = 1
                   ' With the COM3 file moved away the port stays listed under index 1 but cannot
                   ' be opened; the Finally puts it back so later tests can still connect.
                   File.Move(link, link & ".away")
                   Try
                       ' ClosingMessageBoxes gives how many message boxes the action raised;
                       ' exactly one error report is expected.
                       Assert.Equal(1, Ui.ClosingMessageBoxes(Sub() main.connect.Checked = True))
                       Assert.False(main.connect.Checked)
                   Finally
                       File.Move(link & ".away", link)
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Puts each byte into datacom as text and calls Protocol once per byte, so the decoder sees
    ''' the frame one byte per call.
    ''' </summary>
    Private Shared Sub Feed(ByVal form As Global.M3EXP.DataMonitorForm, ByVal ParamArray bytes() As Integer)
        For Each b As Integer In bytes
            form.datacom.Text = b
            form.Protocol()
        Next
    End Sub

    <Fact>
    Public Sub DecoderDropsABadFrameAndResyncsOnTheNextStart()
        Ui.Run(Sub()
                   Dim decoder As New Global.M3EXP.DataMonitorForm
                   Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
                   decoder.MapPressureText.Text = ""
                   ' A lone end byte goes first, so the frames under test start right after an end
                   ' byte.
                   Feed(decoder, 170)
                   ' FailedPack lives on the shared main window and keeps counts from earlier
                   ' tests, so only its rise is checked.
                   Dim failed As Integer = main.FailedPack
                   ' Separator 54 instead of 53 makes this frame bad: the counter must rise and
                   ' RPM must stay 0.
                   Feed(decoder, 165, 157, 54, 25, 170)
                   Assert.True(main.FailedPack > failed)
                   Assert.Equal(0, decoder.RPM)
                   ' The first frame ends in 171 instead of 170; the bytes after it must still
                   ' yield RPM 3000, which is the Ecu module's rpm / 120 byte read back (25 × 120
                   ' = 3000).
                   Feed(decoder, 165, 157, 53, 25, 171, 169, 157, 53, 25, 170)
                   Assert.Equal(3000, decoder.RPM)
               End Sub)
    End Sub

    <Fact>
    Public Sub DecoderIgnoresIdentityOutsideTheReadWindow()
        Ui.Run(Sub()
                   Dim decoder As New Global.M3EXP.DataMonitorForm
                   Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
                   ' With readtime off, the firmware frame at address 31 must leave the label
                   ' untouched; the label is set to "-" first so that any change would show.
                   main.readtime.Enabled = False
                   main.FirmwareVersionLabel.Text = "-"
                   Feed(decoder, 170, 165, 31, 53, 55, 170)
                   Assert.Equal("-", main.FirmwareVersionLabel.Text)
                   main.readtime.Enabled = True
                   ' 55 and 57 are the character codes of "7" and "9", sent at addresses 31 and 32
                   ' the way the Ecu module sends its firmware digits, so the label reads "79".
                   Feed(decoder, 165, 31, 53, 55, 170, 165, 32, 53, 57, 170)
                   main.readtime.Enabled = False
                   Assert.Equal("79", main.FirmwareVersionLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GasTrimCountsOnlyInGasMode()
        Ui.Run(Sub()
                   Dim decoder As New Global.M3EXP.DataMonitorForm
                   ' Data 66 at address 137 is what the Ecu module sends on gas, and it arrives
                   ' before the 164 reading; the trim and injection time are then expected at 1.0
                   ' and 5.5, to six decimals.
                   Feed(decoder, 170, 165, 139, 53, 45, 170, 165, 137, 53, 66, 170, 165, 164, 53, 138, 170)
                   Assert.True(decoder.ExpectGpls)
                   Assert.Equal(1.0, CDbl(decoder.GasTrim), 6)
                   Assert.Equal(5.5, CDbl(decoder.GasInjectionTime), 6)
                   ' 53 is neither the gas value 66 nor the petrol value 4, and gas mode is
                   ' expected to stay on.
                   Feed(decoder, 165, 137, 53, 53, 170)
                   Assert.True(decoder.ExpectGpls)
                   ' The petrol value 4 turns gas mode off, and the 164 reading that follows must
                   ' then leave the trim at 0.
                   Feed(decoder, 165, 137, 53, 4, 170, 165, 164, 53, 138, 170)
                   Assert.False(decoder.ExpectGpls)
                   Assert.Equal(0.0, CDbl(decoder.GasTrim))
               End Sub)
    End Sub
End Class
