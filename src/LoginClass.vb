''' <summary>
''' Declares a public class with no members, so it carries no state or behavior.
''' </summary>
Public Class LoginClass

End Class
