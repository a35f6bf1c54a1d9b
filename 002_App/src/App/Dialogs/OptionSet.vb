Namespace App.Dialogs
    Class OptionSet
        Public FirstOption As Boolean = True
        Public SecondOption As Boolean = True
        Public ThirdOption As Boolean = True
        Public FourthOption As Boolean = True

        ''' <summary>
        ''' Keeps all four options on.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Field initializers run before this body, so these arguments replace the True defaults.
        ''' </summary>
        Public Sub New(ByVal firstValue As Boolean, ByVal secondValue As Boolean, ByVal thirdValue As Boolean, ByVal fourthValue As Boolean)
            FirstOption = firstValue
            SecondOption = secondValue
            ThirdOption = thirdValue
            FourthOption = fourthValue
        End Sub
    End Class
End Namespace
