''' <summary>
''' Declares the class license, with no members written in this file.
''' </summary>
Public Class license

End Class
