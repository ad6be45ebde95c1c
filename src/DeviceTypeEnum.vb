''' <summary>
''' Names the supported device kinds; None is the zero default value.
''' </summary>
Enum DeviceTypeEnum
  None
  CoderUnlimited
  Co370TX
  KDDuo
  KeyDetectorGate
  MobileReaderGate
  SD805
End Enum
