''' <summary>
''' Declares a public class that has no fields, methods or behavior.
''' </summary>
Public Class PBNfinder2021

End Class
