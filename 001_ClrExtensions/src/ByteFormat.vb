''' <summary>
''' How ByteExtension.ToString writes each byte.
''' </summary>
Public Enum ByteFormat
    ''' <summary>Eight binary digits, e.g. 00001010</summary>
    Bits
    ''' <summary>Two hexadecimal digits in upper case, e.g. 0A</summary>
    UpperCaseHex
    ''' <summary>Two hexadecimal digits in lower case, e.g. 0a</summary>
    LowerCaseHex
End Enum
