''' <summary>
''' Открытые дочерние формы
''' </summary>
Module GlobalVariables
    Public frmAuk_ As frmАукционы
    Public frmSqr_ As frmSqrLesn
    Public frmTax_ As frmTaxation
End Module
