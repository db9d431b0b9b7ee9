' Stand-in for the System.Management device list (WMI), compiled into the program on non-Windows builds only.
' Why: Mono's ManagementObjectSearcher.Get throws NotImplementedException, and GetHeatPumpCom calls it on start, on
' Connect and every 5 s. This one answers from the serial devices attached now: each COMn device in the working
' directory whose attached device announces its USB device ID in COMn.usbid. Only the members the program calls.
Imports System.IO

Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Implements IDisposable

        ' The program makes one query, "Select * from Win32_PnPEntity"; every answer is a serial device.
        Public Sub New(queryString As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementObject)
            For Each idFile As String In Directory.GetFiles(".", "COM*.usbid")
                Dim device As String = Path.GetFileNameWithoutExtension(idFile)
                If File.Exists(device) Then
                    found.Add(New ManagementObject(File.ReadAllText(idFile).Trim(), "USB Serial Device (" & device & ")"))
                End If
            Next
            Return New ManagementObjectCollection(found)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable, IDisposable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            Me.items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Public Class ManagementObject
        Implements IDisposable

        Public ReadOnly Property Properties As New Dictionary(Of String, PropertyData)

        Friend Sub New(deviceID As String, name As String)
            Properties.Add("DeviceID", New PropertyData(deviceID))
            Properties.Add("Name", New PropertyData(name))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Public Class PropertyData

        Public ReadOnly Property Value As Object

        Friend Sub New(value As Object)
            Me.Value = value
        End Sub

    End Class

End Namespace
