Imports System
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports VarApp
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Public Class M3EXP
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Runs the designer's InitializeComponent, so every control exists before M3EXP_Load uses
    ''' them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, while the base Dispose runs in both
        ' cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

    ''' <summary>
    ''' Joins the maker and application names in the window title and in Label4, which is written
    ''' with no space before it.
    ''' </summary>
    Public MainVersion As String = "4.1.1"

    ''' <summary>
    ''' Supplies the maker name, application name, web address and mail address that M3EXP_Load
    ''' shows.
    ''' </summary>
    Public pers As New VarApp.Applicazione

    Dim DownFlag As Boolean = False

    Private DispLightColor As Color = Color.GreenYellow
    Private DispLightColorOff As Color = Color.DarkOliveGreen

    Public idecu As String = "        "

    Private scanned As Boolean = False

    Public diagfile As String = "diagram.pdf"
    Public presfile As String = "presentation.swf"

    ''' <summary>
    ''' VB bounds are upper indexes, so these arrays hold 8, 6 and 16 characters.
    ''' </summary>
    Public SernoChar(7) As Char
    Public InstdtChar(5) As Char
    Public InstllChar(15) As Char

    ''' <summary>
    ''' Setting SelectedItem raises SelectedIndexChanged only when the value is in the list and
    ''' changes the index. For ComboBox2 that handler writes LangFile back and refreshes the form.
    ''' The combo items are therefore added before their selections are set.
    ''' </summary>
    Private Sub M3EXP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        utente = aggiorna_utente()
        CaricaIni()
        CaricaDef()
        ImpostaParametriManometri()
        ComboBox2.Items.AddRange(OttieniLingueDisponibili())
        ComboBox2.SelectedItem = LangFile
        ComboBox4.Items.AddRange(OttieniSensoriDisponibili())
        ComboBox4.SelectedItem = SPFile
        RicercaPorte()
        ' RicercaPorte must have put at least one entry in PortID, since index 0 throws on an
        ' empty list.
        PortID.SelectedIndex = 0
        aggiornaschemi()
        GestisciStrumenti()
        RefreshForm(Me, ToolTip1)
        Me.Text = pers.nome_produttore + " - " + pers.nome_applicazione + " " + MainVersion + " - " + utente
        Labeltit.Text = pers.nome_applicazione
        Label4.Text = pers.nome_produttore & " " & pers.nome_applicazione & MainVersion
        WebLink.Text = pers.web_produttore
        EmailLink.Text = pers.mail_produttore
        ' dcktimer is enabled only at the end, once the ports, settings and texts above are in
        ' place.
        Monitors(False)
        dcktimer.Enabled = True
    End Sub

    ''' <summary>
    ''' The side links: each shows its frame and hides the other three.
    ''' </summary>
    Private Sub SideLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked
        MonitFrame.Visible = sender Is LinkLabel1
        SetupFrame.Visible = sender Is LinkLabel2
        GroupBox21.Visible = sender Is LinkLabel3
        AboutFrame.Visible = sender Is LinkLabel4
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ' The settings are saved before Close, so they are written whichever way the form then
        ' ends.
        SalvaIni()
        Close()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' LangFile takes the combo's shown text, then RefreshForm redraws with it as in
        ' M3EXP_Load.
        LangFile = ComboBox2.Text
        RefreshForm(Me, ToolTip1)
    End Sub

End Class
