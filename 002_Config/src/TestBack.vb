''' <summary>
''' Declares a public class with no members, so its instances carry no state.
''' </summary>
Public Class TestBack
End Class
