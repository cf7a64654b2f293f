''' <summary>
''' Declares the public class about, whose body here is empty.
''' </summary>
Public Class about

End Class
