' Hashes a string's UTF-16 code units with 32-bit FNV-1a.
Namespace Ax65
Friend NotInheritable Class Fnv1aHash

    ' FNV-1a hash constants
    Private Const FnvOffsetBasis As UInteger = 2166136261UI
    Private Const FnvPrime As UInteger = 16777619UI

    ' FNV-1a hash algorithm
    Friend Shared Function ComputeHash(ByVal text As String) As UInteger
        Dim hash As UInteger = FnvOffsetBasis
        ' Nothing or an empty string skips the loop and returns the offset basis unchanged.
        If text IsNot Nothing Then
            For i As Integer = 0 To text.Length - 1
                ' XOR before multiply is the FNV-1a order; AscW feeds each whole 16-bit code unit,
                ' not bytes.
                hash = (CUInt(AscW(text(i))) Xor hash) * FnvPrime
            Next i
        End If
        Return hash
    End Function

End Class
End Namespace
