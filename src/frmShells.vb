Public Class frmSqrLesn
    Inherits Form
End Class
Public Class frmИмпорт
    Inherits Form
End Class
Public Class frmОбъектЛУ
    Inherits Form
    Public modeЛУ, cdЛесничества, cdUhLesn, LesUc As String
    Public PrUcLes As Boolean
    Public Dat_1, Dat_2 As Date
    Public parent1_ As frmTaxation
End Class
Public Class frmВводТаксации
    Inherits Form
    Public cdLes_, cdUcLes_, LesUc_ As String
    Public PrLesUc As Boolean
End Class
