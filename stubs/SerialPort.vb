' Stand-in for System.IO.Ports.SerialPort, compiled into the program on non-Windows builds only.
' Why: under Mono, SerialPort.Open on a pseudo-terminal fails ("Inappropriate ioctl for device") and DataReceived is
' never raised, while the board is reached through such a pty (socat links it as COMn in the working directory).
' This class opens PortName as a file there, reads it on a background thread into a locked queue and raises
' DataReceived on that thread, as the framework does. Only the members the program calls.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Threading

Namespace Global.System.IO.Ports

    Public Delegate Sub SerialDataReceivedEventHandler(sender As Object, e As SerialDataReceivedEventArgs)

    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Class SerialPort
        Inherits Component

        Public Event DataReceived As SerialDataReceivedEventHandler

        ' Line settings are kept but not applied: the pty passes bytes unchanged (socat raw).
        Public Property PortName As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property Parity As Parity = Parity.None
        Public Property StopBits As StopBits = StopBits.One
        Public Property DataBits As Integer = 8
        Public Property ReadBufferSize As Integer = 4096

        Private stream As FileStream
        Private sink As FileStream          ' writes; the reader thread alone uses stream (a FileStream is not thread-safe)
        Private reader As Thread
        Private ReadOnly received As New Queue(Of Byte)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub New(portName As String)
            Me.PortName = portName
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return stream IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property BytesToRead As Integer
            Get
                SyncLock received
                    Return received.Count
                End SyncLock
            End Get
        End Property

        ' A missing device file throws FileNotFoundException, an IOException as the framework's missing port.
        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            stream = New FileStream(PortName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
            sink = New FileStream(PortName, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            reader = New Thread(AddressOf ReadLoop)
            reader.IsBackground = True
            reader.Start()
        End Sub

        Public Sub Close()
            If stream Is Nothing Then Exit Sub
            ' Abort ends the reader's blocked Read at once, so it takes no bytes meant for a later Open.
            reader.Abort()
            reader.Join()
            Dim device As FileStream = stream
            stream = Nothing
            SyncLock received
                received.Clear()
                Monitor.PulseAll(received)
            End SyncLock
            device.Dispose()
            sink.Dispose()
        End Sub

        Public Sub Write(text As String)
            Dim bytes As Byte() = Encoding.ASCII.GetBytes(text)
            sink.Write(bytes, 0, bytes.Length)
            sink.Flush()
        End Sub

        ' Blocks until at least one byte is queued, then returns up to count bytes.
        Public Function Read(buffer As Byte(), offset As Integer, count As Integer) As Integer
            SyncLock received
                WaitForByte()
                Dim n As Integer = Math.Min(count, received.Count)
                For i As Integer = 0 To n - 1
                    buffer(offset + i) = received.Dequeue()
                Next
                Return n
            End SyncLock
        End Function

        ' Blocks until LF; returns the line without the LF.
        Public Function ReadLine() As String
            Dim line As New List(Of Byte)
            SyncLock received
                Do
                    WaitForByte()
                    Dim b As Byte = received.Dequeue()
                    If b = 10 Then Return Encoding.ASCII.GetString(line.ToArray())
                    line.Add(b)
                Loop
            End SyncLock
        End Function

        ' Called inside SyncLock received.
        Private Sub WaitForByte()
            Do While received.Count = 0
                If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
                Monitor.Wait(received)
            Loop
        End Sub

        ' Background thread: queues what the device sends and raises DataReceived; ends when the device is gone
        ' or Close aborts it.
        Private Sub ReadLoop()
            Dim buffer(4095) As Byte
            Dim n As Integer
            Do
                Try
                    n = stream.Read(buffer, 0, buffer.Length)
                Catch ex As Exception
                    n = 0
                End Try
                If n = 0 Then Exit Sub
                SyncLock received
                    For i As Integer = 0 To n - 1
                        received.Enqueue(buffer(i))
                    Next
                    Monitor.PulseAll(received)
                End SyncLock
                RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs())
            Loop
        End Sub

    End Class

End Namespace
