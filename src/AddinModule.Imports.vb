Imports AddinExpress.MSO
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Partial Public Class AddinModule
    Inherits ADXAddinModule

End Class
