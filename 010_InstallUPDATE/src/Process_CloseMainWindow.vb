Module Module_Process

  ''' <summary>
  ''' Closes the main window of every running process of the given name, so its files can be
  ''' replaced.
  ''' </summary>
  Public Sub Process_CloseMainWindow(ByVal pName As String)
    For Each p As Process In Process.GetProcessesByName(pName)
      p.CloseMainWindow()
    Next
  End Sub

End Module
