' Stand-in for DorbeRix's Class_Encrypt_Decrypt, which is missing. Main_Hoadon's Load hands it the hidden server
' strings; by the owner's rule none is decoded: Decrypt gives an empty string, so Load goes on, and the servers come
' from the settings in CONFIG.INI [CONECTDATA].
Public Class Class_Encrypt_Decrypt

    Public Function Decrypt(ByVal Text As String) As String
        Return ""
    End Function

End Class
