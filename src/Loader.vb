''' <summary>
''' Start-up form, which the tests expect to be hidden once Main is shown.
''' </summary>
Public Class Loader

End Class
