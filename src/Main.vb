Namespace WinPhone
    ''' <summary>
    ''' Declared empty here; the test expects startup to create it as the main form with a
    ''' background image.
    ''' </summary>
    Public Class Main

    End Class
End Namespace
