' Drives the live monitor screen of the M3EXP form: it connects or disconnects the serial link,
' refreshes gauges and labels on a timer, and draws two injection pulse traces. Checking connect
' picks a COM port, either by automatic search or from the registry list of serial ports. It then
' opens DataMonitorForm.CommPort and starts Timer1, CensVel and Timer2. Unchecking stops Timer1
' and CensVel, closes the port and logs the disconnection. Timer1_Tick reads values held by
' DataMonitorForm and calls chart1_ref when CheckBox12 is ticked. chart2_signenck sets which
' Chart2 series are shown from the checkboxes.
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports SoftwareFX.ChartFX
Imports System.Threading
Partial Public Class M3EXP
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' This handler also runs when the error path below sets connect.Checked to False, so a failed
    ''' connection then passes through the disconnect branch, which closes the port and logs a
    ''' disconnection.
    ''' </summary>
    Private Sub connect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connect.CheckedChanged
        ' Any error jumps to the end, which shows it and unchecks connect again.
        On Error GoTo 1
        Dim CONTEGGIO As Integer
        Dim regMan As RegistryKey
        ' Each value under this key is a port name such as COM3; if the key is missing, regMan is
        ' Nothing and its first use raises an error that jumps to label 1.
        regMan = Registry.LocalMachine.OpenSubKey("HARDWARE\DEVICEMAP\SERIALCOMM", False)
        Dim PortNumber As Integer
        ' Holds 21 entries, indices 0 to 20, filled in the order the registry returns its values.
        Dim portN(20) As Integer
        Dim PortName As String

        If connect.Checked Then
            If PortID.Text = "AUTO" Then
                DataMonitorForm.searchcom(1)
                PortID.SelectedIndex = 0
            Else
                For CONTEGGIO = 0 To regMan.ValueCount - 1 'legge numero porte disponibili in sistema
                    PortName = regMan.GetValue(regMan.GetValueNames()(CONTEGGIO))
                    ' Takes the two characters after "COM": "COM12" gives 12, and "COM3" gives "3"
                    ' and so 3.
                    PortNumber = Val(Mid(PortName, 4, 2))
                    portN(CONTEGGIO) = PortNumber
                Next CONTEGGIO
                ' Entry n of PortID maps to registry value n - 1; with index 0 no port is opened
                ' here.
                If PortID.SelectedIndex > 0 Then
                    DataMonitorForm.CommPort.CommPort = portN(PortID.SelectedIndex - 1)
                    DataMonitorForm.CommPort.PortOpen = True
                End If
            End If
            If DataMonitorForm.CommPort.PortOpen Then
                Monitors(True)
                Timer1.Enabled = True
                CensVel.Enabled = True
                Timer2.Enabled = True
            End If
            ' The buttons are enabled even if the port did not open, and Timer1_Tick only updates
            ' while ReadButton is enabled.
            ReadButton.Enabled = True
            WriteButton.Enabled = True
        Else
            Timer1.Enabled = False
            CensVel.Enabled = False
            FrameProgressBar.Value = 0
            Monitors(False)
            INTMON.Text = Languages.GetWord("Disconnected")
            INTMON.Tag = "Disconnected"
            intmon2.Text = ""
            DataMonitorForm.CommPort.PortOpen = False
            ReadButton.Enabled = False
            WriteButton.Enabled = False
            ' Exit Sub below skips the shared ending, so the registry key is closed here as well.
            M3EXP_core.DisConnectionLog()
            If regMan IsNot Nothing Then regMan.Close()
            Exit Sub
        End If
1:
        ' A successful connect also falls through to here, with Err.Number at 0, so only the key
        ' is closed.
        If regMan IsNot Nothing Then regMan.Close()
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, pers.nome_produttore & " - " & pers.nome_applicazione) : connect.Checked = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ReadButton.Enabled Then

            ' The needle reads hundreds of rpm: 3000 rpm gives 30.
            contagiri.Needle.Value = DataMonitorForm.RPM / 100
            RpmLabel.Text = DataMonitorForm.RPM
            Label10.Text = DataMonitorForm.RPM
            Label13.Text = Format(DataMonitorForm.PetrolInjectionTime, "0.0")
            Dim mybarvalue As Integer
            Try
                ' Trim is scaled by 10 and inverted, so 2.5 gives -25, then clamped to the
                ' trackbar range; any conversion error is ignored and leaves the trackbar as it
                ' was.
                mybarvalue = -(DataMonitorForm.GasTrim * 10)
                If mybarvalue < TrackBar1.Maximum Then
                    If mybarvalue > TrackBar1.Minimum Then
                        TrackBar1.Value = mybarvalue
                    Else
                        TrackBar1.Value = TrackBar1.Minimum
                    End If
                Else
                    TrackBar1.Value = TrackBar1.Maximum
                End If
            Catch ex As Exception
            End Try
            If CheckBox9.Checked Then
                manometro_map.Needle.Value = DataMonitorForm.MapPressure
                MapPressureLabel.Text = Format(DataMonitorForm.MapPressure, "0.00") & " Bar"
            End If
            If CheckBox10.Checked Then
                manometro_gas.Needle.Value = DataMonitorForm.Pgas
                epgas.Text = Format(DataMonitorForm.Pgas, "0.00") & " Bar"
            End If

            If CheckBox16.Checked Then
                Termometro_acqua.Needle.Value = DataMonitorForm.WaterTemperature
                etrid.Text = DataMonitorForm.WaterTemperature & "°C"
            End If
            If CheckBox15.Checked Then
                termometro_gas.Needle.Value = DataMonitorForm.GasTemperature
                etgas.Text = DataMonitorForm.GasTemperature & "°C"
            End If
            If CheckBox12.Checked Then chart1_ref()
            Labeltpet.Text = Format(DataMonitorForm.PetrolInjectionTime, "0.0")
            ' With gas expected, the gas readouts are shown and Button1 is locked; otherwise they
            ' show dashes.
            If DataMonitorForm.ExpectGpls Then
                Labeltgas.Text = Format(DataMonitorForm.GasInjectionTime, "0.0")
                Label19.Text = Format(DataMonitorForm.GasTrim, "0.0")
                Label20.Text = Format(DataMonitorForm.GasTrim, "0.0")
                Label19.BackColor = DispLightColor
                Button1.Enabled = False
            Else
                Labeltgas.Text = "-"
                Label19.Text = "-"
                Label20.Text = "-"
                Button1.Enabled = True
                Label19.BackColor = DispLightColorOff
            End If

            chart2_ref()

            ' Every fifth tick advances the spinner through "--", "\", "|" and "/", so a full turn
            ' takes 20 ticks; step 4 resets ComCharStep so the next step is 1 again.
            ComCharCountPostScaler = ComCharCountPostScaler + 1
            If ComCharCountPostScaler = 5 Then
                ComCharCountPostScaler = 0
                ComCharStep = ComCharStep + 1
                Select Case ComCharStep
                    Case 1
                        ComChar = "--"
                    Case 2
                        ComChar = "\"
                    Case 3
                        ComChar = "|"
                    Case 4
                        ComChar = "/"
                        ComCharStep = 0
                End Select
                INTMON.Text = Languages.GetWord("Connected") & " " & ComChar
                intmon2.Text = "COM" & DataMonitorForm.CommPort.CommPort & vbCrLf & IntSpeed & CMSTAT & vbCrLf & utente
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds two square-wave traces in pos and copies them into Chart1: row 0 with pulses as wide
    ''' as the petrol time and row 1 with pulses as wide as the gas time, both repeating every
    ''' sezpet + sezjet points.
    ''' </summary>
    Public Sub chart1_ref()
        Dim tgasval, tpetVal As Integer
        Dim ritardo As Short
        Dim sezione As Integer
        Dim pet As Byte, gas As Byte
        Dim puntigas As Byte, puntipet As Byte
        Dim idx As Short
        Try
            ritardo = 2
            tpetVal = DataMonitorForm.PetrolInjectionTime * 10
            tgasval = DataMonitorForm.GasInjectionTime * 10
            sezione = Chart1.NValues
            Dim sezjet As Integer, sezpet As Short
            ' PetrolInjectionTime is in milliseconds, so tpetVal is in tenths. For example, 3.5 ms
            ' gives 35, and 35 / 2 gives 17.5, which rounds to a pulse 18 points wide.
            sezpet = tpetVal / ritardo

            Dim rpms As Integer
            rpms = DataMonitorForm.RPM
            If rpms = 0 Then rpms = 1
            ' Off time in points: 1200000 / 3000 rpm / 2 = 200. A zero rpm, replaced by 1 above to
            ' avoid dividing by zero, gives 600000, which is capped to 500.
            sezjet = 1200000 / rpms / ritardo
            If sezjet > 500 Then sezjet = 500

            Dim ritgas As Short
            Dim ritpet As Short

            ritgas = 0
            ' Extra gas-pulse length: 4.5 ms of gas against 3.5 ms of petrol gives (45 - 35) / 2 =
            ' 5 more points; a shorter gas time gives a negative value and a shorter pulse.
            ritpet = (tgasval - tpetVal) / ritardo

            Dim nmod As Byte
            ' Gives 15, so the first 16 points of each gas pulse stay solid before the pulse
            ' starts alternating.
            nmod = 30 / ritardo

            ' Columns run from 0 to 800; writing past them throws, and the empty Catch then leaves
            ' Chart1 unchanged.
            Dim pos(1, 800) As Integer
            'CALCOLO POS JET ALTO
            If DataMonitorForm.ExpectGpls Then
                gas = 9
                pet = 7
                puntigas = 6
                puntipet = 4
                Chart1.Series(1).Visible = True
            Else
                gas = 9
                pet = 4
                Chart1.Series(1).Visible = False
            End If
            If sezpet > 0 And sezjet > 0 Then
                Dim goa As Short
                Dim go, gosp As Integer
                ' The first 39 points, 0 to 38, are a flat lead-in at the off level.
                goa = 38
                For idx = 0 To goa
                    pos(0, idx) = gas
                Next
                Do While goa < sezione 'ciclo for sezione per sezione
                    For idx = goa To goa + sezpet 'accendi pet
                        pos(0, idx) = pet
                    Next
                    ' The last on point is set one above the off level, making a spike at each
                    ' pulse end; goa then advances by sezpet + sezjet only, so the next pulse
                    ' starts on the last off point.
                    pos(0, goa + sezpet) = gas + 1 'corregge posizione pet in modo che si abbia zero Gradi
                    For idx = goa + sezpet + 1 To goa + sezpet + 1 + sezjet 'spegni pet
                        pos(0, idx) = gas
                    Next
                    goa = goa + sezpet + sezjet
                Loop

                goa = 38

                'CALCOLO POS JET GPL
                For idx = 0 To goa + ritgas
                    pos(1, idx) = puntigas
                Next
                idx = 0
                ' After the inner For loops, idx is one past the last point written, so this tests
                ' how far the gas trace has been filled.
                Do While idx < sezione
                    go = goa + ritgas + (sezpet - ritgas) + ritpet
                    For idx = goa + ritgas To go

                        ' Past the solid start, each point flips between puntipet and puntigas,
                        ' based on the previous point.
                        If idx > goa + ritgas + nmod Then
                            If pos(1, idx - 1) = puntipet Then
                                pos(1, idx) = puntigas
                            Else
                                pos(1, idx) = puntipet
                            End If
                        Else
                            pos(1, idx) = puntipet
                        End If

                    Next
                    pos(1, goa + ritgas + (sezpet - ritgas) + ritpet) = puntigas + 1

                    gosp = goa + ritgas + (sezpet - ritgas) + (sezjet + ritgas)
                    For idx = goa + ritgas + (sezpet - ritgas) + ritpet + 1 To gosp 'accendi pet
                        pos(1, idx) = puntigas
                    Next
                    ' The period matches the petrol trace, so each gas pulse starts together with
                    ' a petrol pulse.
                    goa = goa + ritgas + (sezpet - ritgas) + (sezjet + 0)
                Loop
            Else
                ' With no pulse width or period, only row 1 is reset; row 0 stays all zero as
                ' declared.
                For idx = 0 To sezione 'spegni pet
                    pos(1, idx) = puntigas
                Next
            End If
            ' Only the first NValues points reach the chart; anything written beyond them is
            ' discarded.
            For idx = 0 To Chart1.NValues - 1 'aggiorna grafico
                Chart1.Value(0, idx) = pos(0, idx)
                Chart1.Value(1, idx) = pos(1, idx)

            Next
            Chart1.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each checkbox shows or hides one Chart2 series. The pairs are crossed: CheckBox6 maps to
    ''' series 3, CheckBox5 to 2, CheckBox8 to 4 and CheckBox7 to 5, so keep these pairs when
    ''' renumbering series.
    ''' </summary>
    Public Sub chart2_signenck()
        If CheckBox1.Checked Then            'inst 1
            Chart2.Series(0).Visible = True

        Else
            Chart2.Series(0).Visible = False

        End If
        If CheckBox2.Checked Then              'inst 2
            Chart2.Series(1).Visible = True
        Else
            Chart2.Series(1).Visible = False
        End If

        If CheckBox6.Checked Then      'dir1
            Chart2.Series(3).Visible = True
        Else
            Chart2.Series(3).Visible = False
        End If

        If CheckBox5.Checked Then      'dir2
            Chart2.Series(2).Visible = True
        Else
            Chart2.Series(2).Visible = False
        End If

        If CheckBox8.Checked Then              'EOP 2
            Chart2.Series(4).Visible = True

        Else
            Chart2.Series(4).Visible = False

        End If
        If CheckBox7.Checked Then            'eop 1
            Chart2.Series(5).Visible = True

        Else
            Chart2.Series(5).Visible = False

        End If
        If CheckBox3.Checked Then            'SENS
            Chart2.Series(6).Visible = True
        Else
            Chart2.Series(6).Visible = False
        End If

        If CheckBox4.Checked Then            'ECTN
            Chart2.Series(7).Visible = True
        Else
            Chart2.Series(7).Visible = False
        End If

    End Sub

End Class
