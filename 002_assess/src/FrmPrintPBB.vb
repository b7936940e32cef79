Imports Microsoft.Reporting.WinForms
''' <summary>
''' The viewer, binding source and dsPrint are declared in this class's designer part.
''' </summary>
Public Class FrmPrintPBB
    
End Class
