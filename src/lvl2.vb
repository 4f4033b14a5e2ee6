''' <summary>
''' Declares an empty public class with no fields, methods or behavior.
''' </summary>
Public Class lvl2

End Class
