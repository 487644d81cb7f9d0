''' <summary>
''' The Email Support window. Its CyteVelEmail control sends the message to support through the
''' SMTP server on this machine.
''' </summary>
Public Class Contact

End Class
