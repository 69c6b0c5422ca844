''' <summary>
''' Declares an empty public class; instances have only the behavior it inherits.
''' </summary>
Public Class Form4

End Class
