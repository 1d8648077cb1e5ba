''' <summary>
''' The order-by-table screen that Check_Close_Form still names; no code opens it.
''' </summary>
Public Class fm_01_001_OrderData
    Inherits System.Windows.Forms.Form
End Class
