''' <summary>
''' Прежнее имя списка изученности (кнопка "Аукционы" скрыта)
''' </summary>
Public Class frmАукционы
    Inherits frmTaxation
End Class
