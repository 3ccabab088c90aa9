Imports System.Runtime.InteropServices

''' <summary>
''' Each button runs one of the workbook's macros; the Payroll tab's buttons all run
''' vsExitCurrentSht with their command.
''' </summary>
Public Class RibbonButtonTests
    Inherits HostedAddin

    <Fact>
    Public Sub PayrollCompanyGroup()
        ' Arguments are the tab label, the group label, then the macro call each button in that
        ' group is expected to run; for the Payroll tab the command rides as the argument to
        ' vsExitCurrentSht.
        AssertClicksRun("Payroll", "Company", "vsExitCurrentSht(CoIndex)", "vsExitCurrentSht(ciShowRecentlist)", "vsExitCurrentSht(PeriodEnd)", "vsExitCurrentSht(Backup)", "vsExitCurrentSht(ExitProg)")
    End Sub

    <Fact>
    Public Sub PayrollEditGroup()
        AssertClicksRun("Payroll", "Edit", "vsExitCurrentSht(CoSetup)", "vsExitCurrentSht(EditEmployee)", "vsExitCurrentSht(EditPayslip)", "vsExitCurrentSht(EditEntries)")
    End Sub

    <Fact>
    Public Sub PayrollPrintGroup()
        AssertClicksRun("Payroll", "Print", "vsExitCurrentSht(PrintPayslip)", "vsExitCurrentSht(PrintReports)", "vsExitCurrentSht(PrintTransactions)", "vsExitCurrentSht(PrintPeriodPack)")
    End Sub

    <Fact>
    Public Sub PayrollReportingGroup()
        AssertClicksRun("Payroll", "Reporting", "vsExitCurrentSht(StoredReports)", "vsExitCurrentSht(UIF)", "vsExitCurrentSht(IRP5)")
    End Sub

    <Fact>
    Public Sub PayrollInformationGroup()
        AssertClicksRun("Payroll", "Information", "vsExitCurrentSht(ShowLicense)", "vsExitCurrentSht(ShowHelp)", "vsExitCurrentSht(ShowAbout)", "vsExitCurrentSht(ShowTutorials)")
    End Sub

    <Fact>
    Public Sub CompanyIndexTab()
        ' Nothing fills the group slot, so the expected macros are given for the tab without
        ' naming a group, and the entries are bare macro names.
        AssertClicksRun("Payroll Company Index", Nothing, "ciSelectCo4Open", "ciNewDataFile", "ciRebuildIndex", "ciChgDataDir", "ciSelectCo4Delete", "cicmdExit")
    End Sub

    <Fact>
    Public Sub EmployeeIndexTab()
        AssertClicksRun("Payroll Employee Index", Nothing, "EIcmdEmployeeSelect", "EIDeleteEmployee", "EICmdAdd", "EISortEmployees", "EIFilterSearch", "EIcmdExit")
    End Sub

    <Fact>
    Public Sub EmployeeSetupTab()
        ' One entry carries its own argument, so the expected text for that button is the whole
        ' call, not just the macro name.
        AssertClicksRun("Payroll Employee Setup", Nothing, "esCmdPrev", "esCmdNext", "esCmdIndex", "esCmdButAdd(True)", "esCmdButSave", "esCmdExit", "esCmdSwitchToPayslip")
    End Sub

    <Fact>
    Public Sub PayslipTab()
        AssertClicksRun("Payslip", Nothing, "SSTerminateEmployee", "ssUIFStatusChange", "ssShowOptions", "ssCmdSwitchToEmpSetup",
                        "SScmdPrevEmployee", "SScmdNextEmployee", "SScmdEdit", "SScmdMonthInfo", "SScmdYTDInfo", "SScmdDefaultInfo",
                        "SSRowsShowAll", "ssCmdPrintSingePayslip", "SScmdUpdate", "SScmdExit")
    End Sub

    <Fact>
    Public Sub AMacroTheWorkbookLacksRaisesExcelsErrorOutOfTheClick()
        ' Controls(0).Controls(0) takes the first control nested in the Payroll tab's first
        ' control; since every Payroll button runs vsExitCurrentSht, the expected message fits
        ' whichever button this is.
        Dim open = TabOf("Payroll").Controls(0).Controls(0)
        ' xUnit's Assert.Throws matches the exact type, so the click must surface Excel's
        ' COMException unchanged rather than wrapped or swallowed.
        Dim raised = Assert.Throws(Of COMException)(Sub() Addin.Click(open.Id))
        ' Only the message prefix is checked, so the rest of Excel's wording is not pinned.
        Assert.StartsWith("Cannot run the macro 'vsExitCurrentSht'", raised.Message)
    End Sub
End Class
