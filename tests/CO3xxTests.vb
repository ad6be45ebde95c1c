Imports Xunit

Public Class CO3xxTests
  <Fact>
  Public Sub UnsetEnumsTakeTheirZeroValue()
    Dim source As MediaSource
    Dim device As DeviceTypeEnum
    Assert.Equal(MediaSource.Stack1, source)
    Assert.Equal(DeviceTypeEnum.None, device)
  End Sub
End Class
