' Serial-link helpers for a form that shares state with the M3EXP and Uploader forms through their
' controls and fields. It turns an integer into bit flags, sends one byte taken from a text box
' over a serial control, and decodes a settings byte into checkboxes and a combo selection. It
' also lists the registry's serial ports and probes them for one that returns input. Timers run
' one-shot steps by disabling themselves: preparing installation data for an upload, deferring a
' parameter read, starting a full upload and sending a byte.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Threading.Thread
Partial Class DataMonitorForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes decim's bits into CheckFlags, least significant first. For 6: bit 0 is False, bit 1
    ''' is True, bit 2 is True, then the loop ends. Flags above the top set bit keep their old
    ''' values, except that input 0 clears flags 0 to 7.
    ''' </summary>
    Public Sub Binario(ByVal decim As Integer)
        Dim b As Integer, p As Integer
        b = 0
        Do
            If decim = 0 Then
                p = 0
                For p = 0 To 7
                    CheckFlags(p) = False
                Next
                Exit Do
            End If
            b = decim Mod 2
            decim = decim \ 2
            If b = 1 Then
                CheckFlags(p) = True
            Else
                CheckFlags(p) = False
            End If
            p = p + 1
        Loop While decim <> 0
    End Sub

    Public Sub senddata()
        Dim der As String
        ' eeup_protocol runs before the byte is sent.
        If EepromUpdateFlag.Checked Then eeup_protocol()
        ' Only 0 to 255 passes, so Chr yields a single character. Val("") is 0, so empty text
        ' passes here and is sent as Chr(0) only when WriteButton is enabled.
        If Val(OutputValueText.Text) > -1 And Val(OutputValueText.Text) < 256 Then
            der = Chr(Val(OutputValueText.Text))
            If M3EXP.WriteButton.Enabled Then
                CommPort.Output = der
            Else
                If OutputValueText.Text <> "" Then
                    CommPort.Output = der
                    M3EXP.txled.Image = My.Resources.led_piccolo_rosso
                End If
            End If
        End If
    End Sub

    Private Sub MapPressureText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapPressureText.TextChanged
        If Val(MapPressureText.Text) > 0 Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Decodes usst, capped at 197, from the top weight down. For 197 (128+64+4+1), acommp, deccomm
    ''' and ssound are checked, presscomm is cleared and the index is 0.
    ''' </summary>
    Public Sub usstupld()
        Dim i As Integer
        Dim ust As Integer = M3EXP.usst
        If ust > 197 Then ust = 197
        i = 0
        If ust > 127 Then ust = ust - 128 : M3EXP.acommp.Checked = True Else M3EXP.acommp.Checked = False
        ' These four tests set the combo index, and the last one that matches wins: 40 first sets
        ' i=1 (32), leaving 8, and then sets i=3.
        If ust > 63 Then i = 0 : ust = ust - 64
        If ust > 31 Then i = 1 : ust = ust - 32
        If ust > 15 Then i = 2 : ust = ust - 16
        If ust > 7 Then i = 3 : ust = ust - 8
        If ust > 3 Then ust = ust - 4 : M3EXP.deccomm.Checked = True Else M3EXP.deccomm.Checked = False
        If ust > 1 Then ust = ust - 2 : M3EXP.presscomm.Checked = True Else M3EXP.presscomm.Checked = False
        If ust > 0 Then ust = ust - 1 : M3EXP.ssound.Checked = True Else M3EXP.ssound.Checked = False
        M3EXP.LscComboBox.SelectedIndex = i
    End Sub

    ''' <summary>
    ''' Arms newuptime, whose tick does the upload preparation once and then disables itself.
    ''' </summary>
    Public Sub newinst()
        M3EXP.ReadButton.Enabled = False
        M3EXP.WriteButton.Enabled = False
        newuptime.Enabled = True
        M3EXP.readtime.Enabled = False
    End Sub

    Public Sub Aggiorna_stringa_install()
    End Sub

    Public Sub Aggiorna_stringa_id()
    End Sub

    Public Sub Aggiorna_stringa_data()
        ' Copies instdata only while the field does not show "Non eseguita".
        If M3EXP.instdt.Text <> "Non eseguita" Then M3EXP.instdt.Text = M3EXP.instdata
    End Sub

    Public Sub Aggiorna_stringa_hwv()
    End Sub


    Public Sub Aggiorna_stringa_swv()
        On Error Resume Next
    End Sub

    ''' <summary>
    ''' Rebuilds PortID with "AUTO" first, then one entry per SERIALCOMM registry value.
    ''' </summary>
    Public Sub searchcom(ByVal startport As Integer)
        Dim nport As Integer = 0
        Dim PCports As RegistryKey
        PCports = Registry.LocalMachine.OpenSubKey("HARDWARE\DEVICEMAP\SERIALCOMM")
        Dim nconte As Integer
        Dim vcom(20) As Integer
        Dim Key As String
        Dim pN As String
        M3EXP.PortID.Items.Clear()
        M3EXP.PortID.Items.Add("AUTO")
        If PCports Is Nothing Then Exit Sub
        For nport = 0 To PCports.ValueCount - 1
            ' The label is the value name from its ninth character on.
            Key = Mid(PCports.GetValueNames(nport), 9)
            pN = PCports.GetValue(PCports.GetValueNames(nport))
            ' The port number is read from the value data's fourth and fifth characters, so
            ' "COM12" gives 12 and "COM3" gives 3.
            nconte = Val(Mid(pN, 4, 2))
            ' Two-digit numbers get fewer spaces, which keeps the labels aligned.
            If nconte > 9 Then
                M3EXP.PortID.Items.Add("COM" & nconte & "   (" & Key & ")")
            Else
                M3EXP.PortID.Items.Add("COM" & nconte & "     (" & Key & ")")
            End If
            vcom(nport) = nconte
        Next
        ' Opens each port in list order, waits 50 ms and stops at the first one whose Input is
        ' non-empty. If opening a port throws, the port is closed and connect is cleared.
        For nport = 0 To PCports.ValueCount - 1   ' valore massimo = PCports.ValueCount - 1
            Try
                If CommPort.PortOpen = True Then CommPort.PortOpen = False
                CommPort.CommPort = vcom(nport)
                CommPort.PortOpen = True
                Sleep(50)
                If CommPort.PortOpen And CommPort.Input <> "" Then
                    M3EXP.connect.Checked = True
                    Exit For
                End If
            Catch
                CommPort.PortOpen = False : M3EXP.connect.Checked = False
            End Try
        Next
        PCports.Close()

    End Sub

    ''' <summary>
    ''' Str is late-bound, so any object with a text property works. Position is 1-based: "abcd"
    ''' with 'X' at 2 and length 4 gives "a" &amp; "X" &amp; "cd".
    ''' </summary>
    Public Sub SetCharInString(ByVal Str As Object, ByVal C As Char, ByVal Position As Integer, ByVal StringLenght As Integer)
        'Replace the char at location "Position" in the string with Char C
        Str.text = Mid(Str.text, 1, Position - 1) & C & Mid(Str.text, Position + 1, StringLenght - (Position - 1))
    End Sub

    ''' <summary>
    ''' The array is changed in place; Position is 1-based, hence the -1.
    ''' </summary>
    Public Sub SetCharInString(ByVal Str As Char(), ByVal C As Char, ByVal Position As Integer, ByVal StringLenght As Integer)
        'Replace the char at location "Position" in the string with Char C
        Str(Position - 1) = C
    End Sub

    Private Sub TransmitRetryTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransmitRetryTimer.Tick
    End Sub


    ''' <summary>
    ''' Uses the same range check as senddata, but sends only while WriteButton is disabled, then
    ''' stops itself so each start sends at most once.
    ''' </summary>
    Private Sub SendDataTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendDataTimer.Tick
        Dim der As String
        If Val(OutputValueText.Text) > -1 And Val(OutputValueText.Text) < 256 Then
            der = Chr(Val(OutputValueText.Text))
            If M3EXP.WriteButton.Enabled Then
            Else
                If OutputValueText.Text <> "" Then
                    CommPort.Output = der
                    M3EXP.txled.Image = My.Resources.led_piccolo_rosso
                End If
            End If
        End If
        SendDataTimer.Stop()
        SendDataTimer.Enabled = False
    End Sub

    Private Sub FirmwareUpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmwareUpdateTimer.Tick
    End Sub

    Private Sub newuptime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newuptime.Tick

        M3EXP.readtime.Enabled = False
        ' The four-digit year minus 2000 is taken as a number and then appended to the ddMM text.
        Uploader.Datainst = Format(Now, "ddMM") & Format(Now, "yyyy") - 2000
        Uploader.IDinst = M3EXP.utente
        ' Pads IDinst with spaces up to 16 characters: a 10-character utente gets 6 spaces, and
        ' one of 16 or more characters is left unchanged.
        For i As Integer = 0 To 15 - Len(M3EXP.utente)
            Uploader.IDinst = Uploader.IDinst & " "
        Next
        Uploader.statstep.Text = "1"
        Uploader.ecount = 0
        Uploader.stadd = 224 'S1
        Uploader.spadd = 239 'P8
        EepromUpdateFlag.Checked = True
        Uploader.upldt.Enabled = True
        eeupframe.Checked = True
        Uploader.InstDateCheckBox.Checked = True
        newuptime.Enabled = False
        uppass.Checked = True
    End Sub

    ''' <summary>
    ''' Defers ReadParam by one timer interval and then stops.
    ''' </summary>
    Private Sub ReadWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadWait.Tick
        M3EXP.intmon2.Text = "Reading.."
        ReadParam()
        ReadWait.Enabled = False
    End Sub

    Private Sub UPLOADSTART_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UPLOADSTART.Tick
        ' The timer is disabled before the upload so it cannot fire again during all_upload.
        UPLOADSTART.Enabled = False
        M3EXP.UPLOADTYPEID = False
        eeupframe.Checked = True
        EepromUpDataCount.Text = 1
        all_upload()
    End Sub

    Private Sub DataMonitorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
