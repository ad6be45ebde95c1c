''' <summary>
''' Checks that unset enum variables hold their zero-valued member, and that changing AdminMode
''' calls RefreshAdminMode on listed objects only when the value differs.
''' </summary>
Public Class CO3xxTests
  Implements IAdminMode

  Private _refreshes As Integer

  Private Sub RefreshAdminMode() Implements IAdminMode.RefreshAdminMode
    _refreshes += 1
  End Sub

  <Fact>
  Public Sub UnsetEnumsTakeTheirZeroValue()
    Dim source As MediaSource
    Dim device As DeviceTypeEnum
    Assert.Equal(MediaSource.Stack1, source)
    Assert.Equal(DeviceTypeEnum.None, device)
  End Sub

  <Fact>
  Public Sub AdminModeRefreshesListedObjectsOnChangeOnly()
    AdminModeObjects.Add(Me)
    AdminMode = True
    AdminMode = True
    AdminMode = False
    AdminModeObjects.Remove(Me)
    ' Two refreshes, since the repeated True is skipped; this needs AdminMode to start False.
    Assert.Equal(2, _refreshes)
  End Sub
End Class
