''' <summary>
''' Holds the one configuration that the main window and every key control edit.
''' </summary>
Public Module Common
    Public FormatABG As CFormatAB
End Module
