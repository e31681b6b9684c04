''' <summary>
''' The finances window's class, adding no members or event handlers to it.
''' </summary>
Public Class finances

End Class
