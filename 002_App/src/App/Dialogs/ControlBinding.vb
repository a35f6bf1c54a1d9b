Namespace App.Dialogs
  ''' <summary>
  ''' One item of a host's Shapes collection, with the left, top, width and height it had when it
  ''' was recorded (the same field names TextBoxAutoResizer uses for a control).
  ''' </summary>
  Friend Class ControlBinding
    Friend Target As Object
    Friend _targetObject As Object
    Friend _originalLeft As Integer
    Friend _originalTop As Integer
    Friend _originalWidth As Integer
    Friend _originalHeight As Integer
  End Class
End Namespace
