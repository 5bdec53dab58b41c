Partial Public Class Applicazione

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Richiesto da Progettazione Windows
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents LogoProd As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LogoProd = New System.Windows.Forms.PictureBox()
        CType(Me.LogoProd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        '
        'LogoProd (placeholder logo: a blank image of the logo's size)
        '
        Me.LogoProd.Image = New System.Drawing.Bitmap(160, 60)
        Me.LogoProd.Location = New System.Drawing.Point(12, 12)
        Me.LogoProd.Name = "LogoProd"
        Me.LogoProd.Size = New System.Drawing.Size(160, 60)
        '
        'Applicazione
        '
        Me.ClientSize = New System.Drawing.Size(200, 110)
        Me.Controls.Add(Me.LogoProd)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Applicazione"
        CType(Me.LogoProd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
