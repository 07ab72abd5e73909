''' <summary>
''' Empty class with no members or handlers; it only declares the form type.
''' </summary>
Public Class FormConnecting

End Class
