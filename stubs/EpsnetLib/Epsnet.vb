' Stand-in for the vendor's EPSNET COM driver ("Elsaco.Driver.Epsnet.2") and the PLC behind it.
' There is no serial line: each station's memory area is a plain binary file in the working
' directory, epsnet-<station>-<area>.bin, byte n of the file being byte n of the area.
<ProgId("Elsaco.Driver.Epsnet.2")>
Public Class Epsnet
    Private connection As String
    Private station As Integer

    ' Any connection text is taken: there is no port to open.
    Public Sub SetConnection(ByVal text As String)
        connection = text
    End Sub

    Public Sub SetCurrentStationAddress(ByVal address As Integer)
        station = address
    End Sub

    ' Returns length bytes of the area from offset, zeros where nothing was ever written.
    Public Function Read(ByVal area As Integer, ByVal offset As Integer, ByVal length As Integer) As Object
        Dim data(length - 1) As Byte
        Dim path As String = AreaFile(area)
        If File.Exists(path) Then
            Dim memory As Byte() = File.ReadAllBytes(path)
            If memory.Length > offset Then
                Array.Copy(memory, offset, data, 0, Math.Min(length, memory.Length - offset))
            End If
        End If
        Return data
    End Function

    ' Stores a Single as its 4 bytes, or an Integer() as 4 bytes per element, from offset.
    Public Sub Write(ByVal area As Integer, ByVal offset As Integer, ByVal value As Object)
        Dim bytes As New List(Of Byte)
        If TypeOf value Is Integer() Then
            For Each element As Integer In DirectCast(value, Integer())
                bytes.AddRange(BitConverter.GetBytes(element))
            Next
        Else
            bytes.AddRange(BitConverter.GetBytes(CSng(value)))
        End If

        Dim path As String = AreaFile(area)
        Using stream As New FileStream(path, FileMode.OpenOrCreate, FileAccess.Write)
            stream.Position = offset
            stream.Write(bytes.ToArray(), 0, bytes.Count)
        End Using
    End Sub

    Private Function AreaFile(ByVal area As Integer) As String
        Return "epsnet-" & station & "-" & area & ".bin"
    End Function
End Class
