''' <summary>
''' The window the about frame's logo opens: it shows the maker's micro logo.
''' </summary>
Public Class decwin
    Inherits System.Windows.Forms.Form

    Private ReadOnly Logo As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.CenterImage, .Image = My.Resources.RendaRa_MicroLogo1}

    Public Sub New()
        Controls.Add(Logo)
        ClientSize = New Size(240, 120)
    End Sub
End Class
