' Finds a device by name in the shared obj array, scanning the count shown in the main form's
' ObjectsRead box and storing a match in TStatIndex; the bit constants are distinct powers of two.
Imports System.Math
Module Module1
    Structure Dbase
        Dim eev1 As Single
        Dim esx1 As Single
        Dim esx2 As Single
        Dim esx3 As Single
        Dim esx4 As Single
        Dim esx5 As Single
        Dim esx6 As Single
    End Structure
    Public TStatIndex As UShort
    Function FindObJIndex(ByVal namevalue As String)
        Try

            Dim index As UShort, i As UShort
            ' Count 3 scans 0 to 2; an empty or zero count gives -1, which overflows UShort, so
            ' Catch returns 65535.
            i = Val(frmJALNODEXMain.ObjectsRead.Text) - 1
            For index = 0 To i

                If obj(index).devName = namevalue Then
                    TStatIndex = index

                    Return index
                End If
            Next
            Return 65535
        Catch
            Return 65535
        End Try
    End Function
    Public Const bit_Y1 = 1
    Public Const bit_Y2 = 2
    Public Const bit_W2 = 4
    Public Const bit_Y1A = 8
    Public Const bit_Y2A = 16
    Public Const bit_O = 32
    Public Const bit_E = 64
    Public Const bit_G = 128
    Public Const bit_DHW1_EN As Integer = 256
    Public Const bit_DHW2_EN As Integer = 512

End Module
