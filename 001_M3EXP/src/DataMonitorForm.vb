Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DataMonitorForm
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only when Dispose is called from code rather than by the finalizer,
        ' and only then may the managed components be released.
        If Disposing Then
            ' The container stays Nothing when the form holds no container-tracked components, so
            ' it must be tested before it is disposed.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, so the form's own window resources are always
        ' released.
        MyBase.Dispose(Disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the fields below, this is not declared WithEvents, so no Handles clause can bind to
    ''' its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents StartFrameText As System.Windows.Forms.TextBox
    ''' <summary>
    ''' As a WithEvents field, any Handles clause on its Tick event attaches as soon as the field is
    ''' assigned.
    ''' </summary>
    Public WithEvents newuptime As System.Windows.Forms.Timer
    Public WithEvents eeupframe As System.Windows.Forms.CheckBox
    Public WithEvents EepromUpDataCount As System.Windows.Forms.TextBox
    Public WithEvents eeupstep As System.Windows.Forms.TextBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents uppass As System.Windows.Forms.CheckBox
    Public WithEvents PibCheck As System.Windows.Forms.CheckBox
    Public WithEvents IbCheck3 As System.Windows.Forms.CheckBox
    Public WithEvents IbCheck2 As System.Windows.Forms.CheckBox
    Public WithEvents IbCheck1 As System.Windows.Forms.CheckBox
    Public WithEvents IbCheck0 As System.Windows.Forms.CheckBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents PdisxCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The eight boxes _Check1_0 to _Check1_7 match the eight elements of CheckFlags, indices 0 to
    ''' 7, though nothing here ties them together.
    ''' </summary>
    Public WithEvents _Check1_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_0 As System.Windows.Forms.CheckBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents GroupBn As System.Windows.Forms.GroupBox
    Public WithEvents GasInjectionTimeText As System.Windows.Forms.TextBox
    Public WithEvents PetrolInjectionTimeText As System.Windows.Forms.TextBox
    Public WithEvents Lambda2Text As System.Windows.Forms.TextBox
    Public WithEvents Lambda1Text As System.Windows.Forms.TextBox
    Public WithEvents AddressText As System.Windows.Forms.TextBox
    Public WithEvents datatx As System.Windows.Forms.TextBox
    Public WithEvents datacom As System.Windows.Forms.TextBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents M3EnableCheck As System.Windows.Forms.CheckBox
    Public WithEvents ddenx As System.Windows.Forms.CheckBox
    Public WithEvents M2EnableCheck As System.Windows.Forms.CheckBox
    Public WithEvents DaEnableCheck As System.Windows.Forms.CheckBox
    Public WithEvents M1EnableCheck As System.Windows.Forms.CheckBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The ActiveX MSComm serial-port control is declared WithEvents so that handlers for its
    ''' events can bind to it.
    ''' </summary>
    Public WithEvents CommPort As AxMSCommLib.AxMSComm
    Public WithEvents SendDataTimer As System.Windows.Forms.Timer
    Public WithEvents ReadWait As System.Windows.Forms.Timer
    Public WithEvents UPLOADSTART As System.Windows.Forms.Timer
#End Region

    ''' <summary>
    ''' Each Boolean field starts as False when the form is constructed.
    ''' </summary>
    Public ExpectStart As Boolean
    Public ExpectAddress As Boolean
    Public ExpectSeparator As Boolean
    Public ExpectData As Boolean
    Public ExpectEnd As Boolean
    Public pdis As Boolean
    Public RPM As Integer
    ''' <summary>
    ''' Under Option Strict Off, Object fields such as this one start as Nothing rather than zero
    ''' and are late-bound on every use.
    ''' </summary>
    Public MapPressure As Object
    Public Pgas As Object
    Public GasTemperature As Integer
    Public WaterTemperature As Integer
    Public PetrolInjectionTime As Object
    Public GasInjectionTime As Object
    Public GasTrim As Object
    Public Lambda1 As Object
    Public Lambda2 As Object
    Public MapSensorIndex As Integer
    Public PGasSensorIndex As Integer
    ''' <summary>
    ''' In Visual Basic the bound is the upper index, so this array has five elements, 0 to 4.
    ''' </summary>
    Public IniettoreBenzina(4) As Boolean
    Public CheckFlags(7) As Boolean
    ''' <summary>
    ''' Every name in this list takes the trailing As Boolean, so all six are Boolean.
    ''' </summary>
    Public xpetledr, ExpectLn4R, ExpectLn3R, ExpectLn2R, ExpectLn1R, xgledr As Boolean
    Public xpets, ExpectPtgF, ExpectPtgWF, ExpectGpls As Boolean
    ''' <summary>
    ''' Dim at class level makes this field Private, unlike the Public fields above.
    ''' </summary>
    Dim rxtoggle As Boolean

End Class
