Imports App.Dialogs

Namespace Brarevia.NetResize
  ''' <summary>
  ''' The component's licence check. No licence key exists for this build, so every hosted form
  ''' that is shown brings up the unlicensed notice.
  ''' </summary>
  Friend NotInheritable Class License
    Friend Shared Sub OnFocused()
      Dim notice As New AboutBox
      notice.Show()
    End Sub
  End Class
End Namespace
