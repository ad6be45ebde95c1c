''' <summary>
''' A source of a ticket that can be printed
''' </summary>
Public Enum MediaSource
  ''' <summary>
  ''' Stack1 has value 0, so an unset MediaSource defaults to it.
  ''' </summary>
  Stack1
  Stack2
  Stack3
  Front
  External
End Enum
