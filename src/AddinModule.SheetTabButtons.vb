' Ribbon button clicks are routed to workbook macros. Each Handles clause binds one ribbon
' control's OnClick event to a handler, and that handler passes a fixed macro name to
' ExcelApp.Run. The handlers keep no state, ignore sender, control and pressed, and discard any
' value the macro returns, so all real behaviour lives in the macros. Handles requires each named
' control to be a WithEvents field of this class, so the compiler catches a missing control but
' never a misspelt or renamed macro, because macros are found by string name only at click time.
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' No workbook or sheet state is checked here before the macro is called, so whatever is active
    ''' when the button is clicked is what the macro sees.
    ''' </summary>
    Private Sub AdxRibbonButtonPSIndex_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonPSIndex.OnClick
        ExcelApp.Run("SScmdEdit")
    End Sub

    Private Sub AdxRibbonButtonCosetupOpen_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonCosetupOpen.OnClick
        ExcelApp.Run("ciSelectCo4Open")
    End Sub

    Private Sub AdxRibbonButtonCoSetupAdd_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonCoSetupAdd.OnClick
        ExcelApp.Run("ciNewDataFile")
    End Sub

    Private Sub AdxRibbonButtonCoSetupRebuildIndex_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonCoSetupRebuildIndex.OnClick
        ExcelApp.Run("ciRebuildIndex")
    End Sub

    Private Sub AdxRibbonButtonCosetupChgDir_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonCosetupChgDir.OnClick
        ExcelApp.Run("ciChgDataDir")
    End Sub

    ''' <summary>
    ''' The handler calls the macro straight away, so any confirmation before deleting must come
    ''' from the macro itself.
    ''' </summary>
    Private Sub AdxRibbonButtonCosetupDelete_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonCosetupDelete.OnClick
        ExcelApp.Run("ciSelectCo4Delete")
    End Sub

    Private Sub AdxRibbonButtonCosetupExit_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonCosetupExit.OnClick
        ExcelApp.Run("cicmdExit")
    End Sub

    Private Sub AdxRibbonButtonEmpIndSelect_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonEmpIndSelect.OnClick
        ExcelApp.Run("EIcmdEmployeeSelect")
    End Sub

    ''' <summary>
    ''' Prev and Next are separate macros rather than one macro with a direction argument, so each
    ''' button needs its own handler.
    ''' </summary>
    Private Sub AdxRibbonButtonESPrev_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonESPrev.OnClick
        ExcelApp.Run("esCmdPrev")
    End Sub

    Private Sub AdxRibbonButtonESNext_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonESNext.OnClick
        ExcelApp.Run("esCmdNext")
    End Sub

    Private Sub AdxRibbonButtonESIndex_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonESIndex.OnClick
        ExcelApp.Run("esCmdIndex")
    End Sub

    Private Sub AdxRibbonButtonESSave_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonESSave.OnClick
        ExcelApp.Run("esCmdButSave")
    End Sub

    Private Sub AdxRibbonButtonESAdd_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonESAdd.OnClick
        ' This is the only handler that passes an argument. True is handed to the macro as its
        ' first parameter, so the macro must declare a parameter to receive it, and removing the
        ' argument here changes what the macro gets.
        ExcelApp.Run("esCmdButAdd", True)
    End Sub

    Private Sub AdxRibbonButtonESExit_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonESExit.OnClick
        ExcelApp.Run("esCmdExit")
    End Sub

    ''' <summary>
    ''' The pressed value is never read, so if this control were made a toggle, both states would
    ''' run the same macro.
    ''' </summary>
    Private Sub AdxRibbonButtonESPayslip_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonESPayslip.OnClick
        ExcelApp.Run("esCmdSwitchToPayslip")
    End Sub

    Private Sub AdxRibbonButtonEmpIndDelete_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonEmpIndDelete.OnClick
        ExcelApp.Run("EIDeleteEmployee")
    End Sub

    Private Sub AdxRibbonButtonEmpIndAdd_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonEmpIndAdd.OnClick
        ExcelApp.Run("EICmdAdd")
    End Sub

    Private Sub AdxRibbonButtonEmpIndSort_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonEmpIndSort.OnClick
        ExcelApp.Run("EISortEmployees")
    End Sub

    Private Sub AdxRibbonButtonEmpIndSearch_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonEmpIndSearch.OnClick
        ExcelApp.Run("EIFilterSearch")
    End Sub

    Private Sub AdxRibbonButtonEmpIndExit_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonEmpIndExit.OnClick
        ExcelApp.Run("EIcmdExit")
    End Sub

    ''' <summary>
    ''' As in every handler here, an error raised inside the macro is not caught and escapes from
    ''' the OnClick event.
    ''' </summary>
    Private Sub AdxRibbonButtonPSTerminate_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonPSTerminate.OnClick
        ExcelApp.Run("SSTerminateEmployee")
    End Sub

    Private Sub AdxRibbonButtonPSNext_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonPSNext.OnClick
        ExcelApp.Run("SScmdNextEmployee")
    End Sub

    Private Sub AdxRibbonButtonPSPrev_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonPSPrev.OnClick
        ExcelApp.Run("SScmdPrevEmployee")
    End Sub

    ''' <summary>
    ''' A new ribbon button follows the same pattern: a handler with this OnClick signature, a
    ''' Handles clause naming the control field, and a Run call with the exact macro name.
    ''' </summary>
    Private Sub AdxRibbonButtonPSUIF_OnClick(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButtonPSUIF.OnClick
        ExcelApp.Run("ssUIFStatusChange")
    End Sub
End Class
