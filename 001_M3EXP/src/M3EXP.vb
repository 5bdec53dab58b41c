<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class M3EXP
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer
#End Region

    Public usst As Integer
    Public connected As Boolean
    ''' <summary>
    ''' Dim at class level makes this field Private; as a Color structure it starts as Color.Empty.
    ''' </summary>
    Dim DispBkColor As Color

    ''' <summary>
    ''' These Boolean flags start as False until other code sets them.
    ''' </summary>
    Public UPLOADTYPEID As Boolean
    Public DLON As Boolean
    Public Tswap As Integer
    Public Tcold As Integer
    ''' <summary>
    ''' With no As clause, these three fields are typed Object and start as Nothing.
    ''' </summary>
    Public Pacv
    Public Compressv
    Public Comdepressv
    Public CMSTAT As String
    Private _sweepPercent As Integer
    Public ComChar As String
    Public ComCharCountPostScaler As Integer
    Public ComCharStep As Integer
    Public idinst As String
    Public instdata As String

    ''' <summary>
    ''' These packet counters start at zero.
    ''' </summary>
    Public SuccessPack As Integer
    Public FailedPack As Integer
    Public IntSpeed As String
    Public DataVX As Integer

    Public utente As String

    Private latenza As Integer

End Class
