''' <summary>
''' Declares the proButton type, which gets no members or behavior here.
''' </summary>
Public Class proButton

End Class
