''' <summary>
''' Declares an empty public class with no fields, methods or state.
''' </summary>
Public Class FormDesignBackups

End Class
