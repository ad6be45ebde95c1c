''' <summary>
''' The settings object that IDevicePrinter.ApplySettings applies to a printer.
''' </summary>
Public Class CoderSettings
End Class
