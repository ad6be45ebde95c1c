''' <summary>
''' Contract for objects that read a barcode and return it as a String.
''' </summary>
Public Interface IBarcodeReader
  Function ReadBarcode() As String
End Interface
