Public Class frmИмпорт
    Inherits Form
End Class
