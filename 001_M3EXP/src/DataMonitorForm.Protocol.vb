' Decodes a serial frame one byte per call and routes its payload into the main M3EXP display.
' Each call reads one byte from datacom.Text and advances a five-flag state machine: start byte
' (165 or 169), address, separator (53), data, then end byte (170). Any unexpected byte resets to
' the start state and counts a failed packet. A complete frame updates the progress bar, rx LED
' and counters, then dispatches on the address in AddressText to a handler that converts the value
' in datatx and writes it into labels, fields or flags. pdis is True while a call runs.
Partial Friend Class DataMonitorForm
    Inherits Form

    Public Sub Protocol()
        ' Any run-time error, such as a non-numeric text in a conversion, skips the failing
        ' statement and continues, so a bad byte does not abort the call or leave pdis set.
        On Error Resume Next

        pdis = True

        ' Every handler leaves at most one Expect flag set, so the first flag found picks the
        ' handler for this byte. If none is set, as before the first byte ever arrives, control
        ' falls into L0, which counts a failed packet and arms the start state.
        If ExpectStart Then GoTo L71
        If ExpectAddress Then GoTo L74
        If ExpectSeparator Then GoTo L72
        If ExpectData Then GoTo L75
        If ExpectEnd Then GoTo L73

' Resync point for a byte that does not fit its position. The byte is discarded, not retried as a
' start byte, so a 165 arriving where a separator was expected still costs a failed packet, and
' the next frame needs a fresh start byte.
L0:     datacom.Text = "0"
        ExpectStart = True
        ExpectAddress = False
        ExpectSeparator = False
        ExpectData = False
        ExpectEnd = False
        M3EXP.FailedPack = M3EXP.FailedPack + 1
        GoTo L76
L1:
        Binario(datatx.Text)
        ' At 99 the bar is set to 1 and the increment below makes it 2, so after the first wrap it
        ' cycles from 2 to 99.
        If M3EXP.FrameProgressBar.Value = 99 Then M3EXP.FrameProgressBar.Value = 1


        M3EXP.FrameProgressBar.Value = M3EXP.FrameProgressBar.Value + 1


        ' The rx LED alternates green and grey once per complete frame, so it blinks at a rate
        ' tied to frames received.
        If rxtoggle = True Then
            M3EXP.rxled.Image = My.Resources.Resources.led_piccolo_verde
            rxtoggle = False
        Else
            M3EXP.rxled.Image = My.Resources.Resources.led_piccolo_grigio
            rxtoggle = True
        End If

        M3EXP.DLON = True
        M3EXP.DataVX = M3EXP.DataVX + 1


        M3EXP.SuccessPack = M3EXP.SuccessPack + 1

        ' The state machine is re-armed before dispatch, so the handlers below never touch it.
        ExpectStart = True
        ExpectAddress = False
        ExpectSeparator = False
        ExpectData = False
        ExpectEnd = False



        ' AddressText holds the address byte as decimal text and is compared numerically.
        ' Addresses from 117 down to 37 in this list reach their handler only while M3EXP.readtime
        ' is enabled; the rest are handled regardless. 195, 10 and any unlisted address end the
        ' frame with no further action.
        Select Case AddressText.Text
            Case 117, 118, 119
                If M3EXP.readtime.Enabled = True Then GoTo L14
            Case 101, 103, 105, 107, 109, 111, 113, 115
                If M3EXP.readtime.Enabled = True Then GoTo L100
            Case 140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156
                If M3EXP.readtime.Enabled = True Then GoTo L13
            Case 41, 42
                If M3EXP.readtime.Enabled = True Then GoTo L9
            Case 31, 32
                If M3EXP.readtime.Enabled = True Then GoTo L6
            Case 27
                If M3EXP.readtime.Enabled = True Then GoTo L15
            Case 21, 22
                If M3EXP.readtime.Enabled = True Then GoTo L12
            Case 34
                If M3EXP.readtime.Enabled = True Then GoTo L45
            Case 35
                If M3EXP.readtime.Enabled = True Then GoTo L47
            Case 37
                If M3EXP.readtime.Enabled = True Then GoTo L49
            Case 197
                GoTo L17
            Case 161
                GoTo L29
            Case 195, 10
                'no protocol
            Case 157
                GoTo L35
            Case 165
                GoTo L34
            Case 168
                GoTo L33
            Case 175
                GoTo L36
            Case 173
                GoTo L37
            Case 178
                GoTo L38
            Case 190
                GoTo L39
            Case 132
                GoTo L99
            Case 137
                GoTo L26
            Case 139
                GoTo L40
            Case 164
                GoTo L41
            Case 123
                GoTo L42
        End Select
        GoTo L76

L6:
        Dim i4 As Integer
        ' Address 31 restarts the firmware label with one character and 32 appends one, so 86 then
        ' 49 shows "V1".
        i4 = datatx.Text
        Select Case AddressText.Text
            Case 31
                M3EXP.FirmwareVersionLabel.Text = Chr(i4)

            Case 32
                M3EXP.FirmwareVersionLabel.Text = M3EXP.FirmwareVersionLabel.Text & Chr(i4)


            Case Else
                'no procotol
        End Select


        GoTo L76
L9:
        Dim i3 As Integer
        ' Same pattern for the hardware label: 41 restarts it with one character, 42 appends one.
        i3 = datatx.Text
        Select Case AddressText.Text
            Case 41
                M3EXP.HardwareVersionLabel.Text = Chr(i3)

            Case 42
                M3EXP.HardwareVersionLabel.Text = M3EXP.HardwareVersionLabel.Text & Chr(i3)


            Case Else
                'no procotol
        End Select


        GoTo L76
L12:
        Dim ininta, i1 As Integer
        Select Case AddressText.Text


            Case 21
                ' Only converted values from 1 to 60 are shown with tcomm checked; anything else
                ' selects the first combo entry and clears tcomm.
                M3EXP.Tswap = GetTemp(datatx.Text)


                i1 = M3EXP.Tswap
                If (i1 > 0 And i1 < 61) Then

                    M3EXP.SwapTemperatureCombo.Text = i1
                    M3EXP.tcomm.Checked = True
                Else
                    M3EXP.SwapTemperatureCombo.SelectedIndex = 0
                    M3EXP.tcomm.Checked = False
                End If

            Case 22
                ' Tcold keeps the raw byte, while Tswap above holds the converted value. Here the
                ' accepted range is 2 to 19.
                M3EXP.Tcold = datatx.Text

                ininta = GetTemp(M3EXP.Tcold)


                If (ininta > 1 And ininta < 20) Then

                    M3EXP.ColdTemperatureCombo.Text = ininta

                    M3EXP.acomm.Checked = True
                Else
                    M3EXP.ColdTemperatureCombo.SelectedIndex = 0
                    M3EXP.acomm.Checked = False
                End If

            Case Else
                'no procotol
        End Select
        GoTo L76
L13:
        Dim ite As String
        ' Addresses 140 to 155 each set one character of InstllChar at positions 1 to 16. Only 155
        ' rebuilds instll, so the visible text changes once the last character arrives.
        ite = datatx.Text
        Select Case AddressText.Text

            Case 140
                SetCharInString(M3EXP.InstllChar, Chr(ite), 1, 16)

            Case 141
                SetCharInString(M3EXP.InstllChar, Chr(ite), 2, 16)

            Case 142
                SetCharInString(M3EXP.InstllChar, Chr(ite), 3, 16)

            Case 143
                SetCharInString(M3EXP.InstllChar, Chr(ite), 4, 16)

            Case 144
                SetCharInString(M3EXP.InstllChar, Chr(ite), 5, 16)

            Case 145
                SetCharInString(M3EXP.InstllChar, Chr(ite), 6, 16)

            Case 146
                SetCharInString(M3EXP.InstllChar, Chr(ite), 7, 16)

            Case 147
                SetCharInString(M3EXP.InstllChar, Chr(ite), 8, 16)

            Case 148
                SetCharInString(M3EXP.InstllChar, Chr(ite), 9, 16)

            Case 149
                SetCharInString(M3EXP.InstllChar, Chr(ite), 10, 16)

            Case 150
                SetCharInString(M3EXP.InstllChar, Chr(ite), 11, 16)

            Case 151
                SetCharInString(M3EXP.InstllChar, Chr(ite), 12, 16)

            Case 152
                SetCharInString(M3EXP.InstllChar, Chr(ite), 13, 16)

            Case 153
                SetCharInString(M3EXP.InstllChar, Chr(ite), 14, 16)

            Case 154
                SetCharInString(M3EXP.InstllChar, Chr(ite), 15, 16)

            Case 155
                SetCharInString(M3EXP.InstllChar, Chr(ite), 16, 16)
                M3EXP.instll.Text = ""
                ' The loop indexes InstllChar from 0 to 15, while SetCharInString above uses
                ' positions 1 to 16.
                For ly As Integer = 0 To 15
                    M3EXP.instll.Text = M3EXP.instll.Text & M3EXP.InstllChar(ly)

                Next

            Case Else
                'no procotol
        End Select
        GoTo L76

L14:
        Select Case AddressText.Text
            ' 117 and 118 build the text as first value, slash, second value, slash. 119 appends
            ' the third value plus 2000, so 9 gives 2009.
            Case 117
                M3EXP.instdt.Text = datatx.Text & "/"
            Case 118
                M3EXP.instdt.Text = M3EXP.instdt.Text & datatx.Text & "/"
            Case 119
                ' A third value of 2 or below is ignored and leaves the trailing slash. A value of
                ' 15 or above replaces the whole text with "Non eseguita" and calls newinst().
                If (datatx.Text > 2) Then
                    If (datatx.Text < 15) Then
                        M3EXP.instdt.Text = M3EXP.instdt.Text & (2000 + datatx.Text)
                    Else

                        M3EXP.instdt.Text = "Non eseguita"
                        newinst()
                    End If
                End If


            Case Else
                'no procotol
        End Select
        GoTo L76

L100:
        Dim ite99 As String
        ite99 = datatx.Text
        ' Odd addresses 101 to 115 fill serno positions 1 to 8. A byte of 255 skips its position
        ' and leaves whatever was there.
        Select Case AddressText.Text
            Case 101
                If ite99 = 255 Then Exit Select

                SetCharInString(M3EXP.serno, Chr(ite99), 1, 8)

            Case 103
                If ite99 = 255 Then Exit Select
                SetCharInString(M3EXP.serno, Chr(ite99), 2, 8)

            Case 105
                If ite99 = 255 Then Exit Select
                SetCharInString(M3EXP.serno, Chr(ite99), 3, 8)

            Case 107
                If ite99 = 255 Then Exit Select
                SetCharInString(M3EXP.serno, Chr(ite99), 4, 8)

            Case 109
                If ite99 = 255 Then Exit Select
                SetCharInString(M3EXP.serno, Chr(ite99), 5, 8)

            Case 111
                If ite99 = 255 Then Exit Select
                SetCharInString(M3EXP.serno, Chr(ite99), 6, 8)

            Case 113
                If ite99 = 255 Then Exit Select
                SetCharInString(M3EXP.serno, Chr(ite99), 7, 8)

            Case 115
                If ite99 = 255 Then Exit Select
                SetCharInString(M3EXP.serno, Chr(ite99), 8, 8)

            Case Else
                'no procotol
        End Select
        ' The window title is rebuilt after every address in this group, including skipped ones,
        ' so it shows the serial number as far as it has arrived.
        M3EXP.Text = M3EXP.pers.nome_produttore + " - " + M3EXP.pers.nome_applicazione _
                     + " " + M3EXP.MainVersion + " - " + M3EXP.utente + " - " + M3EXP.serno.Text
        GoTo L76


L15:
        ' Address 27 stores the byte in M3EXP.usst before calling usstupld().
        M3EXP.usst = datatx.Text
        usstupld()
        GoTo L76
L17:
        ' Address 197 compares the received byte with the pending OutputValueText. A match turns
        ' the tx LED grey and clears it; a mismatch leaves both. An empty OutputValueText also
        ' turns the LED grey.
        If OutputValueText.Text = "" Then
            M3EXP.txled.Image = My.Resources.Resources.led_piccolo_grigio
        End If
        If datatx.Text = OutputValueText.Text Then

        Else
            GoTo L76
        End If
        M3EXP.txled.Image = My.Resources.Resources.led_piccolo_grigio
        OutputValueText.Text = ""
        GoTo L76

L99:
        ' Address 132 maps flag 2 to the EVGS and pg1s LEDs and flag 1 to emups, then calls
        ' senddata(), so each such frame triggers a send.
        If CheckFlags(2) = True Then
            M3EXP.EVGS.Image = My.Resources.Resources.led_piccolo_verde
            M3EXP.pg1s.Image = My.Resources.Resources.led_piccolo_verde
        Else
            M3EXP.EVGS.Image = My.Resources.Resources.led_piccolo_grigio
            M3EXP.pg1s.Image = My.Resources.Resources.led_piccolo_grigio


        End If


        If CheckFlags(1) = True Then
            M3EXP.emups.Image = My.Resources.Resources.led_piccolo_verde


        Else
            M3EXP.emups.Image = My.Resources.Resources.led_piccolo_grigio


        End If



        senddata()

        GoTo L76

L26:

        ' Address 137 sets four mode flags from the byte, and 53 is ignored. Each accepted pair
        ' differs by 64 and gives the same result. Only 2 and 66 set ExpectGpls, which address 164
        ' needs to show a gas time. Unlisted values leave all four flags unchanged.
        If (datatx.Text = 53) Then GoTo L76
        Select Case datatx.Text

            Case 4, 68
                xpets = True
                ExpectPtgF = False
                ExpectPtgWF = False
                ExpectGpls = False


            Case 2, 66
                xpets = False
                ExpectPtgF = False
                ExpectPtgWF = False
                ExpectGpls = True

            Case 48, 112
                xpets = True
                ExpectPtgF = False
                ExpectPtgWF = True
                ExpectGpls = False


            Case 52, 116
                xpets = True
                ExpectPtgF = False
                ExpectPtgWF = True
                ExpectGpls = False
            Case 240
                xpets = True
                ExpectPtgF = True
                ExpectPtgWF = True
                ExpectGpls = False


        End Select


        GoTo L76
L29:
        ' Address 161 copies flags 2 to 7. The lane flags run in reverse: flag 3 goes to
        ' ExpectLn4R, down to flag 6 for ExpectLn1R.
        If CheckFlags(2) = True Then
            xpetledr = True
        Else
            xpetledr = False
        End If
        If CheckFlags(3) = True Then
            ExpectLn4R = True
        Else
            ExpectLn4R = False
        End If

        If CheckFlags(4) = True Then
            ExpectLn3R = True
        Else
            ExpectLn3R = False
        End If
        If CheckFlags(5) = True Then
            ExpectLn2R = True
        Else
            ExpectLn2R = False
        End If
        If CheckFlags(6) = True Then
            ExpectLn1R = True
        Else
            ExpectLn1R = False
        End If
        If CheckFlags(7) = True Then
            xgledr = True
        Else
            xgledr = False
        End If


        GoTo L76

L33:
        ' Addresses 168, 165, 157, 175, 173, 178, 190 and 139 write the form's own fields and text
        ' boxes, not M3EXP.
        GasTemperature = GetTemp(datatx.Text)
        GasTemperatureText.Text = GasTemperature

        GoTo L76

L34:

        WaterTemperatureText.Text = datatx.Text

        WaterTemperature = GetTemp(datatx.Text)

        WaterTemperatureText.Text = WaterTemperature

        GoTo L76
L35:
        ' Each unit of the byte counts as 120, so 25 shows 3000.
        RPM = (datatx.Text * 120)


        RpmDataText.Text = RPM
        GoTo L76
L36:

        Lambda1 = GetVolt(datatx.Text)
        Lambda1Text.Text = Lambda1

        GoTo L76
L37:
        Lambda2 = GetVolt(datatx.Text)
        Lambda2Text.Text = Lambda2
        GoTo L76
L38:

        Dim pgasRaw As Object
        ' One is subtracted and results at or below zero show as 0: a conversion of 0.8 gives -0.2
        ' and displays 0.
        pgasRaw = GetPressFromADCVal(datatx.Text) - 1
        If pgasRaw > 0 Then
            Pgas = pgasRaw
        Else
            Pgas = 0
        End If
        prail.Text = Pgas

        GoTo L76
L39:

        MapPressure = GetPressFromADCVal(datatx.Text)
        MapPressureText.Text = MapPressure


        GoTo L76
L40:

        ' The byte is in tenths, so 45 gives 4.5. Address 164 adds to this value, so its result
        ' depends on the last 139 frame.
        PetrolInjectionTime = (datatx.Text / 10)

        PetrolInjectionTimeText.Text = PetrolInjectionTime


        GoTo L76
L41:

        If ExpectGpls = True Then


            ' 128 is the zero point of the trim: 140 adds 1.2 to the petrol time and 100 subtracts
            ' 2.8.
            GasInjectionTime = PetrolInjectionTime + ((datatx.Text - 128) / 10)

            GasTrim = (datatx.Text - 128) / 10

            GasInjectionTimeText.Text = GasInjectionTime
        Else
            ' Without the mode set by address 137 values 2 or 66, gas time and trim are forced to
            ' zero whatever the byte.
            GasInjectionTime = 0
            GasInjectionTimeText.Text = 0
            GasTrim = 0

        End If

        GoTo L76

L42:
        ' Address 123 copies flags 0 to 4 into IniettoreBenzina entries 0 to 4.
        If CheckFlags(0) = True Then
            IniettoreBenzina(0) = True
        Else
            IniettoreBenzina(0) = False
        End If
        If CheckFlags(1) = True Then
            IniettoreBenzina(1) = True
        Else
            IniettoreBenzina(1) = False
        End If
        If CheckFlags(2) = True Then
            IniettoreBenzina(2) = True

        Else
            IniettoreBenzina(2) = False
        End If
        If CheckFlags(3) = True Then
            IniettoreBenzina(3) = True

        Else
            IniettoreBenzina(3) = False
        End If
        If CheckFlags(4) = True Then
            IniettoreBenzina(4) = True

        Else
            IniettoreBenzina(4) = False
        End If


        GoTo L76

L45:
        ' Address 34 accepts only bytes 42 to 76, and 35 below only 25 to 59. Bytes outside leave
        ' the previous value and text untouched.
        If datatx.Text > 41 And datatx.Text < 77 Then
            M3EXP.Compressv = GetPressFromADCVal(datatx.Text)
            M3EXP.compresst.Text = Format(M3EXP.Compressv, "0.0")
        End If

        GoTo L76

L47:

        If datatx.Text > 24 And datatx.Text < 60 Then
            M3EXP.Comdepressv = GetPressFromADCVal(datatx.Text)
            M3EXP.comdepresst.Text = Format(M3EXP.Comdepressv, "0.0")
        End If

        GoTo L76


L49:
        Dim pafRaw As Object
        pafRaw = GetPressFromADCVal(datatx.Text) - 1
        ' Address 37 subtracts 1 and keeps only results strictly between 0.1 and 1.5.
        If pafRaw > 0.1 And pafRaw < 1.5 Then
            M3EXP.Pacv = pafRaw
            ' From here to the end of the call an error jumps to L77 instead of resuming, skipping
            ' the text update but still clearing pdis.
            On Error GoTo L77
            If (pafRaw > 0) Then

                M3EXP.tacp.Text = Format(pafRaw, "0.0")
            End If
L77:

        End If

        GoTo L76
L71:
        ' A "0" in the start state is ignored without counting a failure; L0 and L73 write "0"
        ' into datacom themselves.
        If datacom.Text = "0" Then GoTo L76
        Select Case datacom.Text

            Case "165"
                ExpectAddress = True
                ExpectStart = False
                ExpectSeparator = False
                ExpectData = False
                ExpectEnd = False
            Case "169"
                ExpectAddress = True
                ExpectStart = False
                ExpectSeparator = False
                ExpectData = False
                ExpectEnd = False

            Case Else
                GoTo L0
        End Select

        GoTo L76
L72:
        ' Only 53 is a valid separator.
        Select Case datacom.Text

            Case "53"
                ExpectAddress = False
                ExpectStart = False
                ExpectSeparator = False
                ExpectData = True
                ExpectEnd = False

            Case Else
                GoTo L0
        End Select

        GoTo L76
L73:
        ' The end byte clears every flag and runs the frame handler, which re-arms ExpectStart.
        Select Case datacom.Text
            Case "170"
                ExpectAddress = False
                ExpectStart = False
                ExpectSeparator = False
                ExpectData = False
                ExpectEnd = False
                datacom.Text = "0"
                GoTo L1
            Case Else
                GoTo L0
        End Select

        GoTo L76

L74:

        Dim i As Integer
        ' The address byte is kept as decimal text for the dispatch after the end byte.
        i = datacom.Text
        AddressText.Text = i
        ExpectAddress = False
        ExpectStart = False
        ExpectSeparator = True
        ExpectData = False
        ExpectEnd = False
        GoTo L76

L75:
        Dim i10 As Integer
        ' Nothing is decoded before the frame closes, so a wrong end byte discards this data byte.
        i10 = datacom.Text
        datatx.Text = i10
        ExpectAddress = False
        ExpectStart = False
        ExpectSeparator = False
        ExpectData = False
        ExpectEnd = True


L76:


        ' Every handler jumps here, so pdis is cleared on each path.
        pdis = False

    End Sub
End Class
