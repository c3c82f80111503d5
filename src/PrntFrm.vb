''' <summary>
''' A public class with no members, so it holds no state and defines no behavior.
''' </summary>
Public Class PrntFrm

End Class
