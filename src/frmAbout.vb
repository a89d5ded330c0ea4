''' <summary>
''' An empty class body that declares no fields, methods or handlers.
''' </summary>
Public Class frmAbout

End Class
