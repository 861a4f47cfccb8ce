Public Class frmSqrLesn
    Inherits Form
End Class
Public Class frmИмпорт
    Inherits Form
End Class
