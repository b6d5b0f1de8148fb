''' <summary>
''' Declares the frmWINTECH class, which defines no members or behavior here.
''' </summary>
Public Class frmWINTECH

End Class
