Imports Microsoft.Win32

Public Class AddinModuleTests
    Inherits HostedAddin

    <Fact>
    Public Sub LoadsWithFiveHiddenTabsTheirButtonsAndImages()
        Assert.Equal({"Payroll", "Payroll Company Index", "Payroll Employee Index", "Payroll Employee Setup", "Payslip"}, Addin.Tabs.Select(Function(t) t.Caption))
        Assert.All(Addin.Tabs, Sub(t) Assert.False(t.Visible))
        Dim buttons = Addin.Tabs.SelectMany(Function(t) t.Controls).SelectMany(Function(g) g.Controls).ToList()
        Assert.Equal(54, buttons.Count)
        ' The buttons share two image lists, taken in order of first use: the first holds 39
        ' images and the second holds 5.
        Assert.Equal({39, 5}, buttons.Select(Function(b) b.ImageList).Distinct().Select(Function(l) l.Images.Count))
        Assert.All(buttons, Sub(b) Assert.InRange(b.Image, 0, b.ImageList.Images.Count - 1))
        Assert.Equal("GalnoTo", Addin.AddinName)
        Assert.Equal(ADXOfficeHostApp.Excel, Addin.SupportedApps)
        ' CurrentInstance is the most recently constructed module, which is this test's Addin.
        Assert.Same(Addin, AddinModule.CurrentInstance)
        Assert.Same(Excel, Addin.ExcelApp)
    End Sub

    <Fact>
    Public Sub RegisterWritesTheExcelAddinKeyAndUnregisterRemovesItWithTheTabs()
        ' GenerateProgIdForType yields the namespace-qualified type name, GalnoTo.AddinModule.
        Const key = "Software\Microsoft\Office\Excel\Addins\GalnoTo.AddinModule"
        AddinModule.AddinRegister(GetType(AddinModule))
        Using written = Registry.CurrentUser.OpenSubKey(key)
            Assert.Equal("GalnoTo", written.GetValue("FriendlyName"))
            Assert.Equal(3, written.GetValue("LoadBehavior"))
        End Using

        AddinModule.AddinUnregister(GetType(AddinModule))
        Assert.Null(Registry.CurrentUser.OpenSubKey(key))
        ' ModuleOf finds the loaded Addin, so UninstallControls disposes its tabs, and disposing
        ' removes each one from the container.
        Assert.Empty(Addin.Tabs)
    End Sub

    <Fact>
    Public Sub MainRibbonShowMakesPayrollVisibleAndActive()
        Addin.AdxMainRibbonShow()
        Assert.True(TabOf("Payroll").Visible)
        Assert.Same(TabOf("Payroll"), Addin.ActiveTab)
    End Sub

    <Fact>
    Public Sub MainRibbonHideHidesAndDisposesPayroll()
        Dim payroll = TabOf("Payroll")
        Addin.AdxMainRibbonShow()
        Addin.AdxMainRibbonHide()
        Assert.False(payroll.Visible)
        ' A disposed tab leaves the container, so it drops out of Tabs, and ActiveTab becomes
        ' Nothing.
        Assert.DoesNotContain(payroll, Addin.Tabs)
        Assert.Null(Addin.ActiveTab)
    End Sub

    <Theory>
    <InlineData("CoIndex", "Payroll Company Index")>
    <InlineData("EmployeeIndex", "Payroll Employee Index")>
    <InlineData("EmployeeSetup", "Payroll Employee Setup")>
    <InlineData("EmployeePayslip", "Payslip")>
    Public Sub RibbonActivateShowsTheSheetsTabThenGoesBackToPayroll(name As String, caption As String)
        Addin.RibbonActivate(name, True)
        Assert.True(TabOf(caption).Visible)
        Assert.Same(TabOf(caption), Addin.ActiveTab)

        Addin.RibbonActivate(name, False)
        Assert.False(TabOf(caption).Visible)
        ' Hiding a tab calls AdxMainRibbonShow, which moves the active tab back to Payroll.
        Assert.Same(TabOf("Payroll"), Addin.ActiveTab)
    End Sub

    <Fact>
    Public Sub RibbonActivateWithAnotherNameChangesNothing()
        Addin.AdxMainRibbonShow()
        Assert.Null(MessageBoxOf(Sub()
                                     Addin.RibbonActivate("", True)
                                     Addin.RibbonActivate("", False)
                                 End Sub))
        ' Tabs follow container order, Payroll first, so only Payroll stays shown.
        Assert.Equal({True, False, False, False, False}, Addin.Tabs.Select(Function(t) t.Visible))
        Assert.Same(TabOf("Payroll"), Addin.ActiveTab)
    End Sub

    <Fact>
    Public Sub RibbonsDeActivateDisposesAllFiveTabs()
        Addin.AdxMainRibbonShow()
        Addin.RibbonsDeActivate()
        Assert.Empty(Addin.Tabs)
        Assert.Null(Addin.ActiveTab)
    End Sub

    <Fact>
    Public Sub ShowAfterHideReportsTheErrorInTheCriticalMessageBox()
        Addin.AdxMainRibbonHide()
        ' Payroll was disposed without being shown, so Activate throws ObjectDisposedException
        ' named by its caption. The test expects error number 5 in the report.
        Assert.Equal(String.Join(vbNewLine, "Galrovik Payroll", "An error has occurred in the application.",
                                 "Error number: 5", "Error description: Cannot access a disposed object." & Environment.NewLine & "Object name: 'Payroll'.",
                                 "Module source: GalnoTo", "Procedure source: AdxMainRibbonShow"),
                     MessageBoxOf(AddressOf Addin.AdxMainRibbonShow))
    End Sub

    <Fact>
    Public Sub RibbonActivateOfARemovedTabReportsTheError()
        Addin.RibbonsDeActivate()
        ' The procedure source is the literal string RibbonActivate passes to gErrorHandler.
        Assert.EndsWith("Procedure source: RibbonsActivate", MessageBoxOf(Sub() Addin.RibbonActivate("CoIndex", True)))
    End Sub
End Class
