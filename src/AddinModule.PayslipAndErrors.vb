' Connects ribbon buttons to VBA macros and provides a shared error dialog. Each click handler
' ignores its arguments and passes one fixed macro name to ExcelApp.Run, so the work itself runs
' inside Excel and the macro must already be loaded there. gErrorHandler does not depend on the
' handlers: it only formats the values it is given and shows them in a modal box.
Imports System
Imports Microsoft.Office.Interop
Imports AddinExpress.MSO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Private Sub AdxRibbonButtonPSOptions_OnClick( _
        ByVal sender As System.Object, _
        ByVal control As AddinExpress.MSO.IRibbonControl, _
        ByVal pressed As Boolean) _
        Handles AdxRibbonButtonPSOptions.OnClick

        ' Run looks the name up among the macros in open workbooks and add-ins; if Excel cannot
        ' find it, the call raises a COM exception back into this handler.
        ExcelApp.Run("ssShowOptions")
    End Sub

    Private Sub AdxRibbonButtonPSPrint_OnClick( _
        ByVal sender As System.Object, _
        ByVal control As AddinExpress.MSO.IRibbonControl, _
        ByVal pressed As Boolean) _
        Handles AdxRibbonButtonPSPrint.OnClick

        ' The macro name is passed exactly as written, so it must keep the same spelling as the
        ' macro it targets.
        ExcelApp.Run("ssCmdPrintSingePayslip")
    End Sub

    Private Sub AdxRibbonButtonPSAll_OnClick( _
        ByVal sender As System.Object, _
        ByVal control As AddinExpress.MSO.IRibbonControl, _
        ByVal pressed As Boolean) _
        Handles AdxRibbonButtonPSAll.OnClick

        ExcelApp.Run("SSRowsShowAll")
    End Sub

    Private Sub AdxRibbonButtonPSExit_OnClick( _
        ByVal sender As System.Object, _
        ByVal control As AddinExpress.MSO.IRibbonControl, _
        ByVal pressed As Boolean) _
        Handles AdxRibbonButtonPSExit.OnClick

        ExcelApp.Run("SScmdExit")
    End Sub

    Private Sub AdxRibbonButtonPSSetup_OnClick( _
        ByVal sender As System.Object, _
        ByVal control As AddinExpress.MSO.IRibbonControl, _
        ByVal pressed As Boolean) _
        Handles AdxRibbonButtonPSSetup.OnClick

        ExcelApp.Run("ssCmdSwitchToEmpSetup")
    End Sub

    Private Sub AdxRibbonButtonPSYtd_OnClick( _
        ByVal sender As System.Object, _
        ByVal control As AddinExpress.MSO.IRibbonControl, _
        ByVal pressed As Boolean) _
        Handles AdxRibbonButtonPSYtd.OnClick

        ExcelApp.Run("SScmdYTDInfo")
    End Sub

    Private Sub AdxRibbonButtonPSPeriod_OnClick( _
        ByVal sender As System.Object, _
        ByVal control As AddinExpress.MSO.IRibbonControl, _
        ByVal pressed As Boolean) _
        Handles AdxRibbonButtonPSPeriod.OnClick

        ExcelApp.Run("SScmdMonthInfo")
    End Sub

    Private Sub AdxRibbonButtonPSDefault_OnClick( _
         ByVal sender As System.Object, _
         ByVal control As AddinExpress.MSO.IRibbonControl, _
         ByVal pressed As Boolean) _
         Handles AdxRibbonButtonPSDefault.OnClick

        ExcelApp.Run("SScmdDefaultInfo")
    End Sub

    Private Sub AdxRibbonButtonPSSave_OnClick( _
         ByVal sender As System.Object, _
         ByVal control As AddinExpress.MSO.IRibbonControl, _
         ByVal pressed As Boolean) _
         Handles AdxRibbonButtonPSSave.OnClick

        ExcelApp.Run("SScmdUpdate")
    End Sub

    Private Sub AdxRibbonButtonPSHelp_OnClick( _
                ByVal sender As System.Object, _
                ByVal control As AddinExpress.MSO.IRibbonControl, _
                ByVal pressed As Boolean) _
                Handles AdxRibbonButtonPSHelp.OnClick

    End Sub
    ''' <summary>
    ''' Public, so other code can report a failure by its number, description, and the module and
    ''' procedure where it happened; it returns only after the user closes the dialog.
    ''' </summary>
    Public Sub gErrorHandler(ByVal aErrNumber As Long, ByVal aErrDesc As String, ByVal aModuleSource As String, ByVal aProcedureSource As String)
        Dim mMsg As String

        mMsg = "An error has occurred in the application."
        ' Each part goes on its own line, and the & concatenation turns the Long number into text.
        mMsg = mMsg & vbNewLine & "Error number: " & aErrNumber
        mMsg = mMsg & vbNewLine & "Error description: " & aErrDesc
        mMsg = mMsg & vbNewLine & "Module source: " & aModuleSource
        mMsg = mMsg & vbNewLine & "Procedure source: " & aProcedureSource

        ' vbCritical shows the stop icon with a single OK button, and MsgBox blocks until the user
        ' dismisses it.
        MsgBox(mMsg, vbCritical, "Galrovik Payroll")
    End Sub

End Class
