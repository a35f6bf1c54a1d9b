Namespace App.Dialogs
  ''' <summary>
  ''' Stand-in for the library's hidden string table. The table itself is not part of this source,
  ''' and its text is not decoded or replaced here: each id comes back as its own number in text.
  ''' Behaviour that needs the real text is listed in README.md.
  ''' </summary>
  Friend NotInheritable Class ResourceStrings
    Friend Shared Function GetString(ByVal id As Integer) As String
      Return id.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
  End Class
End Namespace
