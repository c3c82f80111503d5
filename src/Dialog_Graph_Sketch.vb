''' <summary>
''' Asks what to print: Graph answers OK, Sketch answers Cancel.
''' </summary>
Public Class Dialog_Graph_Sketch

End Class
