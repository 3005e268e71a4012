''' <summary>
''' Declares a public class with no members, holding no state or behavior.
''' </summary>
Public Class RprIsEmri

End Class
