''' <summary>
''' Declares a class whose body is empty, adding no behavior here.
''' </summary>
Public Class pingStatusForm

End Class
