' TEMPORARY: the backup tool's zlib class (issue 13) still to write; this file goes then.
Public Class cls_zLib
    Public Structure struczLibResult
        Public byteResult As Object
    End Structure
    Public Function funcCompByteArray(ByVal bytData() As Byte) As struczLibResult
        Throw New NotImplementedException()
    End Function
    Public Function funcDecompByteArray(ByVal bytData() As Byte, ByVal intOriginalLength As Integer) As struczLibResult
        Throw New NotImplementedException()
    End Function
End Class
