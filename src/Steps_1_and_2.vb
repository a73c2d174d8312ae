''' <summary>
''' Declares a public class that has no fields, methods or behavior of its own.
''' </summary>
Public Class Steps_1_and_2

End Class
