''' <summary>
''' Declares no members; the tests find an open instance of it by type.
''' </summary>
Public Class Instructions

End Class
