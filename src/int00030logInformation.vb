Partial Public Class int00030logInformation
    Inherits smartScreenBase
End Class
