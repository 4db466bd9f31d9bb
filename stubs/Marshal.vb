' Stand-in for the COM side of Outlook: Marshal.ReleaseComObject, which under Mono throws for any
' object that is not a real COM object. VB finds this module in the global namespace before the
' imported System.Runtime.InteropServices.Marshal, so the program's calls come here unchanged.
Public Module Marshal
    ''' <summary>0 for the Outlook stand-in's own objects, which hold no COM reference.</summary>
    Public Function ReleaseComObject(o As Object) As Integer
        If o.GetType().Namespace = GetType(Microsoft.Office.Interop.Outlook.Application).Namespace Then Return 0
        Return System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
    End Function
End Module
