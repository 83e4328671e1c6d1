''' <summary>
''' A plain form; the main window only closes it together with the extra indicator.
''' </summary>
Public Class FrmInfoTip
    Inherits System.Windows.Forms.Form
End Class
