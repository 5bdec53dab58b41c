' Each serial port event shows the first received character's code, then runs Protocol unless pdis
' is set.
Imports System
Imports System.Windows.Forms

Partial Friend Class DataMonitorForm
    Inherits System.Windows.Forms.Form

    Private Sub CommPort_OnComm(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommPort.OnComm
        Dim recd As String
        recd = CommPort.Input
        If recd <> "" Then datacom.Text = Asc(recd)
        ' This runs even when no input arrived.
        If pdis = False Then Protocol()
    End Sub

End Class
