Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DataMonitorForm
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form "
    ''' <summary>
    ''' This attribute makes the debugger step over designer code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form must be constructed before InitializeComponent adds controls to it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call. On the finalizer path it is False,
        ' and managed components must not be touched there because they may already be finalized.
        If Disposing Then
            ' This guard keeps Dispose from throwing when the components container was never
            ' created.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base Dispose must run on both paths, or the window handle and child controls are not
        ' released.
        MyBase.Dispose(Disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents StartFrameText As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Windows Forms timers tick on the UI thread, so their Tick handlers never overlap each other
    ''' or other control events.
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
    ''' This is an ActiveX wrapper, so the MSComm control must be registered on the machine for the
    ''' form to be created.
    ''' </summary>
    Public WithEvents CommPort As AxMSCommLib.AxMSComm
    Public WithEvents SendDataTimer As System.Windows.Forms.Timer
    Public WithEvents ReadWait As System.Windows.Forms.Timer
    Public WithEvents UPLOADSTART As System.Windows.Forms.Timer
#End Region

    ''' <summary>
    ''' As a Short, this wraps at nothing and throws OverflowException outside -32768 to 32767.
    ''' </summary>
    Dim stf As Short
    Public ExpectStart As Boolean
    Public ExpectAddress As Boolean
    Public ExpectSeparator As Boolean
    Public ExpectData As Boolean
    Public ExpectEnd As Boolean
    Public pdis As Boolean
    Public RPM As Integer
    ''' <summary>
    ''' With Option Strict Off, these Object fields are late bound, so their type is only checked
    ''' when an operation runs. Until assigned they are Nothing, which late-bound arithmetic treats
    ''' as zero.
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
    ''' The VB bound is the last index, so this array holds 5 entries, 0 through 4.
    ''' </summary>
    Public IniettoreBenzina(4) As Boolean
    ''' <summary>
    ''' This holds 8 flags, indices 0 through 7, one for each bit of a byte.
    ''' </summary>
    Public CheckFlags(7) As Boolean
    ''' <summary>
    ''' In VB.NET a single As clause applies to every name in the list, so all six of these are
    ''' Boolean. Each starts as False.
    ''' </summary>
    Public xpetledr, ExpectLn4R, ExpectLn3R, ExpectLn2R, ExpectLn1R, xgledr As Boolean
    ''' <summary>
    ''' All four are Boolean for the same reason and start as False.
    ''' </summary>
    Public xpets, ExpectPtgF, ExpectPtgWF, ExpectGpls As Boolean
    ''' <summary>
    ''' This field is private to the form and starts as False.
    ''' </summary>
    Dim rxtoggle As Boolean

End Class
