' Stand-in for the vendor's licence verification, which can't be had here: it refuses every key.
Module LicenceVerifier

    ' ライセンス認証（常に拒否）
    Public Function Verify(ByVal softwareID As Integer, ByVal userID As String, ByVal userKey As String) As Boolean
        Return False
    End Function

End Module
