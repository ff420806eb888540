''' <summary>
''' Declares the class frmdisprogress, which adds no members or behavior of its own.
''' </summary>
Public Class frmdisprogress

End Class
