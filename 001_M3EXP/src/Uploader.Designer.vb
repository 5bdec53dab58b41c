<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uploader
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.statstep = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.idtframe = New System.Windows.Forms.GroupBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.InstDateCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.dtframe = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SerialCheckBox = New System.Windows.Forms.CheckBox
        Me.upldt = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.idtframe.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.dtframe.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.statstep)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.idtframe)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.dtframe)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(314, 394)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'statstep
        '
        Me.statstep.Location = New System.Drawing.Point(259, 342)
        Me.statstep.Name = "statstep"
        Me.statstep.Size = New System.Drawing.Size(26, 20)
        Me.statstep.TabIndex = 4
        Me.statstep.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(91, 334)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 35)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Write"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'idtframe
        '
        Me.idtframe.Controls.Add(Me.TextBox3)
        Me.idtframe.Controls.Add(Me.InstDateCheckBox)
        Me.idtframe.Location = New System.Drawing.Point(6, 212)
        Me.idtframe.Name = "idtframe"
        Me.idtframe.Size = New System.Drawing.Size(302, 92)
        Me.idtframe.TabIndex = 2
        Me.idtframe.TabStop = False
        Me.idtframe.Text = "GroupBox4"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(85, 40)
        Me.TextBox3.MaxLength = 6
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(205, 20)
        Me.TextBox3.TabIndex = 6
        '
        'InstDateCheckBox
        '
        Me.InstDateCheckBox.AutoSize = True
        Me.InstDateCheckBox.Location = New System.Drawing.Point(6, 43)
        Me.InstDateCheckBox.Name = "InstDateCheckBox"
        Me.InstDateCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.InstDateCheckBox.TabIndex = 4
        Me.InstDateCheckBox.Text = "CheckBox2"
        Me.InstDateCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 114)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(302, 92)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(85, 41)
        Me.TextBox2.MaxLength = 16
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(205, 20)
        Me.TextBox2.TabIndex = 5
        '
        'dtframe
        '
        Me.dtframe.Controls.Add(Me.TextBox1)
        Me.dtframe.Controls.Add(Me.SerialCheckBox)
        Me.dtframe.Location = New System.Drawing.Point(6, 16)
        Me.dtframe.Name = "dtframe"
        Me.dtframe.Size = New System.Drawing.Size(302, 92)
        Me.dtframe.TabIndex = 0
        Me.dtframe.TabStop = False
        Me.dtframe.Text = "GroupBox2"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(85, 39)
        Me.TextBox1.MaxLength = 8
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(205, 20)
        Me.TextBox1.TabIndex = 4
        '
        'SerialCheckBox
        '
        Me.SerialCheckBox.AutoSize = True
        Me.SerialCheckBox.Location = New System.Drawing.Point(5, 40)
        Me.SerialCheckBox.Name = "SerialCheckBox"
        Me.SerialCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.SerialCheckBox.TabIndex = 3
        Me.SerialCheckBox.Text = "CheckBox1"
        Me.SerialCheckBox.UseVisualStyleBackColor = True
        '
        'upldt
        '
        Me.upldt.Interval = 10
        '
        'Uploader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 418)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Uploader"
        Me.Text = "Uploader"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.idtframe.ResumeLayout(False)
        Me.idtframe.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.dtframe.ResumeLayout(False)
        Me.dtframe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents idtframe As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents dtframe As System.Windows.Forms.GroupBox
    Friend WithEvents InstDateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SerialCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents upldt As System.Windows.Forms.Timer
    Friend WithEvents statstep As System.Windows.Forms.TextBox
End Class
