''' <summary>
''' Empty class; the FastMaze module creates one instance named frmend.
''' </summary>
Public Class EndDemo

End Class
