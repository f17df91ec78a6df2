' Extends FRM__CHIL with public fields for a CLEVEPEVE object, a DataSet and CLE__CLDP parameters.
Partial Public Class FRMVEPEVE
    Inherits FRM__CHIL
    Public oClePeve As CLEVEPEVE
    Public dsPeve As System.Data.DataSet
    Public oCallParams As CLE__CLDP
    Private components As System.ComponentModel.IContainer
    Friend WithEvents NtsBarManager1 As SytaVan.NTSBarManager
End Class
