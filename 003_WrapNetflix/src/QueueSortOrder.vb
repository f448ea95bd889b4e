Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' The orders a queue can be listed in.
''' </summary>
Public Enum QueueSortOrder
  DateAdded
  AlphabeticalOrder
  Sequence
End Enum
