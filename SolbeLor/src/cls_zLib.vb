Imports System.IO
Imports System.IO.Compression

''' <summary>
''' zlib data for the backup files: a two-byte header (78 9C), the deflate stream and the Adler-32
''' of the uncompressed bytes, big-endian. The framework's DeflateStream does the deflating.
''' </summary>
Public Class cls_zLib

    Public Structure struczLibResult
        Public byteResult As Object
    End Structure

    Public Function funcCompByteArray(ByVal bytData() As Byte) As struczLibResult
        Dim arrResult As struczLibResult
        Dim msCompressed As New MemoryStream
        Dim dsDeflate As DeflateStream
        Dim lngAdler As Long = funcAdler32(bytData)
        Dim i As Integer

        msCompressed.WriteByte(&H78)
        msCompressed.WriteByte(&H9C)
        dsDeflate = New DeflateStream(msCompressed, CompressionMode.Compress, True)
        dsDeflate.Write(bytData, 0, bytData.Length)
        dsDeflate.Close()
        For i = 24 To 0 Step -8
            msCompressed.WriteByte(CByte((lngAdler >> i) And 255))
        Next

        arrResult.byteResult = msCompressed.ToArray()
        Return arrResult
    End Function

    ''' <summary>
    ''' Gives back at most intOriginalLength bytes; anything after them (the trailer, or bytes
    ''' beyond the zlib data) is not read.
    ''' </summary>
    Public Function funcDecompByteArray(ByVal bytData() As Byte, ByVal intOriginalLength As Integer) As struczLibResult
        Dim arrResult As struczLibResult
        Dim dsInflate As New DeflateStream(New MemoryStream(bytData, 2, bytData.Length - 2), CompressionMode.Decompress)
        Dim bytResult(intOriginalLength - 1) As Byte
        Dim intRead As Integer = 0
        Dim intCount As Integer

        Do
            intCount = dsInflate.Read(bytResult, intRead, intOriginalLength - intRead)
            intRead += intCount
        Loop While intCount > 0 And intRead < intOriginalLength
        dsInflate.Close()

        ReDim Preserve bytResult(intRead - 1)
        arrResult.byteResult = bytResult
        Return arrResult
    End Function

    Private Function funcAdler32(ByVal bytData() As Byte) As Long
        Dim lngA As Long = 1
        Dim lngB As Long = 0

        For Each bytValue As Byte In bytData
            lngA = (lngA + bytValue) Mod 65521
            lngB = (lngB + lngA) Mod 65521
        Next
        Return (lngB << 16) Or lngA
    End Function

End Class
