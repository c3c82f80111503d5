''' <summary>
''' Borderless splash window that stands while Form1 fades in and out.
''' </summary>
Public Class About

End Class
