' Runs the M3EXP main form's instrument panel: checkbox choices show or hide gauges and clear
' charts, and timers poll DataMonitorForm to refresh transfer speed, LED images, clock labels and
' button states. Read and write go through DataMonitorForm's timers; readtime_Tick later
' re-enables both buttons and sets the option checkboxes from usst. The Languages module
' translates controls from a dictionary file, re-reading that file on each lookup, and decodes a
' byte into a bit position. GestisciStrumenti and chartmode_switch both write to Chart2's values,
' so each can wipe what the other drew.
Imports System.Runtime.InteropServices.Marshal
Partial Public Class M3EXP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings each instrument's visibility in line with its option checkbox. When an option is off,
    ''' its chart data is zeroed too, so re-enabling it starts from an empty plot.
    ''' </summary>
    Sub GestisciStrumenti()
        Dim i, j As Integer
        'RIABILITAZIONE STRUMENTI
        If CheckBox9.Checked = True Then
            With manometro_map
                .Visible = True
                MapPressureLabel.Visible = True
            End With
        Else
            With manometro_map
                .Visible = False
                MapPressureLabel.Visible = False
            End With
        End If
        If CheckBox10.Checked = True Then
            With manometro_gas
                .Visible = True
                epgas.Visible = True
            End With
        Else
            With manometro_gas
                .Visible = False
                epgas.Visible = False
            End With
        End If
        If CheckBox16.Checked = True Then
            With Termometro_acqua
                .Visible = True
                etrid.Visible = True
            End With
        Else
            With Termometro_acqua
                .Visible = False
                etrid.Visible = False
            End With
        End If
        If CheckBox15.Checked = True Then
            With termometro_gas
                .Visible = True
                etgas.Visible = True
            End With
        Else
            With termometro_gas
                .Visible = False
                etgas.Visible = False
            End With
        End If
        If CheckBox11.Checked = True Then
            With CheckBox1
                .Visible = True
            End With
            With CheckBox2
                .Visible = True
            End With
            With CheckBox3
                .Visible = True
            End With
            With CheckBox4
                .Visible = True
            End With
            With CheckBox5
                .Visible = True
            End With
            With CheckBox6
                .Visible = True
            End With
            With CheckBox7
                .Visible = True
            End With
            With CheckBox8
                .Visible = True
            End With
            With PictureBox4
                .Visible = True
            End With
            With PictureBox5
                .Visible = True
            End With
            With RadioButton1
                .Visible = True
            End With
            With RadioButton2
                .Visible = True
            End With
        Else
            ' Unchecking CheckBox1 to CheckBox8 also fires LedCheckBox_CheckedChanged for each
            ' one, which turns its LED image grey.
            CheckBox1.Visible = False
            CheckBox2.Visible = False
            CheckBox3.Visible = False
            CheckBox4.Visible = False
            CheckBox5.Visible = False
            CheckBox6.Visible = False
            CheckBox7.Visible = False
            CheckBox8.Visible = False
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            With PictureBox4
                .Visible = False
            End With
            With PictureBox5
                .Visible = False
            End With
            With RadioButton1
                .Visible = False
            End With
            With RadioButton2
                .Visible = False
            End With
            ' Every point of every Chart2 series is set to zero, using whatever NSeries and
            ' NValues the chart has at that moment (100 by 8 after chartmode_switch has picked
            ' line mode).
            For j = 0 To Chart2.NSeries - 1
                For i = 0 To Chart2.NValues - 1
                    Chart2.Value(j, i) = 0
                Next
                Chart2.Refresh()
            Next

        End If
        ' Nothing happens while CheckBox12 is checked. Only unchecking it clears Chart1, and only
        ' its first two series.
        If CheckBox12.Checked = True Then
        Else
            For i = 0 To Chart1.NValues - 1
                Chart1.Value(0, i) = 0
                Chart1.Value(1, i) = 0
            Next
            Chart1.Refresh()
        End If
    End Sub


    ''' <summary>
    ''' One-shot tick that finishes a read. It refreshes the four device strings on DataMonitorForm,
    ''' stops its own timer and maps usst onto the two option checkboxes.
    ''' </summary>
    Private Sub readtime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles readtime.Tick
        DataMonitorForm.Aggiorna_stringa_install()
        DataMonitorForm.Aggiorna_stringa_id()
        DataMonitorForm.Aggiorna_stringa_hwv()
        DataMonitorForm.Aggiorna_stringa_swv()
        readtime.Enabled = False
        ' Bit 0 of usst drives ssound and bit 1 drives presscomm. For example, 2 gives presscomm
        ' on and ssound off. The value 255 also turns both on, and any other value leaves both
        ' checkboxes as they were.
        Select Case usst
            Case 0
                presscomm.Checked = False
                ssound.Checked = False
            Case 1
                presscomm.Checked = False
                ssound.Checked = True
            Case 2
                presscomm.Checked = True
                ssound.Checked = False
            Case 3
                presscomm.Checked = True
                ssound.Checked = True
            Case 255
                presscomm.Checked = True
                ssound.Checked = True
        End Select

        ' Normal execution falls through to the label, so every tick stops the timer and
        ' re-enables the Read and Write buttons that WriteButton_Click disabled.
        On Error GoTo errore
        On Error GoTo 0
errore:
        readtime.Enabled = False
        ReadButton.Enabled = True
        WriteButton.Enabled = True

    End Sub
    ''' <summary>
    ''' Returns the registry value "username", read through PrendiStrRegistro, with leading and
    ''' trailing spaces trimmed.
    ''' </summary>
    Function aggiorna_utente() As String
        Dim k As Short = 0
        aggiorna_utente = Trim(PrendiStrRegistro(k, "SOFTWARE\250481", "username", &H80000002))
    End Function
    ''' <summary>
    ''' Periodic tick that turns the byte counter DataVX into a bit rate, watches for a dead link,
    ''' and refreshes the injector LEDs, the line LEDs and the date and time labels. For example,
    ''' DataVX = 12 shows "480 Bit/sec".
    ''' </summary>
    Private Sub CensVel_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CensVel.Tick
        FrameProgressBar.ToolTipText = DataVX * 8 * 5 & " Bit/sec"
        IntSpeed = DataVX * 8 * 5 & " Bit/sec"
        Dim failed, success, totalx As Integer
        ' latenza counts ticks with no data and is not reset here on busy ticks. Starting from 0,
        ' zero ticks raise it to 1, 2 and 3. The fourth zero tick unchecks connect, resets it to 0
        ' and then leaves it at 1.
        If (DataVX * 8) * 5 = 0 Then
            If latenza >= 3 Then
                connect.Checked = False
                latenza = 0
            End If
            latenza = latenza + 1
        End If

        ' The byte counter and the packet counters are cleared on each tick, so each reading
        ' covers only the last interval.
        DataVX = 0

        ' Each count is raised to at least 1 before the total is formed, so totalx is never zero.
        ' For example, 30 successes and 10 failures give totalx 40, so success = 75 and failed =
        ' 25. With no packets, totalx is 2 and both percentages are 0.
        If SuccessPack > 0 Then
            success = SuccessPack
        Else
            success = 1
        End If
        If FailedPack > 0 Then
            failed = FailedPack
        Else
            failed = 1
        End If
        totalx = success + failed
        success = CInt(SuccessPack / (totalx / 100))
        failed = CInt(FailedPack / (totalx / 100))

        SuccessPack = 0
        FailedPack = 0
        If DataMonitorForm.IniettoreBenzina(0) Then
            Injector1Led.Image = My.Resources.led_piccolo_verde
        Else
            Injector1Led.Image = My.Resources.led_piccolo_grigio
        End If
        If DataMonitorForm.IniettoreBenzina(1) Then
            Injector2Led.Image = My.Resources.led_piccolo_verde
        Else
            Injector2Led.Image = My.Resources.led_piccolo_grigio
        End If
        If DataMonitorForm.IniettoreBenzina(2) Then
            Injector3Led.Image = My.Resources.led_piccolo_verde
        Else
            Injector3Led.Image = My.Resources.led_piccolo_grigio
        End If
        If DataMonitorForm.IniettoreBenzina(3) Then
            Injector4Led.Image = My.Resources.led_piccolo_verde
        Else
            Injector4Led.Image = My.Resources.led_piccolo_grigio
        End If
        If DataMonitorForm.IniettoreBenzina(4) Then
            Injector5Led.Image = My.Resources.led_piccolo_verde
        Else
            Injector5Led.Image = My.Resources.led_piccolo_grigio
        End If
        ' The arguments are ignored by aggiorna_pilot.
        aggiorna_pilot(0, 0)
        ToolStripStatusLabel4.Text = Format(Now, "dd/MM/yyyy")
        ToolStripStatusLabel5.Text = Format(Now, "HH:mm.ss")
    End Sub
    ''' <summary>
    ''' Sets the line-ready LEDs g1s to g4s from the flags that address 161 decodes, as CensVel_Tick
    ''' sets the injector LEDs. a and b are not used.
    ''' </summary>
    Sub aggiorna_pilot(ByVal a As Integer, ByVal b As Integer)
        If DataMonitorForm.ExpectLn1R Then g1s.Image = My.Resources.led_piccolo_verde Else g1s.Image = My.Resources.led_piccolo_grigio
        If DataMonitorForm.ExpectLn2R Then g2s.Image = My.Resources.led_piccolo_verde Else g2s.Image = My.Resources.led_piccolo_grigio
        If DataMonitorForm.ExpectLn3R Then g3s.Image = My.Resources.led_piccolo_verde Else g3s.Image = My.Resources.led_piccolo_grigio
        If DataMonitorForm.ExpectLn4R Then g4s.Image = My.Resources.led_piccolo_verde Else g4s.Image = My.Resources.led_piccolo_grigio
    End Sub
    ''' <summary>
    ''' One handler serves every option checkbox, so each one shows a green LED when checked and a
    ''' grey one when unchecked.
    ''' </summary>
    Private Sub LedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ssound.CheckedChanged, CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox15.CheckedChanged, CheckBox16.CheckedChanged
        ShowCheckLed(sender)
    End Sub
    ''' <summary>
    ''' ck is switched between the two LED images according to its own Checked state. The handler
    ''' passes its sender here, so only CheckBox controls can be wired to it.
    ''' </summary>
    Sub ShowCheckLed(ByVal ck As CheckBox)
        If ck.Checked Then
            ck.Image = My.Resources.led_piccolo_verde
        Else
            ck.Image = My.Resources.led_piccolo_grigio
        End If
    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' The sensor's displayed name is passed as text, so the combo's item strings must match
        ' what ImpostaParametriSensorePressione expects.
        Call M3EXP_core.ImpostaParametriSensorePressione(ComboBox4.Text)
    End Sub
    ''' <summary>
    ''' Both buttons stay disabled until readtime_Tick re-enables them. The upload itself is started
    ''' by DataMonitorForm's UPLOADSTART timer.
    ''' </summary>
    Private Sub WriteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteButton.Click
        WriteButton.Enabled = False
        ReadButton.Enabled = False
        DataMonitorForm.UPLOADSTART.Enabled = True

    End Sub
    Private Sub ReadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadButton.Click
        ' Unlike Write, Read leaves both buttons enabled.
        DataMonitorForm.ReadWait.Enabled = True
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        ' RadioButton2 raises CheckedChanged both when it becomes checked and when it becomes
        ' unchecked, so this one handler sees every switch between the two radio buttons.
        chartmode_switch()
    End Sub
    ''' <summary>
    ''' Bar mode keeps Chart2's current data. Line mode resizes the chart to 100 points by 8 series
    ''' and zeroes all of them before redrawing.
    ''' </summary>
    Private Sub chartmode_switch()
        Dim k As Integer
        If RadioButton1.Checked Then
            Chart2.Gallery = SoftwareFX.ChartFX.Gallery.Bar
        Else
            Chart2.Gallery = SoftwareFX.ChartFX.Gallery.Lines
            Chart2.NValues = 100
            Chart2.NSeries = 8
            For k = 0 To Chart2.NValues - 1
                Chart2.Value(0, k) = 0
                Chart2.Value(1, k) = 0
                Chart2.Value(2, k) = 0
                Chart2.Value(3, k) = 0
                Chart2.Value(4, k) = 0
                Chart2.Value(5, k) = 0
                Chart2.Value(6, k) = 0
                Chart2.Value(7, k) = 0
            Next
            Chart2.Refresh()
        End If
    End Sub
    Private Sub SwapTemperatureCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwapTemperatureCombo.SelectedIndexChanged
        ' Tswap and Tcold take the combo's displayed text, converted to whatever type those
        ' variables have.
        Tswap = SwapTemperatureCombo.Text
    End Sub
    Private Sub ColdTemperatureCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColdTemperatureCombo.SelectedIndexChanged
        Tcold = ColdTemperatureCombo.Text
    End Sub
    Private Sub SchemeLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles scl1.LinkClicked, scl2.LinkClicked, scl3.LinkClicked, scl4.LinkClicked, scl5.LinkClicked, scl6.LinkClicked
        ' Opens the file in the Diagrams folder whose name is the clicked link's text, so each of
        ' the six labels must show an exact file name.
        GoURL(My.Application.Info.DirectoryPath & "\Diagrams\" & sender.text)
    End Sub
    ''' <summary>
    ''' ShellExecute with no verb opens the target with its default handler: a file in its
    ''' associated program, a web link in the browser, a mailto link in the mail client. Its result
    ''' is returned as is.
    ''' </summary>
    Public Function GoURL(ByVal DestUrl As String) As Long
        GoURL = ShellExecute(0, vbNullString, DestUrl, vbNullString, vbNullString, SW_SHOWNORMAL)

    End Function
    Private Sub WebLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WebLink.LinkClicked
        GoURL(WebLink.Text)
    End Sub
    Private Sub EmailLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles EmailLink.LinkClicked
        ' The mailto prefix makes the default mail client open a message to the shown address.
        GoURL("mailto:" & EmailLink.Text)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        RestoreDefault()
    End Sub
    Private Sub micrologobox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles micrologobox.Click
        decwin.Show()
    End Sub


    ''' <summary>
    ''' Runs once, then hands off to DataMonitorForm's ReadWait timer, the same path as the Read button.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The timer is disabled first so the read is requested only once.
        Timer2.Enabled = False
        DataMonitorForm.ReadWait.Enabled = True
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        PrintReport(sender, e)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        rapp.Show()
    End Sub
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' One shot: the timer stops itself before ConnectionLog runs.
        Timer3.Enabled = False
        ConnectionLog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataMonitorForm.OutputValueText.Text = "45"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        DataMonitorForm.OutputValueText.Text = "16"
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        ' Passing the folder path opens the Diagrams directory itself rather than one file.
        GoURL(My.Application.Info.DirectoryPath & "\Diagrams\")

    End Sub

    Private Sub LinkLabel5_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Copies every file in Dir into the local Diagrams folder, then reloads the scheme list with
    ''' aggiornaschemi whether or not the copy worked.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim Dir As String = "ftp://updates.example/diagrams/"
            Dim Files() As String
            Files = IO.Directory.GetFiles(Dir, "*.*")
            Dim MyFiles(Files.Length - 1) As String
            Dim filename As String
            Dim i, startX, endX As Integer
            Dim enu As IEnumerator = Files.GetEnumerator()
            ' Each returned path begins with Dir, so keeping the characters after position
            ' Len(Dir) gives the bare file name. For example, Dir followed by "a.pdf" yields
            ' "a.pdf".
            startX = Len(Dir)
            i = 0
            While enu.MoveNext
                endX = Len(CType(enu.Current, String))
                filename = Mid(CType(enu.Current, String), startX + 1, (endX - (startX + 0)))
                ' File.Copy does not overwrite here, so a file that already exists makes this
                ' throw. Control then jumps to the error message, and files copied before it stay
                ' in place.
                IO.File.Copy(enu.Current, My.Application.Info.DirectoryPath & "\Diagrams\" & filename)
                i += 1
            End While
            MsgBox(Languages.GetWord("updatediagramsuccess"), MsgBoxStyle.Critical, pers.nome_produttore & " - " & pers.nome_applicazione)
        Catch
            MsgBox("Web update error.Can't find the source directory", MsgBoxStyle.Critical, pers.nome_produttore & " - " & pers.nome_applicazione)
        End Try
        aggiornaschemi()

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        GoURL(pers.web_update)
    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

    Private Sub ToolStripStatusLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel3.Click

    End Sub


    Private Sub PortID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortID.SelectedIndexChanged

    End Sub

    Private Sub PortID_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortID.TextUpdate

    End Sub

    Private Sub ToolStripStatusLabel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel5.Click

    End Sub

    Private Sub MonitFrame_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitFrame.Enter

    End Sub

    Private Sub compresst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
Module Languages

    ''' <summary>
    ''' Rebuilt on every GetWord call from LangDir and LangFile, so changing either takes effect on
    ''' the next lookup.
    ''' </summary>
    Public LanguageFilePath As String
    Public SessionFile As String = "Dummy"
    Public LanguageSet As String
    Public PressSensFilePath As String
    Public TempSensFilePath As String
    Public TempCommTest As Object
    Public TempACommTest As Object
    Public PressCommUPTest As Object
    Public PressCommDOTest As Object
    Public PressACommTest As Object
    'AGGIUNTA PER GESTIONE SESSIONI
    Public SessionLog As String
    Public DefTcomm As Boolean
    Public DefAcomm As Boolean
    Public DefAcommp As Boolean
    Public DefPressComm As Boolean
    Public DefDecComm As Boolean
    Public DefSound As Boolean
    Public DefTs As Integer
    Public DefTac As Integer
    Public DefPacT As Object
    Public DefCommPressT As Object

    ''' <summary>
    ''' Returns the text stored for WordID in the current dictionary file, or "" when the file is
    ''' missing or unreadable, WordID is empty, the header is wrong or no entry matches. The file is
    ''' opened and scanned from the top on every call.
    ''' </summary>
    Function GetWord(ByVal WordID As String) As String

        Dim s, s1 As String, i As Integer, j, l As Integer
        Dim worddest As String = ""

        LanguageFilePath = My.Application.Info.DirectoryPath & "\" & LangDir & "\" & LangFile & ".dec_dict"
        Dim FS As System.IO.StreamReader
        Try
            FS = New System.IO.StreamReader(LanguageFilePath)
            If WordID <> "" Then
                s1 = FS.ReadLine()
                s = FS.ReadLine()
                ' The first line must be exactly this header. The second line, read into s, is
                ' skipped.
                If s1 = "#DEC2001 Dictionary Module" Then

                    ' A String compared with Nothing in VB also matches "", so the scan stops at
                    ' end of file and also at the first blank line. Entries after a blank line are
                    ' never found.
                    While (Not s1 = Nothing) And (worddest = "")
                        Try
                            s1 = FS.ReadLine()
                            l = Len(s1)

                            ' j ends up at the 0-based index of the last "#" in the line. A line
                            ' with no "#" keeps j from the line before.
                            For i = 0 To l
                                If Mid(s1, i + 1, 1) = "#" Then
                                    j = i
                                End If
                            Next
                            If (s1 <> "#END") And s1 <> "" Then
                                ' The key is the text before the last "#" and the value is the
                                ' text after it. For "hello#Ciao", l = 10 and j = 5, so the key is
                                ' "hello" and the value is "Ciao".
                                If (Mid(s1, 1, j) = WordID) Then
                                    worddest = Mid(s1, j + 2, l - (j + 1))
                                End If
                            End If
                        Catch
                        End Try
                    End While
                Else
                    MsgBox("Sorry not valid dicionary file", MsgBoxStyle.Critical)
                End If
            End If

            FS.Close()

            FS = Nothing
        Catch
        End Try
        Return worddest
    End Function

    ''' <summary>
    ''' Returns every descendant of ctrl in depth-first order, with each child followed at once by
    ''' its own descendants.
    ''' </summary>
    Function GetChildControls(ByVal ctrl As Control) As Control()
        Dim ctrlList As New ArrayList
        For Each ctrlChild As Control In ctrl.Controls
            ctrlList.Add(ctrlChild)
            ctrlList.AddRange(GetChildControls(ctrlChild))
        Next
        Return DirectCast(ctrlList.ToArray(GetType(Control)), Control())
    End Function

    ''' <summary>
    ''' Translates every descendant control of TargetForm. A control's Tag is the dictionary key for
    ''' its text, and Tag followed by "TT" is the key for its tooltip. Each control can cost two
    ''' full scans of the dictionary file.
    ''' </summary>
    Sub RefreshForm(ByVal TargetForm As Form, ByVal TT As ToolTip)
        Dim ch As Control() = GetChildControls(TargetForm)
        Dim cc As Control
        Dim s, s1 As String
        Dim i As Integer


        For i = 0 To ch.Length - 1
            cc = ch(i)
            ' Controls with empty Text are not translated. A missing entry leaves the current text
            ' unchanged.
            If cc.Text <> "" Then
                s = GetWord(cc.Tag)
                If s <> "" Then
                    cc.Text = s
                End If
            End If
            If cc.Tag <> "" Then
                s1 = GetWord(cc.Tag & "TT")
                If s1 <> "" Then
                    TT.SetToolTip(cc, s1)
                End If
            End If
        Next
        TargetForm.Opacity = 100
    End Sub

    ''' <summary>
    ''' Returns the 1-based position of the lowest set bit, counting bit 0 as 1, or 9 when value is
    ''' 0. The loop subtracts descending powers of two until value reaches 0, lowering i once per
    ''' step. For example, 6 ends with i = 1 and returns 2, 128 returns 8, and 1 returns 1.
    ''' </summary>
    Function get_num_from_byte(ByVal value As Byte) As Integer
        Dim i As Byte
        Dim d As Integer = 128
        i = 8
        While value <> 0
            If value >= d Then
                value -= d


            End If
            i -= 1
            ' d is an Integer, so d / 2 is rounded back to a whole number. Value always reaches 0
            ' by the step where d is 1, so the loop never runs with d = 0 and i never goes below
            ' 0.
            d = d / 2
        End While
        get_num_from_byte = i + 1

    End Function
End Module
