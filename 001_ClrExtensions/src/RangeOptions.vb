''' <summary>
''' Which ends of a range belong to it.
''' </summary>
Public Enum RangeOptions
    ''' <summary>Both the start and the end belong to the range</summary>
    IncludeBoth
    ''' <summary>The start is left out</summary>
    ExcludeStart
    ''' <summary>The end is left out</summary>
    ExcludeEnd
    ''' <summary>Both the start and the end are left out</summary>
    ExcludeBoth
End Enum
