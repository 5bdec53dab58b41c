''' <summary>
''' The report window: one line for each value of the ECU and three fields the user types in.
''' PrintReport and LogReport read its labels and fields.
''' </summary>
Public Class rapp

    ''' <summary>
    ''' The values come from the controls of the M3EXP default form instance and from Languages.
    ''' Each label reads as its translated caption, " : ", then the value, so they show what the
    ''' main form held when this window loaded.
    ''' </summary>
    Private Sub rapp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshForm(Me, ToolTip1)
        Label1.Text = Languages.GetWord("ReportSerial") & " : " & M3EXP.serno.Text
        Label2.Text = Languages.GetWord("ReportHardware") & " : " & M3EXP.HardwareVersionLabel.Text
        Label3.Text = Languages.GetWord("ReportFirmware") & " : " & M3EXP.FirmwareVersionLabel.Text
        Label4.Text = Languages.GetWord("ReportInstaller") & " : " & M3EXP.instll.Text
        Label5.Text = Languages.GetWord("ReportDate") & " : " & M3EXP.instdt.Text
        Label6.Text = Languages.GetWord("ReportSwitchTemp") & " : " & Languages.TempCommTest
        Label7.Text = Languages.GetWord("ReportColdTemp") & " : " & Languages.TempACommTest
        Label8.Text = Languages.GetWord("ReportPressUp") & " : " & Languages.PressCommUPTest
        Label9.Text = Languages.GetWord("ReportPressDown") & " : " & Languages.PressCommDOTest
        Label10.Text = Languages.GetWord("ReportPressA") & " : " & Languages.PressACommTest
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        ' Uses the main form's dialog and document, so a printer chosen here stays set on M3EXP.
        ' Print runs only when the user confirms with OK.
        M3EXP.PrintDialog1.Document = M3EXP.PrintDocument1
        If M3EXP.PrintDialog1.ShowDialog() = DialogResult.OK Then M3EXP.PrintDocument1.Print()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        LogReport()
    End Sub
End Class
