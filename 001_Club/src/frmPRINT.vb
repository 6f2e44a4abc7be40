''' <summary>
''' A class whose body is empty: it declares no fields, methods or event handlers.
''' </summary>
Public Class frmPRINT

End Class
