' Declares the Add-in Express module for an Office COM add-in and holds the ribbon controls that
' make up its interface. The GUID and ProgId attributes fix the identity COM uses to create the
' module. The fields describe five ribbon tabs, with groups and buttons, plus two image lists and
' a component container. Every control field is declared WithEvents, so methods of this class can
' bind to control events with Handles clauses written against these field names. The Imports line
' brings ADXAddinModule and the ribbon types into scope.
Imports AddinExpress.MSO

<System.Runtime.InteropServices.Guid("16C4FD68-AA0B-4A10-9BE5-632E7A29658D")>
<System.Runtime.InteropServices.ProgId("GalnoTo.AddinModule")>
Partial Public Class AddinModule
    Inherits ADXAddinModule

    ''' <summary>
    ''' Workbook file name kept as a private constant, so only members of this class can read it;
    ''' the .xls extension is the legacy binary Excel format.
    ''' </summary>
    Private Const pThisWbName As String = "GalrovikPayX.xls"

#Region "Add-in Express Automatic Code"

    ''' <summary>
    ''' Top-level ribbon tab; four more ADXRibbonTab fields follow below. Renaming any of these
    ''' WithEvents fields breaks every Handles clause that refers to it by name.
    ''' </summary>
    Friend WithEvents AdxRibbonPayrollMain As ADXRibbonTab
    Friend WithEvents AdxRibbonGroupCompany As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonCoOpen As ADXRibbonButton
    Friend WithEvents AdxRibbonGroupInformation As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonShowLicense As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCoRecent As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCoPeriodEnd As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCoBackup As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCoExit As ADXRibbonButton
    Friend WithEvents AdxRibbonGroupEdit As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonEditCo As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonEditEmployee As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonEditPayslip As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonEditEntries As ADXRibbonButton
    Friend WithEvents AdxRibbonGroupPrint As ADXRibbonGroup
    ''' <summary>
    ''' Handles clauses and designer code must use this field name exactly as spelled here.
    ''' </summary>
    Friend WithEvents AdxRibbonButtonPrintPaylsip As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPrintReports As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPrintTransactions As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPeriodPack As ADXRibbonButton
    Friend WithEvents AdxRibbonGroupReporting As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonStoredReport As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonUIF As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonIRP5 As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonShowHelp As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonShowAbout As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonShowTutorials As ADXRibbonButton
    ''' <summary>
    ''' The same WithEvents pattern repeats for each later tab, its groups and its buttons.
    ''' </summary>
    Friend WithEvents AdxRibbonCoIndex As ADXRibbonTab
    Friend WithEvents AdxRibbonEmployeeIndex As ADXRibbonTab
    ''' <summary>
    ''' Image list holding icons for ribbon controls; which controls draw from it is set where the
    ''' list is assigned, not by this declaration.
    ''' </summary>
    Friend WithEvents ImageListMain As System.Windows.Forms.ImageList
    Friend WithEvents AdxRibbonGroupCoIndex As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonCosetupOpen As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCoSetupAdd As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCoSetupRebuildIndex As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCosetupChgDir As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCosetupDelete As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonCosetupExit As ADXRibbonButton
    Friend WithEvents AdxRibbonGroupEmployeeIndex As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonEmpIndDelete As ADXRibbonButton
    ''' <summary>
    ''' Second image list, kept separate from ImageListMain; the two lists share no state.
    ''' </summary>
    Friend WithEvents ImageListEmployee As System.Windows.Forms.ImageList
    Friend WithEvents AdxRibbonButtonEmpIndAdd As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonEmpIndSort As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonEmpIndSearch As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonEmpIndSelect As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonEmpIndExit As ADXRibbonButton
    Friend WithEvents AdxRibbonTabEmployeeSetup As ADXRibbonTab
    Friend WithEvents AdxRibbonGroupEmployeeSetup As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonESPrev As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonESNext As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonESIndex As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonESAdd As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonESSave As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonESExit As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonESPayslip As ADXRibbonButton
    Friend WithEvents AdxRibbonPayslip As ADXRibbonTab
    Friend WithEvents AdxRibbonGroupPSEmployee As ADXRibbonGroup
    Friend WithEvents AdxRibbonButtonPSTerminate As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSUIF As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSOptions As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSPrev As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSNext As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSIndex As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSSetup As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSPrint As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSYtd As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSPeriod As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSDefault As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSSave As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSAll As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSExit As ADXRibbonButton
    Friend WithEvents AdxRibbonButtonPSHelp As ADXRibbonButton
    Friend WithEvents AdxRibbonGroupNavigate As ADXRibbonGroup
    Friend WithEvents AdxRibbonGroupPSPeriod As ADXRibbonGroup
    Friend WithEvents AdxRibbonGroupPSFile As ADXRibbonGroup
    ''' <summary>
    ''' Container in the Windows Forms designer pattern; components added to it are disposed
    ''' together when the container is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#End Region
End Class
