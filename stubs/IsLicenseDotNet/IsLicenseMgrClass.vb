' Stand-in for the IsLicenseDotNet licence manager, which can't be had here. It holds only the
' members that Key calls and accepts no key: every key is refused with status 8, a failure bit.
Public Class IsLicenseMgrClass
    Private m_ProductName As String

    Public Sub DefineProduct(ByVal productId As Integer, ByVal productName As String, ByVal majorVersion As Integer, ByVal minorVersion As Integer, ByVal productPassword As String, ByVal productGuid As String)
        m_ProductName = productName
    End Sub

    Public Function ValidateLicense(ByVal key As String) As String
        Return "The key """ & key & """ is not valid for " & m_ProductName & "."
    End Function

    Public Function GetStatus() As Integer
        Return 8
    End Function
End Class
