Imports Microsoft.Reporting.WinForms
''' <summary>
''' Has its own viewer and dsPrint fields, separate from FrmPrintPBB's.
''' </summary>
Public Class FrmPrintPBB_A5
    
End Class
