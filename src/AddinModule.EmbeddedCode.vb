Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits ADXAddinModule

#Region "Embedded Code"
#End Region

End Class
