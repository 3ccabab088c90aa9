' Ribbon half of the Add-in Express module for an Excel payroll workbook: it registers the add-in
' with COM, exposes the host Excel application, and switches which ribbon tab is shown. The work
' behind each button is not done here. Each click handler calls the workbook macro
' vsExitCurrentSht through Application.Run and passes one string naming the action to perform.
' RibbonActivate shows or hides one of four secondary tabs, and falls back to the main tab
' whenever one is hidden. The ribbon routines catch their own errors and pass them to
' gErrorHandler instead of letting them propagate.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Imports AddinExpress.MSO
Imports System.Runtime.InteropServices.Marshal

Partial Public Class AddinModule

    Inherits AddinExpress.MSO.ADXAddinModule

#Region " COM Registration Methods "
    ''' <summary>
    ''' Creates the designer's container on first use and returns that same instance on later calls,
    ''' so the ribbon components are all added to one container.
    ''' </summary>
    Public Overrides Function GetContainer() As System.ComponentModel.IContainer
        If components Is Nothing Then
            components = New System.ComponentModel.Container
        End If
        Return components
    End Function

    ''' <summary>
    ''' COM registration runs this for type t, and the registration itself is left to Add-in
    ''' Express.
    ''' </summary>
    <System.Runtime.InteropServices.ComRegisterFunctionAttribute()> _
    Public Shared Sub AddinRegister(ByVal t As System.Type)
        ADXAddinModule.ADXRegister(t)
    End Sub

    <System.Runtime.InteropServices.ComUnregisterFunctionAttribute()> _
    Public Shared Sub AddinUnregister(ByVal t As System.Type)
        ADXAddinModule.ADXUnregister(t)
    End Sub

    ''' <summary>
    ''' Adds nothing beyond the base behaviour; it exists only as an override point.
    ''' </summary>
    Public Overrides Sub UninstallControls()
        MyBase.UninstallControls()
    End Sub

#End Region

    Public Sub New()
        MyBase.New()
        ' Visual styles are enabled before InitializeComponent, so any Windows Forms controls
        ' created during initialization use them.
        System.Windows.Forms.Application.EnableVisualStyles()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shadows the base property so callers get the typed module. DirectCast throws if the running
    ''' instance is not an AddinModule.
    ''' </summary>
    Public Shared Shadows ReadOnly Property CurrentInstance() As AddinModule
        Get
            Return DirectCast(ADXAddinModule.CurrentInstance, AddinModule)
        End Get
    End Property

    ''' <summary>
    ''' The host is cast to Excel's application interface; CType throws if the add-in is loaded into
    ''' a different host.
    ''' </summary>
    Public ReadOnly Property ExcelApp() As Excel._Application
        Get
            Return CType(Me.HostApplication, Excel._Application)
        End Get
    End Property


    Public Sub AdxMainRibbonShow()
        ' Any error jumps to the label below. On Error GoTo 0 restores default handling before the
        ' normal exit.
        On Error GoTo AdxMainRibbonShow_Error

        AdxRibbonPayrollMain.Visible = True
        AdxRibbonPayrollMain.Activate()

        On Error GoTo 0
        Exit Sub

AdxMainRibbonShow_Error:
        ' Reports the error number and description together with two identifying strings. The
        ' error is not re-raised, so callers see a normal return.
        gErrorHandler(Err.Number, Err.Description, "GalnoTo", "AdxMainRibbonShow")

    End Sub

    Public Sub AdxMainRibbonHide()
        On Error GoTo AdxMainRibbonHide_Error
        AdxRibbonPayrollMain.Visible = False
        ' The tab is hidden before it is disposed.
        AdxRibbonPayrollMain.Dispose()

        On Error GoTo 0
        Exit Sub

AdxMainRibbonHide_Error:
        gErrorHandler(Err.Number, Err.Description, "GalnoTo", "AdxMainRibbonHide")

    End Sub

Public Sub RibbonActivate(aRibbonName As String, aVisible As Boolean)
    On Error GoTo RibbonActivate_Error

    ' For example, RibbonActivate("EmployeeIndex", True) shows and activates that tab and leaves
    ' the main tab's visibility unchanged. RibbonActivate("EmployeeIndex", False) hides it, then
    ' makes the main tab visible and active.
    Select Case aRibbonName
        Case "CoIndex"
            AdxRibbonCoIndex.Visible = aVisible
            If aVisible = True Then
                AdxRibbonCoIndex.Activate()
            Else
                AdxMainRibbonShow()
            End If

        Case "EmployeeIndex"
            AdxRibbonEmployeeIndex.Visible = aVisible
            If aVisible = True Then
                AdxRibbonEmployeeIndex.Activate()
            Else
                AdxMainRibbonShow()
            End If

        Case "EmployeeSetup"
            AdxRibbonTabEmployeeSetup.Visible = aVisible
            If aVisible = True Then
                AdxRibbonTabEmployeeSetup.Activate()
            Else
                AdxMainRibbonShow()
            End If

        Case "EmployeePayslip"
            AdxRibbonPayslip.Visible = aVisible
            If aVisible = True Then
                AdxRibbonPayslip.Activate()
            Else
                AdxMainRibbonShow()
            End If

        ' An empty name does nothing, and so does any name that matches no case.
        Case ""

    End Select

    On Error GoTo 0
    Exit Sub

RibbonActivate_Error:
    ' Errors from this method are reported under the label "RibbonsActivate", not under the
    ' method's own name.
    gErrorHandler(Err.Number, Err.Description, "GalnoTo", "RibbonsActivate")


End Sub


    Public Sub RibbonsDeActivate()

    On Error GoTo RibbonsDeactivate_Error

    ' Disposes the four secondary tabs and then the main tab. An error partway through jumps to
    ' the handler without resuming, so the tabs after it stay undisposed.
    AdxRibbonCoIndex.Dispose()
    AdxRibbonEmployeeIndex.Dispose()
    AdxRibbonTabEmployeeSetup.Dispose()
    AdxRibbonPayslip.Dispose()
    AdxRibbonPayrollMain.Dispose()

    On Error GoTo 0
    Exit Sub

RibbonsDeactivate_Error:
    gErrorHandler(Err.Number, Err.Description, "GalnoTo", "RibbonsDeactivate")

End Sub


    Private Sub AdxRibbonButtonCoOpen_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonCoOpen.OnClick

        ' Each handler passes its action name as the single argument to vsExitCurrentSht in the
        ' open workbook. These handlers have no error handling of their own, so a failure inside
        ' Run leaves the handler as an exception.
        ExcelApp.Run("vsExitCurrentSht", "CoIndex")


    End Sub


    Private Sub AdxRibbonButtonCoRecent_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonCoRecent.OnClick

        ' Passes "ciShowRecentlist" rather than a name matching the button; the macro has to
        ' recognise this exact string.
        ExcelApp.Run("vsExitCurrentSht", "ciShowRecentlist")

    End Sub

    Private Sub AdxRibbonButtonCoPeriodEnd_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonCoPeriodEnd.OnClick

        ExcelApp.Run("vsExitCurrentSht", "PeriodEnd")

    End Sub


    Private Sub AdxRibbonButtonCoBackup_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonCoBackup.OnClick

        ExcelApp.Run("vsExitCurrentSht", "Backup")

    End Sub

    Private Sub AdxRibbonButtonCoExit_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonCoExit.OnClick

        ExcelApp.Run("vsExitCurrentSht", "ExitProg")

    End Sub

    Private Sub AdxRibbonButtonEditPayslip_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonEditPayslip.OnClick

        ' The edit group follows the same pattern: one action string per button, with no ribbon
        ' switching done here.
        ExcelApp.Run("vsExitCurrentSht", "EditPayslip")
    End Sub

    Private Sub AdxRibbonButtonEditEntries_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonEditEntries.OnClick

        ExcelApp.Run("vsExitCurrentSht", "EditEntries")
    End Sub

    Private Sub AdxRibbonButtonEditCo_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonEditCo.OnClick

        ExcelApp.Run("vsExitCurrentSht", "CoSetup")
    End Sub

    Private Sub AdxRibbonButtonEditEmployee_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonEditEmployee.OnClick

        ExcelApp.Run("vsExitCurrentSht", "EditEmployee")
    End Sub

    ''' <summary>
    ''' The handler name carries the spelling of its control field, AdxRibbonButtonPrintPaylsip. The
    ''' string sent to the macro is "PrintPayslip".
    ''' </summary>
    Private Sub AdxRibbonButtonPrintPaylsip_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonPrintPaylsip.OnClick

        ExcelApp.Run("vsExitCurrentSht", "PrintPayslip")
    End Sub

    Private Sub AdxRibbonButtonPrintReports_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonPrintReports.OnClick
        ExcelApp.Run("vsExitCurrentSht", "PrintReports")
    End Sub

    Private Sub AdxRibbonButtonPrintTransactions_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonPrintTransactions.OnClick
        ExcelApp.Run("vsExitCurrentSht", "PrintTransactions")
    End Sub

    ''' <summary>
    ''' The button name and the action string differ here: "PeriodPack" in the button,
    ''' "PrintPeriodPack" in the action.
    ''' </summary>
    Private Sub AdxRibbonButtonPeriodPack_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonPeriodPack.OnClick
        ExcelApp.Run("vsExitCurrentSht", "PrintPeriodPack")
    End Sub


    Private Sub AdxRibbonButtonStoredReport_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonStoredReport.OnClick

        ExcelApp.Run("vsExitCurrentSht", "StoredReports")
    End Sub

    Private Sub AdxRibbonButtonUIF_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonUIF.OnClick


        ' Like every other button, UIF only forwards its action string.
        ExcelApp.Run("vsExitCurrentSht", "UIF")

    End Sub

    Private Sub AdxRibbonButtonIRP5_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonIRP5.OnClick

        ExcelApp.Run("vsExitCurrentSht", "IRP5")


    End Sub

    ''' <summary>
    ''' The license, help, about and tutorial buttons forward their action strings in the same way.
    ''' Any window they open comes from the macro, not from this module.
    ''' </summary>
    Private Sub AdxRibbonButtonShowLicense_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonShowLicense.OnClick
        ExcelApp.Run("vsExitCurrentSht", "ShowLicense")
    End Sub

    Private Sub AdxRibbonButtonShowHelp_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonShowHelp.OnClick

        ExcelApp.Run("vsExitCurrentSht", "ShowHelp")

    End Sub

    Private Sub AdxRibbonButtonShowAbout_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonShowAbout.OnClick
        ExcelApp.Run("vsExitCurrentSht", "ShowAbout")
    End Sub

    Private Sub AdxRibbonButtonShowTutorials_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButtonShowTutorials.OnClick
        ExcelApp.Run("vsExitCurrentSht", "ShowTutorials")
    End Sub


End Class
