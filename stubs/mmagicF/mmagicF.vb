' Stand-in for the licence library mmagicF, which is not in this repository. It is a licence check
' that always refuses: mfCheckKey never returns -1 (the value its callers take for a valid key) and
' mfWriteCode stores nothing.
Public Class mmagicF

    ''' <summary>Set-up block handed to mfInitial.</summary>
    Public Structure MF_INITIAL
        Public nVersion As Integer
    End Structure

    ''' <summary>Prepares the library; returns 0.</summary>
    Public Shared Function mfInitial(ByRef Input As MF_INITIAL) As Integer
        Return 0
    End Function

    ''' <summary>Checks a licence key. -1 would mean valid; this stand-in refuses every key.</summary>
    Public Shared Function mfCheckKey(ByVal Mode As Integer, ByVal IDkey As Integer, ByVal SubID() As Integer, ByVal Key As String) As Integer
        Return 0
    End Function

    ''' <summary>Would store an accepted key; this stand-in writes nothing and returns 0.</summary>
    Public Shared Function mfWriteCode(ByVal Mode As Integer, ByVal Section As String, ByVal KeyName As String, ByVal Reserved As Integer, ByVal Key As String, ByVal IDkey As Integer, ByVal SubID() As Integer) As Integer
        Return 0
    End Function

End Class
