' Holds two public string arrays, declared but not allocated here, so both start as Nothing.
Partial Public Class CodeMapping
    Public JIStoUnicode() As String
    Public ARIBgaiji() As String
End Class
