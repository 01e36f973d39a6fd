''' <summary>
''' Declares the r_supervisor class, which adds no members of its own.
''' </summary>
Public Class r_supervisor

End Class
