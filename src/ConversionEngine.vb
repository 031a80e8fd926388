''' <summary>
''' The dialog that the main form shows modally when it is first shown.
''' </summary>
Public Class ConversionEngine
    Inherits Form
End Class
