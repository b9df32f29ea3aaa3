''' <summary>
''' Declares public class UserControl1 with an empty class body.
''' </summary>
Public Class UserControl1

End Class
