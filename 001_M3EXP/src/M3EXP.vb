<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class M3EXP
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The designer rewrites this region. Add, rename or retype controls through the designer so
    ''' the declarations, InitializeComponent and every Handles clause keep the same names.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#End Region

    ''' <summary>
    ''' These are public fields, not properties, so any code holding the form can change them
    ''' directly and no change notification is raised.
    ''' </summary>
    Public usst As Integer
    ''' <summary>
    ''' Starts as False. This field is separate from the connect check box, so one can change
    ''' without the other.
    ''' </summary>
    Public connected As Boolean
    ''' <summary>
    ''' At class level Dim means Private, so these colours are visible only inside this form. Color
    ''' is a value type and starts as Color.Empty until set.
    ''' </summary>
    Dim DispBkColor As Color

    Public UPLOADTYPEID As Boolean
    Public DLON As Boolean
    Public Tswap As Integer
    Public Tcold As Integer
    ''' <summary>
    ''' No type is given, so Pacv, Compressv and Comdepressv each hold Object. Reads and arithmetic
    ''' on them are late-bound, and each starts as Nothing until assigned.
    ''' </summary>
    Public Pacv
    Public Compressv
    Public Comdepressv
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string, until assigned. String comparisons
    ''' using = treat the two alike, but calling instance methods on Nothing throws.
    ''' </summary>
    Public CMSTAT As String
    Private _sweepPercent As Integer
    Public ComChar As String
    Public ComCharCountPostScaler As Integer
    Public ComCharStep As Integer
    Public idinst As String
    Public instdata As String

    ''' <summary>
    ''' Both counters start at 0.
    ''' </summary>
    Public SuccessPack As Integer
    Public FailedPack As Integer
    Public IntSpeed As String
    Public DataVX As Integer

    Public utente As String

    Private latenza As Integer

End Class
