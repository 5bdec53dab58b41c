Imports M3EXP.My
Imports Core = M3EXP.M3EXP_core

''' <summary>The rules the ECU writes rest on: one byte's four steps, the settings' order, the Uploader's phases.</summary>
Public Class UploadRulesTests

    ''' <summary>
    ''' Monitor is the default DataMonitorForm instance, where the write routines keep their
    ''' address, data, step and flag controls.
    ''' </summary>
    Private Shared ReadOnly Property Monitor As Global.M3EXP.DataMonitorForm
        Get
            Return MyProject.Forms.DataMonitorForm
        End Get
    End Property

    ''' <summary>Runs body on the UI thread, then leaves no write, timer or flag of it behind.</summary>
    Private Shared Sub Isolated(ByVal body As Action)
        Ui.Run(Sub()
                   Try
                       body()
                   Finally
                       ' The Uploader and ReadWait timers are turned off because Ui.WaitFor pumps
                       ' timers in later tests, and a timer left running would carry on this
                       ' test's write.
                       MyProject.Forms.Uploader.upldt.Enabled = False
                       Monitor.ReadWait.Enabled = False
                       Monitor.EepromUpdateFlag.Checked = False
                       Monitor.eeupframe.Checked = False
                       Monitor.OutputValueText.Text = ""
                       Monitor.eeupstep.Text = "0"
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AByteStillUnechoedRestartsTheWriteFrom12()
        Isolated(Sub()
                     ' UPLOADTYPEID is cleared for the single-byte write these steps assume.
                     MyProject.Forms.M3EXP.UPLOADTYPEID = False
                     Monitor.eeupframe.Checked = False
                     Monitor.EepromAddressText.Text = "5"
                     Monitor.EepromDataText.Text = "77"
                     Monitor.eeupstep.Text = "0"
                     Monitor.OutputValueText.Text = ""
                     ' Each eeup_protocol call puts one byte in OutputValueText; the first byte of
                     ' a write is 12.
                     Core.eeup_protocol()
                     Assert.Equal("12", Monitor.OutputValueText.Text)
                     ' This call finds 12 still in OutputValueText, not yet consumed, and must
                     ' send the write again from its start.
                     Core.eeup_protocol()
                     Monitor.OutputValueText.Text = ""
                     ' After the text is cleared, the next call sends 12 again rather than moving
                     ' on to the address.
                     Core.eeup_protocol()
                     Assert.Equal("12", Monitor.OutputValueText.Text)
                     Dim sent As New List(Of String)
                     For i As Integer = 1 To 3
                         Monitor.OutputValueText.Text = ""
                         Core.eeup_protocol()
                         sent.Add(Monitor.OutputValueText.Text)
                     Next
                     ' The three bytes after 12 are the address 5, then 15, then the data 77; the
                     ' write then clears its flag and returns to step 0.
                     Assert.Equal({"5", "15", "77"}, sent)
                     Assert.False(Monitor.EepromUpdateFlag.Checked)
                     Assert.Equal("0", Monitor.eeupstep.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheSettingsGoOutInTheirOrderOneByteAtATime()
        Isolated(Sub()
                     Dim main As Global.M3EXP.M3EXP = MyProject.Forms.M3EXP
                     ' 30 becomes the data byte 104 at the first address (see SetTemp). tacp uses
                     ' a comma as its decimal mark.
                     main.SwapTemperatureCombo.Text = "30"
                     main.tacp.Text = "0,5"
                     Monitor.EepromUpDataCount.Text = "1"
                     Monitor.eeupframe.Checked = True
                     Dim addresses As New List(Of String)
                     ' Each round clears the flag, then calls all_upload twice: the first call
                     ' selects the next setting's address and data.
                     For i As Integer = 1 To 6
                         Monitor.EepromUpdateFlag.Checked = False
                         Core.all_upload()
                         addresses.Add(Monitor.EepromAddressText.Text)
                         If i = 1 Then Assert.Equal("104", Monitor.EepromDataText.Text)
                         ' The second call, with the flag left as the first call set it, must not
                         ' move on; one byte is sent per cleared flag.
                         Core.all_upload()
                         Assert.Equal(addresses.Last(), Monitor.EepromAddressText.Text)
                     Next
                     ' The settings go to addresses 1, 2, 16, 17, 18 and 19 in that order; after
                     ' the last one the count returns to 1, the frame flag clears and the Write
                     ' button is enabled again.
                     Assert.Equal({"1", "2", "16", "17", "18", "19"}, addresses)
                     Assert.Equal("116", Monitor.EepromDataText.Text)
                     Assert.Equal("1", Monitor.EepromUpDataCount.Text)
                     Assert.False(Monitor.eeupframe.Checked)
                     Assert.True(main.WriteButton.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub EachUploaderPhaseEndsPastItsLastAddress()
        Isolated(Sub()
                     Dim up As Global.M3EXP.Uploader = MyProject.Forms.Uploader
                     ' IDECU is padded to 8 characters and IDinst to 16, so id(9) and instid(17)
                     ' are the first indexes past each field.
                     up.IDECU = "AB      "
                     up.IDinst = "Officina Rossi  "
                     up.Datainst = "120514"
                     up.statstep.Text = "0"
                     up.SerialCheckBox.Checked = True
                     ' Index 1 writes the first character, "A", which is 65, at address 248.
                     Core.id(1)
                     Assert.Equal({"248", "65"}, {Monitor.EepromAddressText.Text, Monitor.EepromDataText.Text})
                     ' Index 9 lies past the ID, so the phase ends, statstep moves to 1 and the
                     ' address returns to 0.
                     Core.id(9)
                     Assert.Equal("1", up.statstep.Text)
                     Assert.Equal("0", Monitor.EepromAddressText.Text)
                     Core.instid(16)
                     Assert.Equal("239", Monitor.EepromAddressText.Text)
                     Core.instid(17)
                     Assert.Equal("2", up.statstep.Text)
                     up.InstDateCheckBox.Checked = True
                     ' Datainst is read as two-digit pairs, so index 3 sends 14, its third pair,
                     ' to address 243; index 4 ends the date phase.
                     Core.data(3)
                     Assert.Equal({"243", "14"}, {Monitor.EepromAddressText.Text, Monitor.EepromDataText.Text})
                     Core.data(4)
                     Assert.Equal("3", up.statstep.Text)
                     up.statstep.Text = "0"
                     ' With the serial box unticked, id(1) skips the ID phase and goes straight to
                     ' statstep 1.
                     up.SerialCheckBox.Checked = False
                     Core.id(1)
                     Assert.Equal("1", up.statstep.Text)
                 End Sub)
    End Sub
End Class
