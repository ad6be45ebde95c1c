Imports GBasicCS

''' <summary>
''' Implemented by classes that act as devices that print something
''' </summary>
Public Interface IDevicePrinter
  ''' <summary>
  ''' Starts a ticket taken from the given source; the Draw calls place content on it until
  ''' EndPrintTicket.
  ''' </summary>
  Sub BeginPrintTicket(source As MediaSource)
  Sub EndPrintTicket()

  Sub DrawText(text As String, location As PointF, pparam As PrintTextParam)
  Sub DrawBarcode(data As String, location As PointF, rotation As Integer, height As Single)

  ''' <summary>
  ''' Applies the settings from the settings object to the printer
  ''' </summary>
  Sub ApplySettings(settings As CoderSettings)
End Interface
