''' <summary>
''' Declares the loading form, which has no members of its own.
''' </summary>
Public Class frmLoading

End Class
