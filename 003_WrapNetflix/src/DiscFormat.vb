Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' The formats a disc is shipped in.
''' </summary>
Public Enum DiscFormat
  DVD
  BluRay
End Enum
