''' <summary>
''' Holds the application's own state.
''' </summary>
Friend Module Application
  Private _adminMode As Boolean

  ''' <summary>
  ''' The objects whose RefreshAdminMode is called after AdminMode has changed.
  ''' </summary>
  Friend ReadOnly AdminModeObjects As New List(Of IAdminMode)

  Friend Property AdminMode As Boolean
    Get
      Return _adminMode
    End Get
    Set(value As Boolean)
      If value = _adminMode Then Return
      _adminMode = value
      For Each item In AdminModeObjects
        item.RefreshAdminMode()
      Next
    End Set
  End Property
End Module
