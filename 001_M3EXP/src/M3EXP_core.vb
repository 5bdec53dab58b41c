''' <summary>
''' Holds the shared settings and helpers of a sensor and ECU configuration tool. It lists data
''' files from folders under the application directory and loads sensor calibration and gauge ranges
''' from text files whose first line must match a fixed header. It converts between pressure or
''' temperature and the byte values stored on the device, and it saves and restores init and
''' defaults files. Device writes go one byte at a time through controls on DataMonitorForm:
''' all_upload or idupload fills EepromAddressText and EepromDataText and sets EepromUpdateFlag,
''' then eeup_protocol feeds them out through OutputValueText and clears the flag. It also prints
''' reports and writes report and session logs.
''' </summary>
Module M3EXP_core

    ''' <summary>
    ''' Each folder name is joined to My.Application.Info.DirectoryPath with a backslash by the
    ''' listing and loading routines. LangFile and SPFile are written to init.ini by SalvaIni and
    ''' read back by CaricaIni.
    ''' </summary>
    Public LangDir As String = "Languages"
    Public SPDir As String = "Pressure Sensors"
    Public STDir As String = "Temperature Sensors"
    Public ToolsDir As String = "Tools"
    Public LangFile As String = "Italiano"
    Public SPFile As String = ""
    Public STFile As String = ""
    ''' <summary>
    ''' RPMmax is set only by ImpostaParametriManometri, from the twelfth value line of the tools
    ''' file.
    ''' </summary>
    Public List() As String, MapIndex As Integer, PrailIndex As Integer, RPMmax As Integer

    ''' <summary>
    ''' These fields have no declared type, so they start as Double and become String once a sensor
    ''' file is loaded; the conversion routines pass them through Val. Every pressure conversion
    ''' multiplies or divides by Vunit, and both sensor loaders reset it to the same value.
    ''' </summary>
    Private PS_VS = 5.0, PS_alfa = 0.00318, PS_beta = -0.00353, Vunit = 0.0203921568627451
    ''' <summary>
    ''' TCalfa is the offset and TCbeta the divisor in GetTemp and SetTemp;
    ''' ImpostaParametriSensoreTemperatura replaces both with lines read from a .dec_ts file.
    ''' </summary>
    Public TCalfa = 3266, TCbeta = 41

    ''' <summary>
    ''' These start values hold until ImpostaParametriManometri reads the tools file, which
    ''' overwrites them in the same order they are declared here.
    ''' </summary>
    Public MapMin = 0.2, MapMax = 1.2, MapMarkers = 0.2
    Public PrailMin = 0.0, PrailMax = 2.5, PrailMarkers = 0.5
    Public LambdaMin = 0.0, LambdaMax = 1.0
    Public TempMin As Integer = 0, TempMax As Integer = 100, TempMarkers = 25

    ''' <summary>
    ''' Returns the names of the .dec_dict files in the languages folder, with folder and extension
    ''' removed. An empty folder gives an empty array, and a missing folder ends in the Catch, so
    ''' the function returns Nothing.
    ''' </summary>
    Public Function OttieniLingueDisponibili()
        Try
            Dim Ctfile As String = My.Application.Info.DirectoryPath & "\" & LangDir
            Dim Dir() As String = IO.Directory.GetFiles(Ctfile, "*.dec_dict")
            Dim j, k, B As Integer, d As String
            Dim fileN() As String

            ReDim fileN(Dir.Length - 1)
            'inizializza il numero di file
            B = 0
            ' k is the length of the folder path. Example: folder "C:\App\Languages" (16
            ' characters) and file "C:\App\Languages\Italiano.dec_dict" (34 characters) give
            ' Mid(d, 18, 34 − 26 = 8) = "Italiano"; the 10 covers the separator plus the nine
            ' characters of ".dec_dict".
            k = Len(Ctfile)
            'Bit di partenza = k+2
            For Each d In Dir
                'lunghezza stringa
                j = Len(d)

                'estraggo le stringhe una alla volta dall'array Dir()
                fileN(B) = Mid(d, k + 2, j - (k + 10))
                B = B + 1
            Next
            OttieniLingueDisponibili = fileN
            Exit Function
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Lists every file in the Diagrams folder, whatever its extension, for aggiornaschemi to show.
    ''' </summary>
    Public Function OttieniSchemiDisponibili()
        Try
            Dim Ctfile As String = My.Application.Info.DirectoryPath & "\Diagrams"
            Dim Dir() As String = IO.Directory.GetFiles(Ctfile, "*.*")
            Dim j, k, B As Integer, d As String
            ' There are only six slots, one for each label in aggiornaschemi. Fewer files leave
            ' Nothing entries, and files past the sixth are left out. A missing folder makes the
            ' Catch return Nothing.
            Dim fileN(5) As String
            B = 0
            k = Len(Ctfile)
            For Each d In Dir
                If B > 5 Then Exit For
                j = Len(d)

                ' Only the folder and its separator are cut, so the extension stays: with a
                ' 15-character folder path, a 21-character path ending in "\a.png" gives Mid(d,
                ' 17, 21 − 16 = 5) = "a.png".
                fileN(B) = Mid(d, k + 2, j - (k + 1))
                B = B + 1
            Next
            OttieniSchemiDisponibili = fileN


            Exit Function
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Turns a pressure into the byte value sent to the device, the reverse of GetPressFromADCVal.
    ''' k holds the pressure in hundredths as an Integer, so finer digits are rounded away. A result
    ''' below zero is clamped to 0, and any thrown error, such as text that cannot be multiplied,
    ''' returns 0. With the start values, 1.0 gives k = 100, then 5 × (100 × 0.00318 − 0.00353) =
    ''' 1.57235, which divided by Vunit is about 77.1 and is returned as 77.
    ''' </summary>
    Public Function GetADCValFromPress(ByVal press) As Integer
        Try
            Dim V0, REF1, Vs, Vad As Object, k As Integer
            k = press * 100
            V0 = Val(PS_alfa)
            REF1 = Val(PS_beta)
            Vs = Val(PS_VS)
            Vad = (Vs * (k * V0 + REF1)) / Vunit
            If Vad < 0 Then Vad = 0
            GetADCValFromPress = Vad
        Catch
            GetADCValFromPress = 0
        End Try
    End Function
    ''' <summary>
    ''' An ADCVal of zero or less gives 0. Tracing 77 with the start values: 77 × Vunit ≈ 1.5702,
    ''' divided by 5 ≈ 0.31404, minus PS_beta ≈ 0.31757, divided by 0.00318 ≈ 99.86, then divided by
    ''' 100 ≈ 0.9986. A round trip through GetADCValFromPress therefore lands close to the starting
    ''' pressure, not exactly on it. The function has no declared return type.
    ''' </summary>
    Public Function GetPressFromADCVal(ByVal ADCVal As Integer)
        Dim V0, Vs, Vad, b As Object

        If ADCVal > 0 Then
            Vad = ADCVal * Vunit
            Vs = Val(PS_VS)
            V0 = (Vad / Vs)
            b = (V0 - Val(PS_beta)) / Val(PS_alfa)
        Else
            b = 0
        End If


        GetPressFromADCVal = (b / 100)


    End Function
    ''' <summary>
    ''' Maps the byte read from the device to a whole temperature. With the start values, 100 gives
    ''' (3266 − 1957.03) / 41 ≈ 31.9, which is rounded to 32.
    ''' </summary>
    Public Function GetTemp(ByVal adcval As Byte) As Integer
        GetTemp = (TCalfa - (adcval * 19.570312)) / TCbeta
    End Function
    'e semplice inversione della formula precedente
    Public Function SetTemp(ByVal temp As Byte) As Integer
        ' The Byte parameter limits callers to 0 through 255. With the start values, 32 gives
        ' (3266 − 1312) / 19.570312 ≈ 99.8, rounded to 100, so this round trip returns the
        ' starting byte. Any temperature above TCalfa / TCbeta gives a negative result.
        SetTemp = (TCalfa - (temp * TCbeta)) / (19.570312)
    End Function

    ''' <summary>
    ''' The result is Integer, so fractions are dropped by rounding: 100 gives 100 × Vunit × 1000 ≈
    ''' 2039.2, returned as 2039.
    ''' </summary>
    Public Function GetVolt(ByVal adcval As Byte) As Integer
        GetVolt = adcval * (Vunit * 1000)
    End Function

    ''' <summary>
    ''' Returns the .dec_ps file names offered as pressure sensors. fileN is sized from the file
    ''' count, so an empty folder gives an empty array.
    ''' </summary>
    Public Function OttieniSensoriDisponibili()
        Dim Ctfile As String = My.Application.Info.DirectoryPath & "\" & SPDir

        Dim Dir() As String = IO.Directory.GetFiles(Ctfile, "*.dec_ps")
        Dim j, k, B As Integer, d As String
        Dim fileN() As String
        ReDim fileN(Dir.Length - 1)
        B = 0
        k = Len(Ctfile)
        For Each d In Dir
            j = Len(d)

            ' k + 2 skips the folder path and its separator, and j − (k + 8) also removes
            ' ".dec_ps". There is no Try here, so a missing folder throws to the caller.
            fileN(B) = Mid(d, k + 2, j - (k + 8))
            B = B + 1
        Next
        OttieniSensoriDisponibili = fileN


    End Function
    ''' <summary>
    ''' The path is stored in Languages.PressSensFilePath before anything is read, so it shows the
    ''' last request even when reading fails. After the header, the next three lines become PS_VS,
    ''' PS_alfa and PS_beta, in that order, as strings.
    ''' </summary>
    Public Sub ImpostaParametriSensorePressione(ByVal SPFileV As String)
        Dim MyString As String, a As System.IO.StreamReader
        Dim Settings(5) As String

        Settings(0) = My.Application.Info.DirectoryPath
        Settings(1) = "\"
        Settings(2) = SPDir
        Settings(3) = "\"
        Settings(4) = SPFileV
        Settings(5) = ".dec_ps"

        Languages.PressSensFilePath = String.Concat(Settings)

        Try
            a = New System.IO.StreamReader(Languages.PressSensFilePath)
            MyString = a.ReadLine()

            If MyString = "#DEC2001 Pressure Sensor Module" Then
                PS_VS = a.ReadLine()
                PS_alfa = a.ReadLine()
                PS_beta = a.ReadLine()
                Vunit = 0.0203921568627451
            Else
                MsgBox("Sorry not valid pressure sensor file", MsgBoxStyle.Critical)
            End If
            a.Close()
            a = Nothing

            ' This runs whether or not the header matched, so only a thrown error, such as a
            ' missing file, leaves SPFile unchanged; in that case the Catch also keeps the old
            ' calibration.
            SPFile = SPFileV

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps for a temperature sensor file: the header, then TCalfa and TCbeta.
    ''' The path goes to Languages.TempSensFilePath, and STFile follows the same rule as SPFile.
    ''' </summary>
    Public Sub ImpostaParametriSensoreTemperatura(ByVal STFileV As String)
        Dim MyString As String, a As System.IO.StreamReader
        Dim Settings(5) As String

        Settings(0) = My.Application.Info.DirectoryPath
        Settings(1) = "\"
        Settings(2) = STDir
        Settings(3) = "\"
        Settings(4) = STFileV
        Settings(5) = ".dec_ts"

        Languages.TempSensFilePath = String.Concat(Settings)

        Try
            a = New System.IO.StreamReader(Languages.TempSensFilePath)
            MyString = a.ReadLine()

            If MyString = "#DEC2001 Temperature Sensor Module" Then
                TCalfa = a.ReadLine()
                TCbeta = a.ReadLine()
                Vunit = 0.0203921568627451
            Else
                MsgBox("Sorry not valid temperature sensor file", MsgBoxStyle.Critical)
            End If
            a.Close()
            a = Nothing

            STFile = STFileV

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Reads gauge limits from the fixed file Tools\Tools.dec_to: a header, then twelve value lines
    ''' in a fixed order. Val turns a missing or non-numeric line into 0, so a short file zeroes the
    ''' trailing fields instead of failing. A missing file is swallowed, and the current values
    ''' stay.
    ''' </summary>
    Public Sub ImpostaParametriManometri()
        Dim MyString As String, a As System.IO.StreamReader
        Dim FileNamePath As String
        FileNamePath = My.Application.Info.DirectoryPath & "\" & ToolsDir & "\" & "Tools" & ".dec_to"
        Try
            a = New System.IO.StreamReader(FileNamePath)
            MyString = a.ReadLine()

            If MyString = "#DEC2001 Tools Init Module" Then
                MapMin = Val(a.ReadLine())
                MapMax = Val(a.ReadLine())
                MapMarkers = Val(a.ReadLine())
                PrailMin = Val(a.ReadLine())
                PrailMax = Val(a.ReadLine())
                PrailMarkers = Val(a.ReadLine())
                LambdaMin = Val(a.ReadLine())
                LambdaMax = Val(a.ReadLine())
                ' TempMin and TempMax are Integer, so fractional values in the file are rounded.
                TempMin = Val(a.ReadLine())
                TempMax = Val(a.ReadLine())
                TempMarkers = Val(a.ReadLine())
                RPMmax = Val(a.ReadLine())
            Else
                MsgBox("Sorry not valid tools init file", MsgBoxStyle.Critical)
            End If
            a.Close()
            a = Nothing

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Fills exactly six labels. A Nothing entry, or no list at all, leaves its label empty.
    ''' </summary>
    Public Sub aggiornaschemi()
        Dim k(5) As String
        k = OttieniSchemiDisponibili()
        If k Is Nothing Then ReDim k(5)

        M3EXP.scl1.Text = k(0)
        M3EXP.scl2.Text = k(1)
        M3EXP.scl3.Text = k(2)
        M3EXP.scl4.Text = k(3)
        M3EXP.scl5.Text = k(4)
        M3EXP.scl6.Text = k(5)
    End Sub

    ''' <summary>
    ''' Writes init.ini as a header followed by twenty values. CaricaIni reads them back line by
    ''' line in the same order, so a field added or moved here must be changed there too. Check
    ''' states are written as True or False text. The writer is opened before the Try, so a failure
    ''' to create the file reaches the caller; once the file is open, Finally closes it.
    ''' </summary>
    Public Sub SalvaIni()
        Dim a As System.IO.StreamWriter
        a = New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\init.ini")

        Try
            a.WriteLine("#Init File")
            a.WriteLine(M3EXP.diagfile)
            a.WriteLine(M3EXP.presfile)
            a.WriteLine(LangFile)
            a.WriteLine(SPFile)
            a.WriteLine(M3EXP.CheckBox1.Checked)
            a.WriteLine(M3EXP.CheckBox2.Checked)
            a.WriteLine(M3EXP.CheckBox3.Checked)
            a.WriteLine(M3EXP.CheckBox4.Checked)
            a.WriteLine(M3EXP.CheckBox5.Checked)
            a.WriteLine(M3EXP.CheckBox6.Checked)
            a.WriteLine(M3EXP.CheckBox7.Checked)
            a.WriteLine(M3EXP.CheckBox8.Checked)
            a.WriteLine(M3EXP.CheckBox9.Checked)
            a.WriteLine(M3EXP.CheckBox10.Checked)
            a.WriteLine(M3EXP.CheckBox11.Checked)
            a.WriteLine(M3EXP.CheckBox12.Checked)
            a.WriteLine(M3EXP.CheckBox15.Checked)
            a.WriteLine(M3EXP.CheckBox16.Checked)
            a.WriteLine(M3EXP.RadioButton1.Checked)
            a.WriteLine(DataMonitorForm.SendDataTimer.Interval)
        Catch
        Finally
            a.Close()
            a = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Reads init.ini in the order SalvaIni writes it. A wrong header shows a message and assigns
    ''' nothing, and the outer Catch swallows a missing file. Each line is assigned straight to its
    ''' field, so a line that cannot be converted stops the load there; examples are a blank check
    ''' state or an interval the timer rejects. Fields read before that point keep their new values,
    ''' and later ones keep their old values.
    ''' </summary>
    Public Sub CaricaIni()
        Dim MyString As String, a As System.IO.StreamReader
        'individuazione del filename e del percorso da aprire
        Try
            a = New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\init.ini")
            MyString = a.ReadLine()
            If MyString = "#Init File" Then
                Try
                    M3EXP.diagfile = a.ReadLine()
                    M3EXP.presfile = a.ReadLine()
                    LangFile = a.ReadLine()
                    SPFile = a.ReadLine()
                    M3EXP.CheckBox1.Checked = a.ReadLine()
                    M3EXP.CheckBox2.Checked = a.ReadLine()
                    M3EXP.CheckBox3.Checked = a.ReadLine()
                    M3EXP.CheckBox4.Checked = a.ReadLine()
                    M3EXP.CheckBox5.Checked = a.ReadLine()
                    M3EXP.CheckBox6.Checked = a.ReadLine()
                    M3EXP.CheckBox7.Checked = a.ReadLine()
                    M3EXP.CheckBox8.Checked = a.ReadLine()
                    M3EXP.CheckBox9.Checked = a.ReadLine()
                    M3EXP.CheckBox10.Checked = a.ReadLine()
                    M3EXP.CheckBox11.Checked = a.ReadLine()
                    M3EXP.CheckBox12.Checked = a.ReadLine()
                    M3EXP.CheckBox15.Checked = a.ReadLine()
                    M3EXP.CheckBox16.Checked = a.ReadLine()
                    M3EXP.RadioButton1.Checked = a.ReadLine()
                    DataMonitorForm.SendDataTimer.Interval = a.ReadLine()
                Catch
                Finally
                    a.Close()
                    a = Nothing
                End Try
            Else
                a.Close()
                MsgBox("Sorry not valid init file", MsgBoxStyle.Critical)
            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Writes defaults.def as a header followed by ten values. CaricaDef reads them and
    ''' RestoreDefault applies them in this same order. Opening and closing follow the SalvaIni
    ''' pattern.
    ''' </summary>
    Public Sub SalvaDef()
        Dim a As System.IO.StreamWriter
        a = New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\defaults.def")

        Try
            a.WriteLine("#Defaults File")
            a.WriteLine(Languages.DefTcomm)
            a.WriteLine(Languages.DefAcomm)
            a.WriteLine(Languages.DefAcommp)
            a.WriteLine(Languages.DefPressComm)
            a.WriteLine(Languages.DefDecComm)
            a.WriteLine(Languages.DefSound)
            a.WriteLine(Languages.DefTs)
            a.WriteLine(Languages.DefTac)
            a.WriteLine(Languages.DefCommPressT)
            a.WriteLine(Languages.DefPacT)

        Catch
        Finally
            a.Close()
            a = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Works like CaricaIni but for defaults.def, with the same handling of a wrong header, a
    ''' missing file and a line that fails to convert.
    ''' </summary>
    Public Sub CaricaDef()
        Dim MyString As String, a As System.IO.StreamReader
        'individuazione del filename e del percorso da aprire
        Try
            a = New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\defaults.def")
            MyString = a.ReadLine()
            If MyString = "#Defaults File" Then
                Try
                    Languages.DefTcomm = a.ReadLine()
                    Languages.DefAcomm = a.ReadLine()
                    Languages.DefAcommp = a.ReadLine()
                    Languages.DefPressComm = a.ReadLine()
                    Languages.DefDecComm = a.ReadLine()
                    Languages.DefSound = a.ReadLine()
                    Languages.DefTs = a.ReadLine()
                    Languages.DefTac = a.ReadLine()
                    Languages.DefCommPressT = a.ReadLine()
                    Languages.DefPacT = a.ReadLine()
                Catch
                Finally
                    a.Close()
                    a = Nothing
                End Try
            Else
                a.Close()
                MsgBox("Sorry not valid def file", MsgBoxStyle.Critical)
            End If
        Catch
        End Try


    End Sub
    '***********Upload*********
    Public Sub all_upload()
        ' EepromUpdateFlag stays set until eeup_protocol has put the data value in OutputValueText,
        ' so only one byte is queued at a time. EepromUpDataCount picks the field: 1 swap
        ' temperature at address 1, 2 cold temperature at 2, 3 user byte at 16, 4 compresst at 17,
        ' 5 comdepresst at 18, 6 tacp at 19. Each _tx moves EepromUpDataCount to the next step.
        If DataMonitorForm.EepromUpdateFlag.Checked = True Then Exit Sub
        ' The step number is kept as text in a control and compared with numbers, so the text "1"
        ' matches Case 1.
        Select Case DataMonitorForm.EepromUpDataCount.Text
            Case 1
                ttres_tx()
                ' Once a value is queued, it is copied into a Languages test field; steps 2, 4, 5
                ' and 6 do the same for their own values, so these fields hold what was last sent.
                Languages.TempCommTest = M3EXP.Tswap
            Case 2

                tcold_tx()
                Languages.TempACommTest = M3EXP.Tcold


            Case 3
                user_set()
            Case 4
                pressup_tx()
                Languages.PressCommUPTest = M3EXP.Compressv

            Case 5
                depressup_tx()
                Languages.PressCommDOTest = M3EXP.Comdepressv

            Case 6
                acompress_tx()
                Languages.PressACommTest = M3EXP.Pacv
                ' The sixth step also starts ReadWait. By this point acompress_tx has cleared
                ' eeupframe, so eeup_protocol stops calling all_upload until eeupframe is checked
                ' again.
                DataMonitorForm.ReadWait.Enabled = True

            ' Any other step, 0 included, parks the cycle at 0. Nothing is queued until
            ' EepromUpDataCount is set to 1 again.
            Case Else
                DataMonitorForm.EepromUpDataCount.Text = 0

        End Select
    End Sub
    ''' <summary>
    ''' Queues the swap temperature for address 1. The combo text goes through Val, is kept in
    ''' M3EXP.Tswap, and SetTemp turns it into the byte: with the start values, 60 gives (3266 −
    ''' 2460) / 19.570312 ≈ 41.2, sent as 41. A value outside 0 to 255 cannot pass SetTemp's Byte
    ''' parameter.
    ''' </summary>
    Public Sub ttres_tx()
        DataMonitorForm.EepromAddressText.Text = "1"
        M3EXP.Tswap = Val(M3EXP.SwapTemperatureCombo.Text)
        Dim pp As Integer = SetTemp(M3EXP.Tswap)
        DataMonitorForm.EepromDataText.Text = pp
        DataMonitorForm.EepromUpdateFlag.Checked = True
        DataMonitorForm.EepromUpDataCount.Text = "2"

    End Sub
    '****************
    Public Sub tcold_tx()
        ' Follows the same steps as ttres_tx, using the cold temperature combo and address 2, and
        ' moves the cycle on to step 3.
        DataMonitorForm.EepromAddressText.Text = "2"
        M3EXP.Tcold = Val(M3EXP.ColdTemperatureCombo.Text)
        Dim pp As Integer = SetTemp(M3EXP.Tcold)
        DataMonitorForm.EepromDataText.Text = pp
        DataMonitorForm.EepromUpdateFlag.Checked = True
        DataMonitorForm.EepromUpDataCount.Text = "3"
    End Sub
    '*****************
    Public Sub user_set()
        ' usbyte runs first, so EepromDataText gets the byte built from the current controls.
        Call usbyte()
        DataMonitorForm.EepromAddressText.Text = "16"
        ' usst holds the byte that usbyte has just rebuilt from the controls.
        DataMonitorForm.EepromDataText.Text = M3EXP.usst

        DataMonitorForm.EepromUpdateFlag.Checked = True
        DataMonitorForm.EepromUpDataCount.Text = "4"
    End Sub

    '*****************
    Public Sub pressup_tx()
        DataMonitorForm.EepromAddressText.Text = "17"
        ' The compresst text goes straight to GetADCValFromPress, whose Catch makes text that
        ' cannot be converted send 0.
        Dim adc As Integer = GetADCValFromPress(M3EXP.compresst.Text)
        DataMonitorForm.EepromDataText.Text = adc
        DataMonitorForm.EepromUpdateFlag.Checked = True
        DataMonitorForm.EepromUpDataCount.Text = "5"
    End Sub
    Public Sub depressup_tx()
        DataMonitorForm.EepromAddressText.Text = "18"
        ' Follows the same steps as pressup_tx, using comdepresst and address 18, and moves the
        ' cycle on to step 6.
        Dim adc As Integer = GetADCValFromPress(M3EXP.comdepresst.Text)
        DataMonitorForm.EepromDataText.Text = adc
        DataMonitorForm.EepromUpdateFlag.Checked = True
        DataMonitorForm.EepromUpDataCount.Text = "6"
    End Sub
    Public Sub acompress_tx()
        DataMonitorForm.EepromAddressText.Text = "19"
        Dim adc As Integer
        ' An empty tacp sends 0; otherwise 1 is added before conversion. With the start values,
        ' "0.5" becomes 1.5, so k = 150 and 5 × (150 × 0.00318 − 0.00353) / Vunit ≈ 116.1, sent as
        ' 116. CDbl is outside any Try, so non-numeric text throws to the caller.
        If M3EXP.tacp.Text = "" Then adc = 0 Else adc = GetADCValFromPress(CDbl(M3EXP.tacp.Text) + 1)
        DataMonitorForm.EepromDataText.Text = adc
        DataMonitorForm.EepromUpdateFlag.Checked = True
        ' Setting the step back to 1 and clearing eeupframe ends the cycle, and the two buttons
        ' that ReadParam disabled are enabled again.
        DataMonitorForm.EepromUpDataCount.Text = "1"
        DataMonitorForm.eeupframe.Checked = False
        M3EXP.WriteButton.Enabled = True
        M3EXP.ReadButton.Enabled = True
    End Sub
    ''' <summary>
    ''' Sends one byte write as four values in OutputValueText: "12", the address from
    ''' EepromAddressText, "15", then the data from EepromDataText. Each call moves on by one value,
    ''' and only when OutputValueText is back to "" or "0".
    ''' </summary>
    Public Sub eeup_protocol()
        Select Case DataMonitorForm.OutputValueText.Text
            Case "", "0"
                M3EXP.intmon2.Text = "WRITING.."
                ' eeupstep is also kept as text; += 1 adds numerically, so "0" becomes 1. Step 1
                ' falls to Case Else, which sends "12" as the first value of the byte.
                DataMonitorForm.eeupstep.Text += 1
                Select Case DataMonitorForm.eeupstep.Text
                    Case 2
                        DataMonitorForm.OutputValueText.Text = DataMonitorForm.EepromAddressText.Text
                    Case 3
                        DataMonitorForm.OutputValueText.Text = "15"
                    Case 4
                        DataMonitorForm.OutputValueText.Text = DataMonitorForm.EepromDataText.Text
                        ' Clearing EepromUpdateFlag lets all_upload or idupload, called just
                        ' below, queue the next byte in EepromAddressText and EepromDataText while
                        ' OutputValueText still holds this data value.
                        DataMonitorForm.eeupstep.Text = "0"
                        DataMonitorForm.EepromUpdateFlag.Checked = False
                    Case Else
                        DataMonitorForm.OutputValueText.Text = "12"
                End Select

            ' If the last value is still in OutputValueText, the step count drops to 0, so the
            ' next free call restarts the byte from "12" instead of resuming.
            Case Else
                DataMonitorForm.eeupstep.Text = 0

        End Select
        ' UPLOADTYPEID selects the identity chain, idupload, instead of the parameter chain; the
        ' parameter chain runs only while eeupframe is checked.
        If M3EXP.UPLOADTYPEID = False Then
            If DataMonitorForm.eeupframe.Checked = True Then Call all_upload()

        Else
            Call idupload()

        End If

    End Sub

    ''' <summary>
    ''' Drives the identity upload one byte per call, and only after eeup_protocol has cleared
    ''' EepromUpdateFlag. Uploader.ecount is the 1-based position within the current phase and is
    ''' reset to 0 whenever statstep moves on, so the first call of each phase works on position 1.
    ''' A statstep of 3 stops the upldt timer, and any other value does nothing.
    ''' </summary>
    Public Sub idupload()

        If DataMonitorForm.EepromUpdateFlag.Checked = False Then
            Uploader.ecount += 1

            Select Case Uploader.statstep.Text
                Case 0
                    Call id(Uploader.ecount)
                Case 1
                    Call instid(Uploader.ecount)
                Case 2
                    Call data(Uploader.ecount)
                Case 3
                    Uploader.upldt.Enabled = False

            End Select
        End If

    End Sub
    Public Sub id(ByVal i As Integer)
        Try
            If Uploader.SerialCheckBox.Checked = True Then
                ' Each character code goes to address stadd + i - 1, and the phase ends at address
                ' spadd + 1. Past the end of IDECU, Mid gives "" and Asc throws, so the Catch ends
                ' the phase early. With SerialCheckBox unchecked the phase is skipped at once.
                DataMonitorForm.EepromDataText.Text = Asc(Mid(Uploader.IDECU, i, 1))
                DataMonitorForm.EepromUpdateFlag.Checked = True
                DataMonitorForm.EepromAddressText.Text = (Uploader.stadd + (i - 1))

                If DataMonitorForm.EepromAddressText.Text <> (Uploader.spadd + 1) Then Exit Sub
            End If

            ' This point is reached either with SerialCheckBox unchecked or once the address
            ' reaches spadd + 1. The same four resets as in the Catch then move the upload on to
            ' the next phase.
            DataMonitorForm.eeupframe.Checked = False
            Uploader.ecount = 0
            DataMonitorForm.EepromAddressText.Text = 0
            Uploader.statstep.Text += 1

        Catch
            DataMonitorForm.eeupframe.Checked = False
            Uploader.ecount = 0
            DataMonitorForm.EepromAddressText.Text = 0
            Uploader.statstep.Text += 1

        End Try

    End Sub
    ''' <summary>
    ''' Sends IDinst one character code per call, as id does, but no checkbox can skip this phase.
    ''' The flag and address are set before the character is read, so when Asc throws past the end
    ''' of the text, the Catch also sets EepromDataText to 0. For i = 1, the code of the first
    ''' character goes to address stadd.
    ''' </summary>
    Public Sub instid(ByVal i As Integer)
        Try
            DataMonitorForm.EepromUpdateFlag.Checked = True
            DataMonitorForm.EepromAddressText.Text = (Uploader.stadd + (i - 1))
            DataMonitorForm.EepromDataText.Text = Asc(Mid(Uploader.IDinst, i, 1))
            If DataMonitorForm.EepromAddressText.Text = (Uploader.spadd + 1) Then
                DataMonitorForm.eeupframe.Checked = False
                Uploader.ecount = 0
                DataMonitorForm.EepromAddressText.Text = 0
                Uploader.statstep.Text += 1

            End If
        Catch
            DataMonitorForm.eeupframe.Checked = False
            Uploader.ecount = 0
            DataMonitorForm.EepromAddressText.Text = 0
            DataMonitorForm.EepromDataText.Text = 0
            Uploader.statstep.Text += 1

        End Try

    End Sub

    ''' <summary>
    ''' Sends Datainst two characters per byte, each pair parsed with Val: "123456" gives 12 at
    ''' stadd, 34 at stadd + 1 and 56 at stadd + 2. Past the end of the text, Mid returns "" and Val
    ''' gives 0, so running out of text does not end the phase. It ends only when the address
    ''' reaches spadd + 1 or when InstDateCheckBox is unchecked.
    ''' </summary>
    Public Sub data(ByVal i As Integer)
        Try
            If Uploader.InstDateCheckBox.Checked = True Then
                DataMonitorForm.EepromUpdateFlag.Checked = True
                DataMonitorForm.EepromAddressText.Text = (Uploader.stadd + (i - 1))
                Dim station As String
                Dim value As Integer
                station = Uploader.Datainst
                value = Val(Mid(station, (i * 2) - 1, 2))
                DataMonitorForm.EepromDataText.Text = value
                If DataMonitorForm.EepromAddressText.Text <> (Uploader.spadd + 1) Then Exit Sub
            End If
            DataMonitorForm.eeupframe.Checked = False
            Uploader.ecount = 0
            DataMonitorForm.EepromAddressText.Text = 0
            Uploader.statstep.Text += 1
        Catch
            DataMonitorForm.eeupframe.Checked = False
            Uploader.ecount = 0
            DataMonitorForm.EepromAddressText.Text = 0
            Uploader.statstep.Text += 1
        End Try
    End Sub

    '************************

    Public Sub usbyte()
        ' Builds the user byte by adding bit values: ssound adds 1, presscomm 2, deccomm 4 and
        ' acommp 128. LscComboBox index 0 to 4 adds 64, 32, 16, 8 or 4, and no selection adds
        ' nothing. Example: ssound and acommp checked with index 1 gives 1 + 128 + 32 = 161.
        M3EXP.usst = 0
        If M3EXP.ssound.Checked Then M3EXP.usst = M3EXP.usst + 1
        If M3EXP.presscomm.Checked Then M3EXP.usst = M3EXP.usst + 2
        If M3EXP.deccomm.Checked Then M3EXP.usst = M3EXP.usst + 4
        If M3EXP.acommp.Checked Then M3EXP.usst = M3EXP.usst + 128
        Select Case M3EXP.LscComboBox.SelectedIndex
            Case 0
                M3EXP.usst = M3EXP.usst + 64
            Case 1
                M3EXP.usst = M3EXP.usst + 32
            Case 2
                M3EXP.usst = M3EXP.usst + 16
            Case 3
                M3EXP.usst = M3EXP.usst + 8
            Case 4
                M3EXP.usst = M3EXP.usst + 4
        End Select
    End Sub

    Public Sub ReadParam()
        ' On Error Resume Next lets every later line run even when one of them fails.
        On Error Resume Next
        M3EXP.readtime.Enabled = False
        M3EXP.WriteButton.Enabled = False
        M3EXP.ReadButton.Enabled = False
        DataMonitorForm.OutputValueText.Text = 52
        M3EXP.idecu = "        "
        M3EXP.serno.Text = "-"
        M3EXP.instdt.Text = "-"
        M3EXP.instll.Text = "-"
        M3EXP.HardwareVersionLabel.Text = "-"
        M3EXP.FirmwareVersionLabel.Text = "-"
        ' readtime is turned off at the start and on again here, so its interval restarts from
        ' this point. Timer3 starts only after the stored values and check boxes below are
        ' cleared.
        M3EXP.readtime.Enabled = True

        M3EXP.Tswap = 0

        M3EXP.Tcold = 0
        M3EXP.Compressv = 0
        M3EXP.Comdepressv = 0
        M3EXP.tcomm.Checked = False
        M3EXP.acomm.Checked = False
        M3EXP.acommp.Checked = False
        M3EXP.presscomm.Checked = False
        M3EXP.deccomm.Checked = False
        M3EXP.ssound.Checked = False
        M3EXP.Timer3.Enabled = True
    End Sub

    Public Sub RestoreDefault()
        ' Applies the values that CaricaDef loaded. DefCommPressT fills both compresst and
        ' comdepresst.
        M3EXP.tcomm.Checked = Languages.DefTcomm
        M3EXP.acomm.Checked = Languages.DefAcomm
        M3EXP.acommp.Checked = Languages.DefAcommp
        M3EXP.presscomm.Checked = Languages.DefPressComm
        M3EXP.deccomm.Checked = Languages.DefDecComm
        M3EXP.ssound.Checked = Languages.DefSound
        M3EXP.SwapTemperatureCombo.Text = Languages.DefTs
        M3EXP.ColdTemperatureCombo.Text = Languages.DefTac
        M3EXP.compresst.Text = Languages.DefCommPressT
        M3EXP.comdepresst.Text = Languages.DefCommPressT
        M3EXP.tacp.Text = Languages.DefPacT
    End Sub
    ''' <summary>
    ''' Handles a PrintPage event for the report. The usable area is the paper size minus the
    ''' margins, with width and height swapped when DefaultPageSettings is landscape. The logo is
    ''' drawn at the top-left margin, the heading text 100 units to its right, and the body 30 units
    ''' below the logo. e.HasMorePages is never set, so printing stops after this page.
    ''' </summary>
    Sub PrintReport(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim headerPos, bodyPos As Integer
        Dim printFont As System.Drawing.Font, printFont2 As System.Drawing.Font, printFont3 As System.Drawing.Font
        printFont = New Font("Verdana", 14)

        Dim k As Integer, l As Integer
        Dim linesPerPage As Integer = 0
        Dim linesPrinted As Integer = 0
        Dim Offset As Integer = 0
        Dim PaperHeight As Integer = 0
        Dim PaperWidth As Integer = 0
        Dim PageSet As System.Drawing.Printing.PageSettings
        PageSet = M3EXP.PrintDocument1.DefaultPageSettings
        PaperHeight = PageSet.PaperSize.Height - PageSet.Margins.Top - PageSet.Margins.Bottom
        PaperWidth = PageSet.PaperSize.Width - PageSet.Margins.Left - PageSet.Margins.Right
        Offset = PageSet.Margins.Left
        l = PageSet.Margins.Top

        PageSet = Nothing
        If M3EXP.PrintDocument1.DefaultPageSettings.Landscape Then
            Dim P As Integer = PaperHeight
            PaperHeight = PaperWidth
            PaperWidth = P
        End If
        linesPerPage = CInt(PaperHeight / printFont.Height)
        Dim RectF As RectangleF
        RectF = New RectangleF(Offset, l, PaperWidth, PaperHeight)
        Dim stringF As StringFormat
        stringF = New StringFormat(StringFormatFlags.LineLimit)
        Dim text As String = M3EXP.pers.nome_produttore & " - " & M3EXP.pers.nome_applicazione & " - " & M3EXP.pers.versione
        text += vbCrLf & "Report ECU"
        text += vbCrLf & Format(Now, "dd/MM/yyyy HH:mm.ss")


        e.Graphics.DrawImage(M3EXP.pers.LogoProd.Image, Offset, l)

        Dim RectFd As RectangleF
        RectFd = New RectangleF(Offset + 100 + M3EXP.pers.LogoProd.Image.Width, l, PaperWidth - M3EXP.pers.LogoProd.Image.Width - 100, PaperHeight)
        ' MeasureString fills k with the number of characters that fit and linesPrinted with the
        ' number of lines. headerPos and bodyPos start at 0, so Mid(text, 1) passes the whole
        ' text.
        e.Graphics.MeasureString(Mid(text, headerPos + 1), printFont, New SizeF(PaperWidth, PaperHeight), stringF, k, linesPrinted)
        e.Graphics.DrawString(Mid(text, headerPos + 1), printFont, System.Drawing.Brushes.Black, RectFd, stringF)
        headerPos += k

        Dim RectFt As RectangleF
        RectFt = New RectangleF(Offset, l + M3EXP.pers.LogoProd.Image.Height + 30, PaperWidth, PaperHeight)
        printFont2 = New Font("Verdana", 9, FontStyle.Bold)
        text = vbCrLf
        text += vbCrLf
        text += vbCrLf
        text += vbCrLf & rapp.Label1.Text
        text += vbCrLf & rapp.Label2.Text
        text += vbCrLf & rapp.Label3.Text
        text += vbCrLf & rapp.Label4.Text
        text += vbCrLf & rapp.Label5.Text
        text += vbCrLf & rapp.Label6.Text
        text += vbCrLf & rapp.Label7.Text
        text += vbCrLf & rapp.Label8.Text
        text += vbCrLf & rapp.Label9.Text
        text += vbCrLf & rapp.Label10.Text
        text += vbCrLf & rapp.Label12.Text & " : " & rapp.TextBox2.Text
        text += vbCrLf & rapp.Label13.Text & " : " & rapp.TextBox3.Text
        text += vbCrLf & rapp.Label14.Text & " : " & rapp.TextBox1.Text
        e.Graphics.MeasureString(Mid(text, bodyPos + 1), printFont2, New SizeF(PaperWidth, PaperHeight), stringF, k, linesPrinted)
        e.Graphics.DrawString(Mid(text, bodyPos + 1), printFont2, System.Drawing.Brushes.Black, RectFt, stringF)
        bodyPos = 0
        ' The two blocks that follow hold only line breaks. One is drawn at the body origin and
        ' the other 300 units to its right.
        printFont3 = New Font("Verdana", 9, FontStyle.Regular)
        text = ""
        text += vbCrLf
        text += vbCrLf
        e.Graphics.MeasureString(Mid(text, bodyPos + 1), printFont3, New SizeF(PaperWidth, PaperHeight), stringF, k, linesPrinted)
        e.Graphics.DrawString(Mid(text, bodyPos + 1), printFont3, System.Drawing.Brushes.Black, RectFt, stringF)
        bodyPos += k
        bodyPos = 0
        text = ""
        text += vbCrLf
        text += vbCrLf
        Dim RectFi As RectangleF
        RectFi = New RectangleF(Offset + 300, l + M3EXP.pers.LogoProd.Image.Height + 30, PaperWidth - 300, PaperHeight)
        e.Graphics.MeasureString(Mid(text, bodyPos + 1), printFont3, New SizeF(PaperWidth, PaperHeight), stringF, k, linesPrinted)
        e.Graphics.DrawString(Mid(text, bodyPos + 1), printFont3, System.Drawing.Brushes.Black, RectFi, stringF)
        bodyPos += k
        ' The fonts and the StringFormat created here are disposed at the end of each page.
        printFont.Dispose()
        printFont2.Dispose()
        printFont3.Dispose()
        stringF.Dispose()
    End Sub
    ''' <summary>
    ''' Writes the same report text twice: under Logs\Reports in the application folder, and under a
    ''' Reports folder inside a folder named after the application in My Documents. Each folder is
    ''' created first when it is missing. File names follow "Report ddMMyy_HHmmss with
    ''' &lt;serial&gt;.txt", and the time is taken separately for each file.
    ''' </summary>
    Sub LogReport()
        Dim writer As System.IO.StreamWriter
        Dim FileNamePath As String = ""
        If Not System.IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Logs\" & "Reports\") Then
            MkDir(My.Application.Info.DirectoryPath & "\Logs\" & "Reports\")
        End If
        Dim Settings(5) As String
        Settings(0) = My.Application.Info.DirectoryPath
        Settings(1) = "\Logs\Reports\Report "
        Settings(2) = Format(Now, "ddMMyy_HHmmss")
        Settings(3) = " with "
        Settings(4) = M3EXP.serno.Text
        Settings(5) = ".txt"

        FileNamePath = String.Concat(Settings)
        writer = New System.IO.StreamWriter(FileNamePath)

        writer.WriteLine(M3EXP.pers.nome_applicazione & " - Report Logs Generator")
        writer.WriteLine(Format(Now, "dd/MM/yyyy"))
        writer.WriteLine(Format(Now, "HH:mm:ss"))
        writer.WriteLine(rapp.Label1.Text)
        writer.WriteLine(rapp.Label2.Text)
        writer.WriteLine(rapp.Label3.Text)
        writer.WriteLine(rapp.Label4.Text)
        writer.WriteLine(rapp.Label5.Text)
        writer.WriteLine(rapp.Label6.Text)
        writer.WriteLine(rapp.Label7.Text)
        writer.WriteLine(rapp.Label8.Text)
        writer.WriteLine(rapp.Label9.Text)
        writer.WriteLine(rapp.Label10.Text)
        writer.WriteLine(rapp.Label12.Text & " : " & rapp.TextBox2.Text)
        writer.WriteLine(rapp.Label13.Text & " : " & rapp.TextBox3.Text)
        writer.WriteLine(rapp.Label14.Text & " : " & rapp.TextBox1.Text)
        writer.Close()
        writer = Nothing

        Dim FileNamePath2 As String = ""
        If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & M3EXP.pers.nome_applicazione & "\Reports\") Then
            MkDir(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & M3EXP.pers.nome_applicazione & "\Reports\")
        End If

        Dim Settings2(7) As String
        Settings2(0) = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Settings2(1) = "\"
        Settings2(2) = M3EXP.pers.nome_applicazione
        Settings2(3) = "\Reports\Report "
        Settings2(4) = Format(Now, "ddMMyy_HHmmss")
        Settings2(5) = " with "
        Settings2(6) = M3EXP.serno.Text
        Settings2(7) = ".txt"

        FileNamePath2 = String.Concat(Settings2)
        writer = New System.IO.StreamWriter(FileNamePath2)

        writer.WriteLine(M3EXP.pers.nome_applicazione & " - Report Logs Generator")
        writer.WriteLine(Format(Now, "dd/MM/yyyy"))
        writer.WriteLine(Format(Now, "HH:mm:ss"))
        writer.WriteLine(rapp.Label1.Text)
        writer.WriteLine(rapp.Label2.Text)
        writer.WriteLine(rapp.Label3.Text)
        writer.WriteLine(rapp.Label4.Text)
        writer.WriteLine(rapp.Label5.Text)
        writer.WriteLine(rapp.Label6.Text)
        writer.WriteLine(rapp.Label7.Text)
        writer.WriteLine(rapp.Label8.Text)
        writer.WriteLine(rapp.Label9.Text)
        writer.WriteLine(rapp.Label10.Text)
        writer.WriteLine(rapp.Label12.Text & " : " & rapp.TextBox2.Text)
        writer.WriteLine(rapp.Label13.Text & " : " & rapp.TextBox3.Text)
        writer.WriteLine(rapp.Label14.Text & " : " & rapp.TextBox1.Text)
        writer.Close()
        writer = Nothing
    End Sub

    ''' <summary>
    ''' Starts a session log. The header text goes into Languages.SessionLog and the file path into
    ''' Languages.SessionFile, and then the file is written. DisConnectionLog relies on both values,
    ''' so it has to run after this.
    ''' </summary>
    Public Sub ConnectionLog()
        Dim l As System.IO.StreamWriter

        If Not System.IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Logs\" & "Connections\") Then
            MkDir(My.Application.Info.DirectoryPath & "\Logs\" & "Connections\")
        End If
        Dim Settings2(5) As String
        Languages.SessionLog = M3EXP.pers.nome_applicazione & " - Connection Logs Generator" & vbCrLf & _
"Session Start : " & Format(Now, "dd/MM/yyyy @ " & Format(Now, "HH:mm:ss")) & vbCrLf & _
"ECU : " & M3EXP.serno.Text & vbCrLf & _
"Hardware Version : " & M3EXP.HardwareVersionLabel.Text & " - Software Version :" & M3EXP.FirmwareVersionLabel.Text & vbCrLf & _
"Fitter : " & M3EXP.instll.Text & vbCrLf & _
"Fitting Data : " & M3EXP.instdt.Text

        Settings2(0) = My.Application.Info.DirectoryPath
        Settings2(1) = "\Logs\Connections\Connection "
        Settings2(2) = Format(Now, "ddMMyy_HHmmss")
        Settings2(3) = " with "
        Settings2(4) = M3EXP.serno.Text
        Settings2(5) = ".txt"

        Languages.SessionFile = String.Concat(Settings2)


        l = New System.IO.StreamWriter(Languages.SessionFile)
        l.WriteLine(Languages.SessionLog)
        l.Close()
        l = Nothing
    End Sub

    Public Sub DisConnectionLog()
        Dim l As System.IO.StreamWriter

        If Not System.IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Logs\" & "Connections\") Then
            MkDir(My.Application.Info.DirectoryPath & "\Logs\" & "Connections\")
        End If
        ' Adds the close time to the kept text and rewrites the whole file, since a new
        ' StreamWriter on an existing path replaces its content; each session therefore ends up in
        ' one file that holds both the opening and the closing lines.
        Languages.SessionLog += vbCrLf & "Session closed : " & Format(Now, "dd/MM/yyyy @ " & Format(Now, "HH:mm:ss"))

        l = New System.IO.StreamWriter(Languages.SessionFile)
        l.WriteLine(Languages.SessionLog)
        l.Close()
        l = Nothing
    End Sub


End Module
