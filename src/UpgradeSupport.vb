''' <summary>
''' Holds one Excel interop Global object that all code in the assembly shares through this module.
''' </summary>
Module UpgradeSupport
    Friend ExcelGlobal_definst As Microsoft.Office.Interop.Excel.Global = New Microsoft.Office.Interop.Excel.GlobalClass
End Module
