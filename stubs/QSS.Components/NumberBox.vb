' Stand-in for the QSS NumberBox, which can't be had here: a TextBox that takes only digits, and
' one decimal separator where AllowDecimalSeparator is True. Value reads and writes Text.
Public Class NumberBox
    Inherits System.Windows.Forms.TextBox

    Private m_AllowDecimalSeparator As Boolean

    Public Property AllowDecimalSeparator() As Boolean
        Get
            Return m_AllowDecimalSeparator
        End Get
        Set(ByVal Value As Boolean)
            m_AllowDecimalSeparator = Value
        End Set
    End Property

    Public Property Value() As Decimal
        Get
            Dim result As Decimal
            Decimal.TryParse(Text, result)
            Return result
        End Get
        Set(ByVal Value As Decimal)
            Text = Value.ToString()
        End Set
    End Property

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim separator As String = System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        If Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) Then
        ElseIf m_AllowDecimalSeparator AndAlso e.KeyChar.ToString() = separator AndAlso Not Text.Contains(separator) Then
        Else
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub
End Class
