''' <summary>
''' Loads serial, installer and date text from the M3EXP form and pads the first two to fixed
''' widths. It then runs a staged upload, with the text of statstep choosing the step. Steps 0 to 2
''' each set an address range in stadd and spadd, reset ecount and start upldt, whose ticks call
''' idupload. Step 3 stops upldt and re-enables the main form's buttons and timers.
''' </summary>
Public Class Uploader
    Public ecount As Integer
    Public stadd As Integer
    Public spadd As Integer

    Public IDECU As String
    Public IDinst As String
    Public Datainst As String

    Private Sub Uploader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = M3EXP.serno.Text
        TextBox2.Text = M3EXP.instll.Text
        TextBox3.Text = M3EXP.instdt.Text

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer

        IDECU = TextBox1.Text

        ' Appends 8 minus the text length in spaces, so "1234" becomes 8 characters; text of 8 or
        ' more characters gets no padding.
        For i = 0 To 7 - Len(TextBox1.Text)
            IDECU = IDECU & " "
        Next

        IDinst = TextBox2.Text

        ' Pads to 16 characters the same way, so an empty box gives 16 spaces.
        For i = 0 To 15 - Len(TextBox2.Text)
            IDinst = IDinst & " "
        Next

        Datainst = TextBox3.Text

        ' The text of statstep selects the step; step 0's branch is also run directly because the
        ' text may already be "0".
        statstep.Text = "0"

        statstep_TextChanged(statstep, EventArgs.Empty)

    End Sub

    Public Sub idecuupcontr()
        ' Only step 0 sets UPLOADTYPEID and EepromUpdateFlag; the later steps leave them as they
        ' are.
        M3EXP.UPLOADTYPEID = True
        ecount = 0

        ' 248 to 255 inclusive spans eight addresses, the same count as the padded IDECU length.
        stadd = 248
        spadd = 255

        DataMonitorForm.EepromUpdateFlag.Checked = True
        upldt.Enabled = True
        DataMonitorForm.eeupframe.Checked = True

    End Sub

    Public Sub instidecuupcontr()
        ecount = 0

        ' 224 to 239 inclusive spans sixteen addresses, as many as the padded IDinst characters.
        stadd = 224
        spadd = 239

        upldt.Enabled = True
        DataMonitorForm.eeupframe.Checked = True

    End Sub

    Public Sub instdtupcontr()
        ecount = 0

        stadd = 241
        spadd = 243

        upldt.Enabled = True
        DataMonitorForm.eeupframe.Checked = True
    End Sub

    Public Sub verifica()

        Dim i As Integer

        For i = 0 To 15


        Next

    End Sub

    Public Sub correggiins(ByVal targetins_coor As Integer)

    End Sub

    Private Sub upldt_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upldt.Tick
        idupload()
    End Sub

    Private Sub statstep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statstep.TextChanged
        ' Text other than "0" to "3" matches no case and does nothing.
        Select Case statstep.Text
            Case "0"

                M3EXP.intmon2.Text = "INIT.."
                ' Timer1 stays off through steps 1 and 2 and is switched back on only by step 3.
                M3EXP.Timer1.Enabled = False
                idecuupcontr()

            Case "1"

                M3EXP.intmon2.Text = "INIT.."
                instidecuupcontr()

            Case "2"

                M3EXP.intmon2.Text = "INIT.."
                instdtupcontr()

            Case "3"

                M3EXP.intmon2.Text = "DO IT!"
                upldt.Enabled = False
                M3EXP.WriteButton.Enabled = True
                M3EXP.ReadButton.Enabled = True
                M3EXP.Timer1.Enabled = True
                DataMonitorForm.ReadWait.Enabled = True

        End Select


    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
