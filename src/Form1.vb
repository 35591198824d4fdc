''' <summary>
''' Declares the public class Form1, whose body adds no members or behavior.
''' </summary>
Public Class Form1

End Class
