' Stand-in for Excel, not on this machine.
Namespace Global.Microsoft.Office.Interop.Excel
    Public Interface [Global]
    End Interface
    Public Class GlobalClass
        Implements [Global]
    End Class
End Namespace
