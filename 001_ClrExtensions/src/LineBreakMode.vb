''' <summary>
''' The line break conventions: Windows CR LF, Macintosh CR, Unix LF.
''' </summary>
Public Enum LineBreakMode
    Windows
    Macintosh
    Unix
End Enum
