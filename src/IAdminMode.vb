''' <summary>
''' Implement this interface when an object needs to be notified of admin mode state changes.
''' </summary>
Friend Interface IAdminMode
  ''' <summary>
  ''' This function will be called, after the value of the application's AdminMode property has changed.
  ''' </summary>
  Sub RefreshAdminMode()
End Interface
