Partial Public Class int00020Information
    Inherits smartScreenBase
End Class
