Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' The sizes of box art a title offers.
''' </summary>
Public Enum BoxArtSize
  Small
  Medium
  Large
End Enum
