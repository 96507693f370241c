Namespace MiriZa
''' <summary>
''' Layout is set in the designer part: a borderless 1920x1080 form with 72-point text.
''' </summary>
Public Class finishStep02

End Class
End Namespace
