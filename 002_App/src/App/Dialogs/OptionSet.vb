' Holds four Boolean resize flags for horizontal size, vertical size, child controls and font,
' each True by default.
Namespace App.Dialogs
    Class OptionSet
        Public ResizeControlHorz As Boolean = True
        Public ResizeControlVert As Boolean = True
        Public ResizeChildren As Boolean = True
        Public ResizeFont As Boolean = True

        ''' <summary>
        ''' Leaves all four flags at their default of True.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Sets each flag from the argument in the same position.
        ''' </summary>
        Public Sub New(ByVal bResizeControlHorz As Boolean, ByVal bResizeControlVert As Boolean, ByVal bResizeChildren As Boolean, ByVal bResizeFont As Boolean)
            ResizeControlHorz = bResizeControlHorz
            ResizeControlVert = bResizeControlVert
            ResizeChildren = bResizeChildren
            ResizeFont = bResizeFont
        End Sub
    End Class
End Namespace
