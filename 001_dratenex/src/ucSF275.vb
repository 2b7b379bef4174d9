''' <summary>
''' Declares the public class ucSF275; this declaration adds no members or behavior.
''' </summary>
Public Class ucSF275

End Class
