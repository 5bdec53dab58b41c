Option Strict Off
Option Explicit On 

Partial Public Class Applicazione 
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub
    
    'id dell'applicazione
    Public versione As String = "Obrador srl"        'nome/versione applicazione
    ''' <summary>
    ''' The value ends with a space, so any text appended to it comes out separated.
    ''' </summary>
    Public nome_applicazione As String = "EcoGeo 3000 eXPlorer "    'nome dell'applicazione nel proprio caption
    Public nome_produttore As String = "Obrador"     'nome/ragione sociale del produttore
    Public indirizzo_produttore As String = "Via Esempio 1 - 00000 Citta - Italia"    'indirizzo del produttore
    Public web_produttore As String = "www.welvovia.example"             'url del sito web
    Public mail_produttore As String = "info@welvovia.example"           'indirizzo e-mail
    Public telefono As String = "+39 000.000.000"                     'numero di telefono
    Public fax As String = "+39 000.000.001"                        'numero di fax
    Public licenza As String = "FULL"              'tipologia di licenza

    '*****
    ' Indirizzo URL verso il quale effettuare la verfica degli aggiornamenti
    '*****
    Public web_update As String = "http://www.welvovia.example/ecogeo3000/update.htm"
    ''' <summary>
    ''' Ends with a slash, so a file name can be appended directly.
    ''' </summary>
    Public web_diagram_update As String = "http://www.welvovia.example/ecogeo3000/diagrams/"

    Private Sub Applicazione_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

      
    End Sub
End Class
