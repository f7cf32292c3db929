''' <summary>
''' Window class with no code of its own; reverse fusion tests expect it hidden afterwards.
''' </summary>
Public Class formProcessing

End Class
