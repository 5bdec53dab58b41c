' Drives the form's live instrument display. chart2_ref turns the latest DataMonitorForm readings
' into percentages of the ranges held in M3EXP_core and plots them on Chart2, either as a
' scrolling 100-sample history or as one sample; it also redraws the two O2 text bars.
' RicercaPorte fills the port list from the registry's serial-port map. dcktimer_Tick runs a
' start-up sweep of needles and labels over shared state (_sweepPercent, DownFlag). It then calls
' Monitors(False) and ticks connect. Monitors switches gauges, label colours and chart contents
' between the active and idle look.
Imports System.IO.Ports

Imports VarApp.Utility
Imports Microsoft.Win32

Partial Public Class M3EXP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chart2 is touched only while CheckBox11 is ticked, but the O2 labels and the LambdaMax check
    ''' at the end run on every call. Chart errors are swallowed by the Catch blocks, so a failed
    ''' update leaves the previous plot on screen.
    ''' </summary>
    Public Sub chart2_ref()
        Dim Lambda2Bar As String
        Dim Lambda1Bar As String

        Dim i As Integer

        If CheckBox11.Checked = True Then

            chart2_signenck()

            ' With RadioButton1 unticked the chart keeps a 100-sample history; with it ticked it
            ' shows a single sample per series.
            If RadioButton1.Checked <> True Then

                Try
                    ' The newest sample is written at the last index, 99, and the loop below
                    ' shifts everything one place left, so slot 0's oldest value is dropped.
                    Chart2.NValues = 100

                    ' Each reading becomes a percent of its configured range, e.g. MapMin 0,
                    ' MapMax 2.5 and MapPressure 1.25 give 50. A zero-width range divides by zero and is
                    ' swallowed by the Catch below.
                    Chart2.Value(0, Chart2.NValues - 1) = (DataMonitorForm.MapPressure - M3EXP_core.MapMin) / ((M3EXP_core.MapMax - M3EXP_core.MapMin) / 100)
                    Chart2.Value(1, Chart2.NValues - 1) = (DataMonitorForm.Pgas - M3EXP_core.PrailMin) / ((M3EXP_core.PrailMax - M3EXP_core.PrailMin) / 100)


                    Chart2.Value(2, Chart2.NValues - 1) = (DataMonitorForm.GasTemperature - M3EXP_core.TempMin) / ((M3EXP_core.TempMax - M3EXP_core.TempMin) / 100)
                    Chart2.Value(3, Chart2.NValues - 1) = (DataMonitorForm.WaterTemperature - M3EXP_core.TempMin) / ((M3EXP_core.TempMax - M3EXP_core.TempMin) / 100)

                    ' Injection times are divided by 0.3 rather than mapped through a min/max
                    ' range, e.g. 15 gives 50.
                    Chart2.Value(4, Chart2.NValues - 1) = DataMonitorForm.PetrolInjectionTime / 0.3

                    Chart2.Value(5, Chart2.NValues - 1) = DataMonitorForm.GasInjectionTime / 0.3

                    ' Lambda readings arrive in mV and are divided by 1000 before scaling. For
                    ' example, 450 mV with LambdaMin 0 and LambdaMax 1 gives 0.45, which plots as
                    ' 45.
                    Chart2.Value(6, Chart2.NValues - 1) = ((DataMonitorForm.Lambda1 / 1000) - M3EXP_core.LambdaMin) / ((M3EXP_core.LambdaMax - M3EXP_core.LambdaMin) / 100)
                    Chart2.Value(7, Chart2.NValues - 1) = ((DataMonitorForm.Lambda2 / 1000) - M3EXP_core.LambdaMin) / ((M3EXP_core.LambdaMax - M3EXP_core.LambdaMin) / 100)


                    ' The copy runs after the new sample is written. The new value therefore ends
                    ' up in both slot 98 and slot 99 until the next call overwrites 99.
                    For i = 0 To Chart2.NValues - 2
                        Chart2.Value(0, i) = Chart2.Value(0, i + 1)
                        Chart2.Value(1, i) = Chart2.Value(1, i + 1)
                        Chart2.Value(2, i) = Chart2.Value(2, i + 1)
                        Chart2.Value(3, i) = Chart2.Value(3, i + 1)
                        Chart2.Value(4, i) = Chart2.Value(4, i + 1)
                        Chart2.Value(5, i) = Chart2.Value(5, i + 1)

                        Chart2.Value(6, i) = Chart2.Value(6, i + 1)
                        Chart2.Value(7, i) = Chart2.Value(7, i + 1)

                    Next i

                    Chart2.Refresh()
                Catch
                End Try

            Else

                Try
                    ' Single-sample mode: NValues is 1, so the NValues - 1 indexes used for series
                    ' 6 and 7 below also resolve to 0.
                    Chart2.NValues = 1

                    Chart2.Value(0, 0) = (DataMonitorForm.MapPressure - M3EXP_core.MapMin) / ((M3EXP_core.MapMax - M3EXP_core.MapMin) / 100)
                    Chart2.Value(1, 0) = (DataMonitorForm.Pgas - M3EXP_core.PrailMin) / ((M3EXP_core.PrailMax - M3EXP_core.PrailMin) / 100)

                    Chart2.Value(2, 0) = (DataMonitorForm.GasTemperature - M3EXP_core.TempMin) / ((M3EXP_core.TempMax - M3EXP_core.TempMin) / 100)
                    Chart2.Value(3, 0) = (DataMonitorForm.WaterTemperature - M3EXP_core.TempMin) / ((M3EXP_core.TempMax - M3EXP_core.TempMin) / 100)

                    Chart2.Value(4, 0) = DataMonitorForm.PetrolInjectionTime / 0.3
                    Chart2.Value(5, 0) = DataMonitorForm.GasInjectionTime / 0.3


                    Chart2.Value(6, Chart2.NValues - 1) = ((DataMonitorForm.Lambda1 / 1000) - M3EXP_core.LambdaMin) / ((M3EXP_core.LambdaMax - M3EXP_core.LambdaMin) / 100)
                    Chart2.Value(7, Chart2.NValues - 1) = ((DataMonitorForm.Lambda2 / 1000) - M3EXP_core.LambdaMin) / ((M3EXP_core.LambdaMax - M3EXP_core.LambdaMin) / 100)

                    Chart2.Refresh()
                Catch
                End Try

            End If


        End If


        ' Each bar has five positions, with step LambdaMax / 0.005 mV. Later tests overwrite
        ' earlier ones, so the highest threshold passed wins. With LambdaMax 1 the step is 200, so
        ' 450 mV passes 0, 200 and 400 and shows the mark in the third position. A reading of 0 or
        ' below keeps the empty bar.
        Lambda2Bar = "[     ]"

        Lambda1Bar = "[     ]"

        If DataMonitorForm.Lambda1 > ((M3EXP_core.LambdaMax / 0.005) * 0) Then Lambda1Bar = "[" & ChrW(9617) & "    ]"
        If DataMonitorForm.Lambda1 > ((M3EXP_core.LambdaMax / 0.005) * 1) Then Lambda1Bar = "[ " & ChrW(9617) & "   ]"
        If DataMonitorForm.Lambda1 > ((M3EXP_core.LambdaMax / 0.005) * 2) Then Lambda1Bar = "[  " & ChrW(9617) & "  ]"
        If DataMonitorForm.Lambda1 > ((M3EXP_core.LambdaMax / 0.005) * 3) Then Lambda1Bar = "[   " & ChrW(9617) & " ]"
        If DataMonitorForm.Lambda1 > ((M3EXP_core.LambdaMax / 0.005) * 4) Then Lambda1Bar = "[    " & ChrW(9617) & "]"

        If DataMonitorForm.Lambda2 > ((M3EXP_core.LambdaMax / 0.005) * 0) Then Lambda2Bar = "[" & ChrW(9617) & "    ]"
        If DataMonitorForm.Lambda2 > ((M3EXP_core.LambdaMax / 0.005) * 1) Then Lambda2Bar = "[ " & ChrW(9617) & "   ]"
        If DataMonitorForm.Lambda2 > ((M3EXP_core.LambdaMax / 0.005) * 2) Then Lambda2Bar = "[  " & ChrW(9617) & "  ]"
        If DataMonitorForm.Lambda2 > ((M3EXP_core.LambdaMax / 0.005) * 3) Then Lambda2Bar = "[   " & ChrW(9617) & " ]"
        If DataMonitorForm.Lambda2 > ((M3EXP_core.LambdaMax / 0.005) * 4) Then Lambda2Bar = "[    " & ChrW(9617) & "]"


        ' The "0000" format pads the mV value to four digits, e.g. 45 shows as "0045".
        Label7.Text = "O2 -1 " & Format(DataMonitorForm.Lambda1, "0000") & " mV " & Lambda1Bar & ""
        Label8.Text = "O2 -2 " & Format(DataMonitorForm.Lambda2, "0000") & " mV " & Lambda2Bar & ""

        ' If either sensor reads above 1300 mV, LambdaMax is raised to 5 and stays there. From the
        ' next call on, this widens the chart scaling and makes the bar step 1000 mV.
        If (DataMonitorForm.Lambda1 / 1000) > 1.3 Then M3EXP_core.LambdaMax = 5
        If (DataMonitorForm.Lambda2 / 1000) > 1.3 Then M3EXP_core.LambdaMax = 5


    End Sub

    ''' <summary>
    ''' Rebuilds PortID with "AUTO" first, then one entry per value under the registry's SERIALCOMM
    ''' key. If the key is missing, the resulting exception is caught and the list holds only
    ''' "AUTO".
    ''' </summary>
    Public Sub RicercaPorte()
        Try
            Dim key As RegistryKey
            Dim i As Integer

            key = Registry.LocalMachine.OpenSubKey("HARDWARE\DEVICEMAP\SERIALCOMM", False)

            PortID.Items.Clear()

            PortID.Items.Add("AUTO")

            For i = 0 To key.ValueCount - 1
                ' Mid is 1-based, so the device label is the value name from its ninth character
                ' on, e.g. "\Device\Serial0" becomes "Serial0".
                Dim Dev As String = Mid(key.GetValueNames(i), 9)
                Dim x As String = key.GetValue(key.GetValueNames(i))
                ' The port number is read from characters 4 and 5 of the value data: "COM3" gives
                ' 3 and "COM12" gives 12.
                Dim j As Integer = Val(Mid(x, 4, 2))

                ' Single-digit ports get two extra spaces so the bracketed device names line up
                ' with two-digit ports.
                If j > 9 Then PortID.Items.Add("COM" & j & "   (" & Dev & ")") Else PortID.Items.Add("COM" & j & "     (" & Dev & ")")
            Next
            key.Close()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each tick moves every needle to _sweepPercent of its range. While rising, the labels show
    ''' their captions; while falling, they show the "88" test pattern. A full run takes twenty
    ''' ticks.
    ''' </summary>
    Private Sub dcktimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dcktimer.Tick
        ' Self-test sweep: _sweepPercent climbs by 10 up to 100, then falls back to 0, ten ticks
        ' each way.
        If DownFlag = False Then _sweepPercent = _sweepPercent + 10 Else _sweepPercent = _sweepPercent - 10
        If DownFlag = False Then

            MapPressureLabel.Text = "MAP"
            epgas.Text = "Gas"
            etrid.Text = "Red."
            etgas.Text = "Gas"
            RpmLabel.Text = "RPM"

            Label7.Text = "O2 - 1"
            Label8.Text = "O2 - 2"


            INTMON.Text = "TESTING.."


            Labeltpet.Text = "Petrol"
            Labeltgas.Text = "Gas"

            Label20.Text = "GasTrim"
            Label19.Text = "Trim"
        Else
            MapPressureLabel.Text = "88.8 Bar"
            epgas.Text = "88.8 Bar"
            etrid.Text = "88 " & ChrW(176) & "C"
            etgas.Text = "88" & ChrW(176) & "C"
            RpmLabel.Text = "8888"
            Labeltpet.Text = "88.8"
            Labeltgas.Text = "88.8"

            Label7.Text = "8888 mV = [" & ChrW(9617) & ChrW(9617) & ChrW(9617) & ChrW(9617) & ChrW(9617) & "]"
            Label8.Text = "8888 mv = [" & ChrW(9617) & ChrW(9617) & ChrW(9617) & ChrW(9617) & ChrW(9617) & "]"
            Label20.Text = "+88.8"
            INTMON.Text = "TESTING.."

            Label19.Text = "+88.8"

        End If

        ' DownFlag flips on the tick that reaches 100. That tick's labels were already set by the
        ' rising branch, so the test pattern first appears on the next tick.
        If (_sweepPercent = 100) And DownFlag = False Then DownFlag = True
        ' When the sweep returns to 0 it ends: the timer stops and the display is put into the
        ' disconnected state via Monitors(False). DownFlag is reset so a later start rises again.
        If (_sweepPercent = 0) And DownFlag = True Then
            Label21.Visible = False
            dcktimer.Enabled = False
            INTMON.Text = Languages.GetWord("Disconnected")
            INTMON.Tag = "Disconnected"
            GroupBox18.Enabled = True
            Monitors(False)
            Panel7.Visible = False
            DownFlag = False
            ' Changing Checked raises connect's CheckedChanged event.
            If connect.Checked = False Then connect.Checked = True
        Else
            ' Every tick that does not end the sweep re-applies the active look and keeps
            ' GroupBox18 disabled while the sweep runs.
            Monitors(True)
            GroupBox18.Enabled = False
        End If


        ' Needle = Minimum + (Maximum - Minimum) * _sweepPercent / 100, e.g. range 0..8000 at 30
        ' gives 2400.
        manometro_gas.Needle.Value = manometro_gas.Needle.Minimum + ((manometro_gas.Needle.Maximum - manometro_gas.Needle.Minimum) / 100 * _sweepPercent)

        ' Uses the same proportional needle formula as the gas gauge above.
        Termometro_acqua.Needle.Value = Termometro_acqua.Needle.Minimum + ((Termometro_acqua.Needle.Maximum - Termometro_acqua.Needle.Minimum) / 100 * _sweepPercent)

        termometro_gas.Needle.Value = termometro_gas.Needle.Minimum + ((termometro_gas.Needle.Maximum - termometro_gas.Needle.Minimum) / 100 * _sweepPercent)

        contagiri.Needle.Value = contagiri.Needle.Minimum + ((contagiri.Needle.Maximum - contagiri.Needle.Minimum) / 100 * _sweepPercent)

        manometro_map.Needle.Value = manometro_map.Needle.Minimum + ((manometro_map.Needle.Maximum - manometro_map.Needle.Minimum) / 100 * _sweepPercent)

    End Sub
    ''' <summary>
    ''' Active mode lights the labels, zeroes both charts and restyles Chart2's eight series. Idle
    ''' mode writes placeholder text, parks the needles and shows Panel7 and Panel8. Both paths
    ''' finish with chart2_signenck.
    ''' </summary>
    Sub Monitors(ByVal active As Boolean)
        Dim k As Integer
        manometro_map.Enabled = active
        manometro_gas.Enabled = active
        termometro_gas.Enabled = active
        Termometro_acqua.Enabled = active
        contagiri.Enabled = active
        If active = True Then DispBkColor = DispLightColor Else DispBkColor = DispLightColorOff
        RpmLabel.BackColor = DispBkColor
        MapPressureLabel.BackColor = DispBkColor
        epgas.BackColor = DispBkColor
        etgas.BackColor = DispBkColor
        etrid.BackColor = DispBkColor
        Label7.BackColor = DispBkColor
        Label8.BackColor = DispBkColor
        Label10.BackColor = DispBkColor
        Label13.BackColor = DispBkColor
        INTMON.BackColor = DispBkColor
        intmon2.BackColor = DispBkColor
        serno.BackColor = DispBkColor
        instll.BackColor = DispBkColor
        instdt.BackColor = DispBkColor
        HardwareVersionLabel.BackColor = DispBkColor
        FirmwareVersionLabel.BackColor = DispBkColor


        If active = False Then
            MapPressureLabel.Text = "-- Bar"
            epgas.Text = "-- Bar"
            etrid.Text = "-- " & ChrW(176) & "C"
            etgas.Text = "--" & ChrW(176) & "C"
            RpmLabel.Text = "0"
            Label7.Text = "-- mV"
            Label8.Text = "-- mV"
            Labeltpet.Text = "-"
            Labeltgas.Text = "-"
            Label10.Text = "-"
            Label13.Text = "-"
            Label19.Text = "-"
            Label20.Text = "-"
            manometro_gas.Needle.Value = 0
            ' In idle mode the MAP needle rests at 0.2 while every other needle rests at 0.
            manometro_map.Needle.Value = 0.2
            Termometro_acqua.Needle.Value = 0
            termometro_gas.Needle.Value = 0
            contagiri.Needle.Value = 0.0
            serno.Text = "-"
            instll.Text = "-"
            instdt.Text = "-"
            HardwareVersionLabel.Text = "-"
            FirmwareVersionLabel.Text = "-"

            Try
                Panel7.Visible = True
                Panel8.Visible = True
                Chart1.Refresh()

                ' Chart2's series count is set to 0 in idle mode, inside a Try whose errors are
                ' ignored.
                Chart2.NSeries = 0
            Catch
            End Try
        Else
            Panel7.Visible = False
            Panel8.Visible = False
            ' Only Chart1's first two series are cleared.
            For k = 0 To Chart1.NValues - 1
                Chart1.Value(0, k) = 0
                Chart1.Value(1, k) = 0
            Next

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

            Chart2.Series(0).LineWidth = 2
            Chart2.Series(1).LineWidth = 2
            Chart2.Series(2).LineWidth = 2
            Chart2.Series(3).LineWidth = 2
            Chart2.Series(4).LineWidth = 2
            Chart2.Series(5).LineWidth = 2
            Chart2.Series(6).LineWidth = 2
            Chart2.Series(7).LineWidth = 2

            ' Series indexes match the reading order in chart2_ref: 0 MAP, 1 gas pressure, 2 gas
            ' temperature, 3 water temperature, 4 petrol time, 5 gas time, 6 and 7 lambda. Each
            ' legend copies the caption of the checkbox paired with that series.
            Chart2.Series(0).Color = Color.LimeGreen
            Chart2.Series(0).Legend = CheckBox1.Text
            Chart2.Series(1).Color = Color.LightYellow
            Chart2.Series(1).Legend = CheckBox2.Text
            Chart2.Series(2).Color = Color.Blue
            Chart2.Series(2).Legend = CheckBox5.Text
            Chart2.Series(3).Color = Color.Red
            Chart2.Series(3).Legend = CheckBox6.Text
            Chart2.Series(4).Color = Color.DarkRed
            Chart2.Series(4).Legend = CheckBox8.Text
            Chart2.Series(5).Color = Color.GreenYellow
            Chart2.Series(5).Legend = CheckBox7.Text

            Chart2.Series(6).Color = Color.Orange
            Chart2.Series(6).Legend = CheckBox4.Text

            Chart2.Series(7).Color = Color.Yellow
            Chart2.Series(7).Legend = CheckBox3.Text


        End If
        ' Runs in both modes, after the series have been set up or removed.
        chart2_signenck()
    End Sub

#Region " Settaggio parametri "


    ''' <summary>
    ''' Writes the fixed text "16" into DataMonitorForm's output value field.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DataMonitorForm.OutputValueText.Text = "16"
    End Sub
    ''' <summary>
    ''' One handler serves all six checkboxes, so any tick change calls GestisciStrumenti.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox15.CheckedChanged, CheckBox16.CheckedChanged
        GestisciStrumenti()
    End Sub


#End Region


End Class
