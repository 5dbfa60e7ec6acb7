Public Class ProtocolHelpDia
End Class
