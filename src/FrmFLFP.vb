''' <summary>
''' Reuses the invoice print form with the classified-invoice data source and title.
''' </summary>
Public Class FrmFLFP
    Inherits FrmBZFP

    Public Sub New(ByVal dt As DataTable)
        MyBase.New(dt, "DsPrint_分类发票", "门诊收费分类发票")
    End Sub
End Class
