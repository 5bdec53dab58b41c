' Stand-in for the MSComm serial-port ActiveX control, which needs COM and is not to be had here.
' PortOpen opens the file COM<n> in the working folder as a stream, so a link of that name (a
' pseudo-terminal made by socat) reaches the device. Bytes and characters are converted with the
' ANSI code page that Chr and Asc use.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading

Namespace AxMSCommLib

    Public Class AxMSComm
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>Raised on the UI thread once for each received byte still waiting in Input.</summary>
        Public Event OnComm As EventHandler

        Private reader As FileStream
        Private uiThread As SynchronizationContext
        Private writer As FileStream
        Private ReadOnly received As New Queue(Of Byte)
        Public Property CommPort As Short = 1
        Public Property OcxState As AxHost.State

        ''' <summary>Opening a missing or unusable port throws, as the real control does.</summary>
        Public Property PortOpen As Boolean
            Get
                Return reader IsNot Nothing
            End Get
            Set(ByVal value As Boolean)
                If value = PortOpen Then Exit Property
                If value Then
                    Dim path As String = "COM" & CommPort
                    writer = New FileStream(path, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
                    reader = New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
                    SyncLock received
                        received.Clear()
                    End SyncLock
                    uiThread = If(SynchronizationContext.Current, New SynchronizationContext)
                    Dim t As New Thread(AddressOf ReadLoop) With {.IsBackground = True}
                    t.Start(reader)
                Else
                    Dim r As FileStream = reader
                    reader = Nothing
                    writer.Dispose()
                    writer = Nothing
                    r.Dispose()
                End If
            End Set
        End Property

        ''' <summary>The next received byte as one character, or "" when none is waiting.</summary>
        Public ReadOnly Property Input As String
            Get
                SyncLock received
                    If received.Count = 0 Then Return ""
                    Return Chr(received.Dequeue())
                End SyncLock
            End Get
        End Property

        Public WriteOnly Property Output As String
            Set(ByVal value As String)
                For Each c As Char In value
                    writer.WriteByte(CByte(Asc(c)))
                Next
                writer.Flush()
            End Set
        End Property

        Private Sub ReadLoop(ByVal state As Object)
            Dim stream As FileStream = state
            Dim buffer(255) As Byte
            Try
                Do
                    Dim n As Integer = stream.Read(buffer, 0, buffer.Length)
                    If n <= 0 OrElse stream IsNot reader Then Exit Do
                    SyncLock received
                        For i As Integer = 0 To n - 1
                            received.Enqueue(buffer(i))
                        Next
                    End SyncLock
                    For i As Integer = 1 To n
                        uiThread.Post(AddressOf RaiseComm, Nothing)
                    Next
                Loop
            Catch
            End Try
        End Sub

        Private Sub RaiseComm(ByVal state As Object)
            Dim waiting As Boolean
            SyncLock received
                waiting = received.Count > 0
            End SyncLock
            If waiting Then RaiseEvent OnComm(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
