Partial Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddinModule))
        Me.AdxRibbonPayrollMain = New AddinExpress.MSO.ADXRibbonTab(Me.components)
        Me.AdxRibbonGroupCompany = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonCoOpen = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.ImageListMain = New System.Windows.Forms.ImageList(Me.components)
        Me.AdxRibbonButtonCoRecent = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCoPeriodEnd = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCoBackup = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCoExit = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonGroupEdit = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonEditCo = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonEditEmployee = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonEditPayslip = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonEditEntries = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonGroupPrint = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonPrintPaylsip = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPrintReports = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPrintTransactions = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPeriodPack = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonGroupReporting = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonStoredReport = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonUIF = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonIRP5 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonGroupInformation = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonShowLicense = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonShowHelp = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonShowAbout = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonShowTutorials = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonCoIndex = New AddinExpress.MSO.ADXRibbonTab(Me.components)
        Me.AdxRibbonGroupCoIndex = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonCosetupOpen = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCoSetupAdd = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCoSetupRebuildIndex = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCosetupChgDir = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCosetupDelete = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonCosetupExit = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonEmployeeIndex = New AddinExpress.MSO.ADXRibbonTab(Me.components)
        Me.AdxRibbonGroupEmployeeIndex = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonEmpIndSelect = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.ImageListEmployee = New System.Windows.Forms.ImageList(Me.components)
        Me.AdxRibbonButtonEmpIndDelete = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonEmpIndAdd = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonEmpIndSort = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonEmpIndSearch = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonEmpIndExit = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonTabEmployeeSetup = New AddinExpress.MSO.ADXRibbonTab(Me.components)
        Me.AdxRibbonGroupEmployeeSetup = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonESPrev = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonESNext = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonESIndex = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonESAdd = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonESSave = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonESExit = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonESPayslip = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonPayslip = New AddinExpress.MSO.ADXRibbonTab(Me.components)
        Me.AdxRibbonGroupPSEmployee = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonPSTerminate = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSUIF = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSOptions = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSSetup = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonGroupNavigate = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonPSPrev = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSNext = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSIndex = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonGroupPSPeriod = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonPSPeriod = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSYtd = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSDefault = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSAll = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonGroupPSFile = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.AdxRibbonButtonPSPrint = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSSave = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSHelp = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButtonPSExit = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        '
        'AdxRibbonPayrollMain
        '
        Me.AdxRibbonPayrollMain.Caption = "Payroll"
        Me.AdxRibbonPayrollMain.Controls.Add(Me.AdxRibbonGroupCompany)
        Me.AdxRibbonPayrollMain.Controls.Add(Me.AdxRibbonGroupEdit)
        Me.AdxRibbonPayrollMain.Controls.Add(Me.AdxRibbonGroupPrint)
        Me.AdxRibbonPayrollMain.Controls.Add(Me.AdxRibbonGroupReporting)
        Me.AdxRibbonPayrollMain.Controls.Add(Me.AdxRibbonGroupInformation)
        Me.AdxRibbonPayrollMain.Id = "adxRibbonTab_2d7c59fb8a6148c6a662f405a69b1a4f"
        Me.AdxRibbonPayrollMain.InsertBeforeIdMso = "HomeTab"
        Me.AdxRibbonPayrollMain.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonPayrollMain.Visible = False
        '
        'AdxRibbonGroupCompany
        '
        Me.AdxRibbonGroupCompany.Caption = "Company"
        Me.AdxRibbonGroupCompany.Controls.Add(Me.AdxRibbonButtonCoOpen)
        Me.AdxRibbonGroupCompany.Controls.Add(Me.AdxRibbonButtonCoRecent)
        Me.AdxRibbonGroupCompany.Controls.Add(Me.AdxRibbonButtonCoPeriodEnd)
        Me.AdxRibbonGroupCompany.Controls.Add(Me.AdxRibbonButtonCoBackup)
        Me.AdxRibbonGroupCompany.Controls.Add(Me.AdxRibbonButtonCoExit)
        Me.AdxRibbonGroupCompany.Id = "adxRibbonGroup_d8a11157450e4add9915ea3c5a1e6d75"
        Me.AdxRibbonGroupCompany.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupCompany.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonCoOpen
        '
        Me.AdxRibbonButtonCoOpen.Caption = "Open"
        Me.AdxRibbonButtonCoOpen.Id = "adxRibbonButton_dc56a74bb4f342e39a2e0bb55a4e7c1c"
        Me.AdxRibbonButtonCoOpen.Image = 0
        Me.AdxRibbonButtonCoOpen.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCoOpen.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCoOpen.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCoOpen.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'ImageListMain
        '
        Me.ImageListMain.ImageStream = CType(resources.GetObject("ImageListMain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMain.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMain.Images.SetKeyName(0, "nid")
        Me.ImageListMain.Images.SetKeyName(1, "folder_add.png")
        Me.ImageListMain.Images.SetKeyName(2, "folder_time.png")
        Me.ImageListMain.Images.SetKeyName(3, "clock_run.png")
        Me.ImageListMain.Images.SetKeyName(4, "disks.png")
        Me.ImageListMain.Images.SetKeyName(5, "exit.png")
        Me.ImageListMain.Images.SetKeyName(6, "office-building.png")
        Me.ImageListMain.Images.SetKeyName(7, "users4_edit.png")
        Me.ImageListMain.Images.SetKeyName(8, "form_blue_edit.png")
        Me.ImageListMain.Images.SetKeyName(9, "row_edit.png")
        Me.ImageListMain.Images.SetKeyName(10, "form_blue_print.png")
        Me.ImageListMain.Images.SetKeyName(11, "row_print.png")
        Me.ImageListMain.Images.SetKeyName(12, "scroll_add.png")
        Me.ImageListMain.Images.SetKeyName(13, "clipboard.png")
        Me.ImageListMain.Images.SetKeyName(14, "calendar_31_next.png")
        Me.ImageListMain.Images.SetKeyName(15, "scroll_view.png")
        Me.ImageListMain.Images.SetKeyName(16, "scroll2_add.png")
        Me.ImageListMain.Images.SetKeyName(17, "passport_blue.png")
        Me.ImageListMain.Images.SetKeyName(18, "form_blue.png")
        Me.ImageListMain.Images.SetKeyName(19, "lock_ok.png")
        Me.ImageListMain.Images.SetKeyName(20, "help2.png")
        Me.ImageListMain.Images.SetKeyName(21, "information2.png")
        Me.ImageListMain.Images.SetKeyName(22, "tv.png")
        Me.ImageListMain.Images.SetKeyName(23, "index_refresh.png")
        Me.ImageListMain.Images.SetKeyName(24, "folder_into.png")
        Me.ImageListMain.Images.SetKeyName(25, "folder_delete.png")
        Me.ImageListMain.Images.SetKeyName(26, "index_delete.png")
        Me.ImageListMain.Images.SetKeyName(27, "index_add.png")
        Me.ImageListMain.Images.SetKeyName(28, "selection_view.png")
        Me.ImageListMain.Images.SetKeyName(29, "sort_az_descending.png")
        Me.ImageListMain.Images.SetKeyName(30, "media_rewind.png")
        Me.ImageListMain.Images.SetKeyName(31, "media_step_forward.png")
        Me.ImageListMain.Images.SetKeyName(32, "navigate_right2.png")
        Me.ImageListMain.Images.SetKeyName(33, "navigate_left2.png")
        Me.ImageListMain.Images.SetKeyName(34, "gear_edit.png")
        Me.ImageListMain.Images.SetKeyName(35, "printer.png")
        Me.ImageListMain.Images.SetKeyName(36, "down_plus.png")
        Me.ImageListMain.Images.SetKeyName(37, "document_certificate.png")
        Me.ImageListMain.Images.SetKeyName(38, "document_time.png")
        '
        'AdxRibbonButtonCoRecent
        '
        Me.AdxRibbonButtonCoRecent.Caption = "Recent"
        Me.AdxRibbonButtonCoRecent.Id = "adxRibbonButton_4c8c9e98c21043b4809e3194f9d0baea"
        Me.AdxRibbonButtonCoRecent.Image = 2
        Me.AdxRibbonButtonCoRecent.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCoRecent.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCoRecent.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCoRecent.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCoPeriodEnd
        '
        Me.AdxRibbonButtonCoPeriodEnd.Caption = "Period End"
        Me.AdxRibbonButtonCoPeriodEnd.Id = "adxRibbonButton_c1883423b81e4d8b97c1d870a4d71bb7"
        Me.AdxRibbonButtonCoPeriodEnd.Image = 14
        Me.AdxRibbonButtonCoPeriodEnd.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCoPeriodEnd.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCoPeriodEnd.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCoPeriodEnd.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCoBackup
        '
        Me.AdxRibbonButtonCoBackup.Caption = "Backup"
        Me.AdxRibbonButtonCoBackup.Id = "adxRibbonButton_65697853edf64e47930e09dddf1f19ee"
        Me.AdxRibbonButtonCoBackup.Image = 4
        Me.AdxRibbonButtonCoBackup.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCoBackup.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCoBackup.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCoBackup.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCoExit
        '
        Me.AdxRibbonButtonCoExit.Caption = "Exit"
        Me.AdxRibbonButtonCoExit.Id = "adxRibbonButton_7065fbab94754bbaae1897ec6f7446c6"
        Me.AdxRibbonButtonCoExit.Image = 5
        Me.AdxRibbonButtonCoExit.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCoExit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCoExit.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCoExit.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonGroupEdit
        '
        Me.AdxRibbonGroupEdit.Caption = "Edit"
        Me.AdxRibbonGroupEdit.Controls.Add(Me.AdxRibbonButtonEditCo)
        Me.AdxRibbonGroupEdit.Controls.Add(Me.AdxRibbonButtonEditEmployee)
        Me.AdxRibbonGroupEdit.Controls.Add(Me.AdxRibbonButtonEditPayslip)
        Me.AdxRibbonGroupEdit.Controls.Add(Me.AdxRibbonButtonEditEntries)
        Me.AdxRibbonGroupEdit.Id = "adxRibbonGroup_c26bd299591f49d8ab30d89140c458f2"
        Me.AdxRibbonGroupEdit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupEdit.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonEditCo
        '
        Me.AdxRibbonButtonEditCo.Caption = "Company"
        Me.AdxRibbonButtonEditCo.Id = "adxRibbonButton_e884ea55ba124e3693cdab173f9a2d4b"
        Me.AdxRibbonButtonEditCo.Image = 6
        Me.AdxRibbonButtonEditCo.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonEditCo.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEditCo.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEditCo.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonEditEmployee
        '
        Me.AdxRibbonButtonEditEmployee.Caption = "Employee"
        Me.AdxRibbonButtonEditEmployee.Id = "adxRibbonButton_0b5e2c14f72f44fe89646795febf03da"
        Me.AdxRibbonButtonEditEmployee.Image = 7
        Me.AdxRibbonButtonEditEmployee.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonEditEmployee.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEditEmployee.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEditEmployee.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonEditPayslip
        '
        Me.AdxRibbonButtonEditPayslip.Caption = "Payslip"
        Me.AdxRibbonButtonEditPayslip.Id = "adxRibbonButton_1c0042bf49324d40ac7f56eba52bcd56"
        Me.AdxRibbonButtonEditPayslip.Image = 8
        Me.AdxRibbonButtonEditPayslip.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonEditPayslip.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEditPayslip.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEditPayslip.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonEditEntries
        '
        Me.AdxRibbonButtonEditEntries.Caption = "Entries"
        Me.AdxRibbonButtonEditEntries.Id = "adxRibbonButton_c47681f8bed54b3b9703a61730cb4019"
        Me.AdxRibbonButtonEditEntries.Image = 9
        Me.AdxRibbonButtonEditEntries.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonEditEntries.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEditEntries.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEditEntries.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonGroupPrint
        '
        Me.AdxRibbonGroupPrint.Caption = "Print"
        Me.AdxRibbonGroupPrint.Controls.Add(Me.AdxRibbonButtonPrintPaylsip)
        Me.AdxRibbonGroupPrint.Controls.Add(Me.AdxRibbonButtonPrintReports)
        Me.AdxRibbonGroupPrint.Controls.Add(Me.AdxRibbonButtonPrintTransactions)
        Me.AdxRibbonGroupPrint.Controls.Add(Me.AdxRibbonButtonPeriodPack)
        Me.AdxRibbonGroupPrint.Id = "adxRibbonGroup_dd362046dee045d89cce7863dfd2ef12"
        Me.AdxRibbonGroupPrint.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupPrint.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonPrintPaylsip
        '
        Me.AdxRibbonButtonPrintPaylsip.Caption = "Payslips"
        Me.AdxRibbonButtonPrintPaylsip.Id = "adxRibbonButton_b6b9193ba97f4ed582f67fe3a9e6249e"
        Me.AdxRibbonButtonPrintPaylsip.Image = 10
        Me.AdxRibbonButtonPrintPaylsip.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPrintPaylsip.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPrintPaylsip.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPrintPaylsip.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPrintReports
        '
        Me.AdxRibbonButtonPrintReports.Caption = "Reports"
        Me.AdxRibbonButtonPrintReports.Id = "adxRibbonButton_275769747c0940cbb222cdc22f62059e"
        Me.AdxRibbonButtonPrintReports.Image = 12
        Me.AdxRibbonButtonPrintReports.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPrintReports.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPrintReports.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPrintReports.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPrintTransactions
        '
        Me.AdxRibbonButtonPrintTransactions.Caption = "Transactions"
        Me.AdxRibbonButtonPrintTransactions.Id = "adxRibbonButton_5f2bb9c40fee4cd7b68508e4813c068e"
        Me.AdxRibbonButtonPrintTransactions.Image = 11
        Me.AdxRibbonButtonPrintTransactions.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPrintTransactions.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPrintTransactions.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPrintTransactions.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPeriodPack
        '
        Me.AdxRibbonButtonPeriodPack.Caption = "Period pack"
        Me.AdxRibbonButtonPeriodPack.Id = "adxRibbonButton_0a6142c90b5f43c69840ad4e1c375169"
        Me.AdxRibbonButtonPeriodPack.Image = 16
        Me.AdxRibbonButtonPeriodPack.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPeriodPack.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPeriodPack.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPeriodPack.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonGroupReporting
        '
        Me.AdxRibbonGroupReporting.Caption = "Reporting"
        Me.AdxRibbonGroupReporting.Controls.Add(Me.AdxRibbonButtonStoredReport)
        Me.AdxRibbonGroupReporting.Controls.Add(Me.AdxRibbonButtonUIF)
        Me.AdxRibbonGroupReporting.Controls.Add(Me.AdxRibbonButtonIRP5)
        Me.AdxRibbonGroupReporting.Id = "adxRibbonGroup_5248c762d1d24743b8c9d458ab3be05e"
        Me.AdxRibbonGroupReporting.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupReporting.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonStoredReport
        '
        Me.AdxRibbonButtonStoredReport.Caption = "Stored reports"
        Me.AdxRibbonButtonStoredReport.Id = "adxRibbonButton_f3664021b69d40f3b09e79cf28801d79"
        Me.AdxRibbonButtonStoredReport.Image = 15
        Me.AdxRibbonButtonStoredReport.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonStoredReport.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonStoredReport.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonStoredReport.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonUIF
        '
        Me.AdxRibbonButtonUIF.Caption = "UIF"
        Me.AdxRibbonButtonUIF.Id = "adxRibbonButton_d14223060b2e4152a57200a433c78c90"
        Me.AdxRibbonButtonUIF.Image = 17
        Me.AdxRibbonButtonUIF.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonUIF.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonUIF.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonUIF.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonIRP5
        '
        Me.AdxRibbonButtonIRP5.Caption = "IRP5"
        Me.AdxRibbonButtonIRP5.Id = "adxRibbonButton_d3e22379dda74726b66ca1c0ca010664"
        Me.AdxRibbonButtonIRP5.Image = 18
        Me.AdxRibbonButtonIRP5.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonIRP5.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonIRP5.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonIRP5.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonGroupInformation
        '
        Me.AdxRibbonGroupInformation.Caption = "Information"
        Me.AdxRibbonGroupInformation.Controls.Add(Me.AdxRibbonButtonShowLicense)
        Me.AdxRibbonGroupInformation.Controls.Add(Me.AdxRibbonButtonShowHelp)
        Me.AdxRibbonGroupInformation.Controls.Add(Me.AdxRibbonButtonShowAbout)
        Me.AdxRibbonGroupInformation.Controls.Add(Me.AdxRibbonButtonShowTutorials)
        Me.AdxRibbonGroupInformation.Id = "adxRibbonGroup_676e3f72b62a413487ec8461307fb1e0"
        Me.AdxRibbonGroupInformation.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupInformation.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonShowLicense
        '
        Me.AdxRibbonButtonShowLicense.Caption = "Show License"
        Me.AdxRibbonButtonShowLicense.Id = "adxRibbonButton_5b645201f96f441491210837435a17a2"
        Me.AdxRibbonButtonShowLicense.Image = 19
        Me.AdxRibbonButtonShowLicense.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonShowLicense.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonShowLicense.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonShowLicense.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonShowHelp
        '
        Me.AdxRibbonButtonShowHelp.Caption = "Help"
        Me.AdxRibbonButtonShowHelp.Id = "adxRibbonButton_f1022631da4b400eabddd9ec6c5efb75"
        Me.AdxRibbonButtonShowHelp.Image = 20
        Me.AdxRibbonButtonShowHelp.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonShowHelp.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonShowHelp.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonShowHelp.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonShowAbout
        '
        Me.AdxRibbonButtonShowAbout.Caption = "About"
        Me.AdxRibbonButtonShowAbout.Id = "adxRibbonButton_c5b9643633de4bf58b5418acbdf1a371"
        Me.AdxRibbonButtonShowAbout.Image = 21
        Me.AdxRibbonButtonShowAbout.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonShowAbout.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonShowAbout.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonShowAbout.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonShowTutorials
        '
        Me.AdxRibbonButtonShowTutorials.Caption = "Tutorials"
        Me.AdxRibbonButtonShowTutorials.Id = "adxRibbonButton_fcc7ac50d66941118381c232ecc205f5"
        Me.AdxRibbonButtonShowTutorials.Image = 22
        Me.AdxRibbonButtonShowTutorials.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonShowTutorials.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonShowTutorials.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonShowTutorials.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonCoIndex
        '
        Me.AdxRibbonCoIndex.Caption = "Payroll Company Index"
        Me.AdxRibbonCoIndex.Controls.Add(Me.AdxRibbonGroupCoIndex)
        Me.AdxRibbonCoIndex.Id = "adxRibbonTab_a22d0e9b50bb45989bc62e0f4b7f9a3e"
        Me.AdxRibbonCoIndex.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCoIndex.Visible = False
        '
        'AdxRibbonGroupCoIndex
        '
        Me.AdxRibbonGroupCoIndex.Caption = " Company index"
        Me.AdxRibbonGroupCoIndex.Controls.Add(Me.AdxRibbonButtonCosetupOpen)
        Me.AdxRibbonGroupCoIndex.Controls.Add(Me.AdxRibbonButtonCoSetupAdd)
        Me.AdxRibbonGroupCoIndex.Controls.Add(Me.AdxRibbonButtonCoSetupRebuildIndex)
        Me.AdxRibbonGroupCoIndex.Controls.Add(Me.AdxRibbonButtonCosetupChgDir)
        Me.AdxRibbonGroupCoIndex.Controls.Add(Me.AdxRibbonButtonCosetupDelete)
        Me.AdxRibbonGroupCoIndex.Controls.Add(Me.AdxRibbonButtonCosetupExit)
        Me.AdxRibbonGroupCoIndex.Id = "adxRibbonGroup_4c42d16bbdfd4eaeac86594d9dfc34e5"
        Me.AdxRibbonGroupCoIndex.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupCoIndex.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonCosetupOpen
        '
        Me.AdxRibbonButtonCosetupOpen.Caption = "Open"
        Me.AdxRibbonButtonCosetupOpen.Id = "adxRibbonButton_63a43e5f31454d1d9437ea002c115810"
        Me.AdxRibbonButtonCosetupOpen.Image = 0
        Me.AdxRibbonButtonCosetupOpen.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCosetupOpen.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCosetupOpen.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCosetupOpen.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCoSetupAdd
        '
        Me.AdxRibbonButtonCoSetupAdd.Caption = "Add"
        Me.AdxRibbonButtonCoSetupAdd.Id = "adxRibbonButton_81ceedd5527146f9b1087aad21cb6e40"
        Me.AdxRibbonButtonCoSetupAdd.Image = 27
        Me.AdxRibbonButtonCoSetupAdd.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCoSetupAdd.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCoSetupAdd.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCoSetupAdd.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCoSetupRebuildIndex
        '
        Me.AdxRibbonButtonCoSetupRebuildIndex.Caption = "Rebuild Index"
        Me.AdxRibbonButtonCoSetupRebuildIndex.Id = "adxRibbonButton_e5d4ff749f9c4404b5bb1ce0b74353ce"
        Me.AdxRibbonButtonCoSetupRebuildIndex.Image = 23
        Me.AdxRibbonButtonCoSetupRebuildIndex.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCoSetupRebuildIndex.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCoSetupRebuildIndex.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCoSetupRebuildIndex.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCosetupChgDir
        '
        Me.AdxRibbonButtonCosetupChgDir.Caption = "Set Directory"
        Me.AdxRibbonButtonCosetupChgDir.Id = "adxRibbonButton_64e0ceeb3b6848e6bbc0fe417930265b"
        Me.AdxRibbonButtonCosetupChgDir.Image = 24
        Me.AdxRibbonButtonCosetupChgDir.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCosetupChgDir.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCosetupChgDir.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCosetupChgDir.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCosetupDelete
        '
        Me.AdxRibbonButtonCosetupDelete.Caption = "Delete"
        Me.AdxRibbonButtonCosetupDelete.Description = "Delete company"
        Me.AdxRibbonButtonCosetupDelete.Id = "adxRibbonButton_c16993002c104b27836316e40a2a8d3d"
        Me.AdxRibbonButtonCosetupDelete.Image = 26
        Me.AdxRibbonButtonCosetupDelete.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCosetupDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCosetupDelete.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCosetupDelete.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonCosetupExit
        '
        Me.AdxRibbonButtonCosetupExit.Caption = "Exit"
        Me.AdxRibbonButtonCosetupExit.Id = "adxRibbonButton_ef8ea3f1ab4a4f1b8a49eae5128db900"
        Me.AdxRibbonButtonCosetupExit.Image = 5
        Me.AdxRibbonButtonCosetupExit.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonCosetupExit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonCosetupExit.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonCosetupExit.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonEmployeeIndex
        '
        Me.AdxRibbonEmployeeIndex.Caption = "Payroll Employee Index"
        Me.AdxRibbonEmployeeIndex.Controls.Add(Me.AdxRibbonGroupEmployeeIndex)
        Me.AdxRibbonEmployeeIndex.Id = "adxRibbonTab_2cd60f0a868b43268b9c1d9cb710a31f"
        Me.AdxRibbonEmployeeIndex.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonEmployeeIndex.Visible = False
        '
        'AdxRibbonGroupEmployeeIndex
        '
        Me.AdxRibbonGroupEmployeeIndex.Caption = "Employe Index"
        Me.AdxRibbonGroupEmployeeIndex.Controls.Add(Me.AdxRibbonButtonEmpIndSelect)
        Me.AdxRibbonGroupEmployeeIndex.Controls.Add(Me.AdxRibbonButtonEmpIndDelete)
        Me.AdxRibbonGroupEmployeeIndex.Controls.Add(Me.AdxRibbonButtonEmpIndAdd)
        Me.AdxRibbonGroupEmployeeIndex.Controls.Add(Me.AdxRibbonButtonEmpIndSort)
        Me.AdxRibbonGroupEmployeeIndex.Controls.Add(Me.AdxRibbonButtonEmpIndSearch)
        Me.AdxRibbonGroupEmployeeIndex.Controls.Add(Me.AdxRibbonButtonEmpIndExit)
        Me.AdxRibbonGroupEmployeeIndex.Id = "adxRibbonGroup_3e90492e87fd4fc680bf7078e61bd98e"
        Me.AdxRibbonGroupEmployeeIndex.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupEmployeeIndex.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonEmpIndSelect
        '
        Me.AdxRibbonButtonEmpIndSelect.Caption = "Select Employee"
        Me.AdxRibbonButtonEmpIndSelect.Id = "adxRibbonButton_46da2b6714e04399951bc9b1fbc411a1"
        Me.AdxRibbonButtonEmpIndSelect.Image = 2
        Me.AdxRibbonButtonEmpIndSelect.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonEmpIndSelect.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEmpIndSelect.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEmpIndSelect.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'ImageListEmployee
        '
        Me.ImageListEmployee.ImageStream = CType(resources.GetObject("ImageListEmployee.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListEmployee.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListEmployee.Images.SetKeyName(0, "user1_add.png")
        Me.ImageListEmployee.Images.SetKeyName(1, "user1_delete.png")
        Me.ImageListEmployee.Images.SetKeyName(2, "user1_preferences.png")
        Me.ImageListEmployee.Images.SetKeyName(3, "users4.png")
        Me.ImageListEmployee.Images.SetKeyName(4, "user1_edit.png")
        '
        'AdxRibbonButtonEmpIndDelete
        '
        Me.AdxRibbonButtonEmpIndDelete.Caption = "Delete"
        Me.AdxRibbonButtonEmpIndDelete.Id = "adxRibbonButton_9df13b02f8e14bf8991127692e2e2f95"
        Me.AdxRibbonButtonEmpIndDelete.Image = 1
        Me.AdxRibbonButtonEmpIndDelete.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonEmpIndDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEmpIndDelete.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEmpIndDelete.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonEmpIndAdd
        '
        Me.AdxRibbonButtonEmpIndAdd.Caption = "Add"
        Me.AdxRibbonButtonEmpIndAdd.Id = "adxRibbonButton_67a4363cd3c648fa9427c1581c519488"
        Me.AdxRibbonButtonEmpIndAdd.Image = 0
        Me.AdxRibbonButtonEmpIndAdd.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonEmpIndAdd.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEmpIndAdd.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEmpIndAdd.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonEmpIndSort
        '
        Me.AdxRibbonButtonEmpIndSort.Caption = "Sort"
        Me.AdxRibbonButtonEmpIndSort.Id = "adxRibbonButton_85f02e5f71f0448bbb06fcb719f009c7"
        Me.AdxRibbonButtonEmpIndSort.Image = 29
        Me.AdxRibbonButtonEmpIndSort.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonEmpIndSort.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEmpIndSort.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEmpIndSort.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonEmpIndSearch
        '
        Me.AdxRibbonButtonEmpIndSearch.Caption = "Search"
        Me.AdxRibbonButtonEmpIndSearch.Id = "adxRibbonButton_17b15ebec8b74157acc1f67d0278513c"
        Me.AdxRibbonButtonEmpIndSearch.Image = 28
        Me.AdxRibbonButtonEmpIndSearch.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonEmpIndSearch.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEmpIndSearch.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEmpIndSearch.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonEmpIndExit
        '
        Me.AdxRibbonButtonEmpIndExit.Caption = "Exit"
        Me.AdxRibbonButtonEmpIndExit.Id = "adxRibbonButton_612a4764a4134458baf4780b1900928b"
        Me.AdxRibbonButtonEmpIndExit.Image = 5
        Me.AdxRibbonButtonEmpIndExit.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonEmpIndExit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonEmpIndExit.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonEmpIndExit.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonTabEmployeeSetup
        '
        Me.AdxRibbonTabEmployeeSetup.Caption = "Payroll Employee Setup"
        Me.AdxRibbonTabEmployeeSetup.Controls.Add(Me.AdxRibbonGroupEmployeeSetup)
        Me.AdxRibbonTabEmployeeSetup.Id = "adxRibbonTab_0a5f4bcd2fdf4bca9674652f0234d41c"
        Me.AdxRibbonTabEmployeeSetup.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonTabEmployeeSetup.Visible = False
        '
        'AdxRibbonGroupEmployeeSetup
        '
        Me.AdxRibbonGroupEmployeeSetup.Caption = "Employee Setup"
        Me.AdxRibbonGroupEmployeeSetup.Controls.Add(Me.AdxRibbonButtonESPrev)
        Me.AdxRibbonGroupEmployeeSetup.Controls.Add(Me.AdxRibbonButtonESNext)
        Me.AdxRibbonGroupEmployeeSetup.Controls.Add(Me.AdxRibbonButtonESIndex)
        Me.AdxRibbonGroupEmployeeSetup.Controls.Add(Me.AdxRibbonButtonESAdd)
        Me.AdxRibbonGroupEmployeeSetup.Controls.Add(Me.AdxRibbonButtonESSave)
        Me.AdxRibbonGroupEmployeeSetup.Controls.Add(Me.AdxRibbonButtonESExit)
        Me.AdxRibbonGroupEmployeeSetup.Controls.Add(Me.AdxRibbonButtonESPayslip)
        Me.AdxRibbonGroupEmployeeSetup.Id = "adxRibbonGroup_b1b7b2d093cb4814b02c635617e6fdae"
        Me.AdxRibbonGroupEmployeeSetup.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupEmployeeSetup.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonESPrev
        '
        Me.AdxRibbonButtonESPrev.Caption = "Previous"
        Me.AdxRibbonButtonESPrev.Id = "adxRibbonButton_75f8a84d7c8049879f5dda88fdfffa3f"
        Me.AdxRibbonButtonESPrev.Image = 33
        Me.AdxRibbonButtonESPrev.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonESPrev.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonESPrev.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonESPrev.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonESNext
        '
        Me.AdxRibbonButtonESNext.Caption = "Next"
        Me.AdxRibbonButtonESNext.Id = "adxRibbonButton_66db5ac0d3f24cd4b0a9c4ba39ba4d0e"
        Me.AdxRibbonButtonESNext.Image = 32
        Me.AdxRibbonButtonESNext.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonESNext.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonESNext.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonESNext.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonESIndex
        '
        Me.AdxRibbonButtonESIndex.Caption = "Index"
        Me.AdxRibbonButtonESIndex.Id = "adxRibbonButton_7b1205b2f6e14d5889ece184a08b9df8"
        Me.AdxRibbonButtonESIndex.Image = 3
        Me.AdxRibbonButtonESIndex.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonESIndex.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonESIndex.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonESIndex.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonESAdd
        '
        Me.AdxRibbonButtonESAdd.Caption = "Add"
        Me.AdxRibbonButtonESAdd.Id = "adxRibbonButton_26ecae79e3544e6fbe4a8a7db2e9895f"
        Me.AdxRibbonButtonESAdd.Image = 0
        Me.AdxRibbonButtonESAdd.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonESAdd.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonESAdd.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonESAdd.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonESSave
        '
        Me.AdxRibbonButtonESSave.Caption = "Save"
        Me.AdxRibbonButtonESSave.Id = "adxRibbonButton_5ce7ad8a9c03401c9ff68c2c32009415"
        Me.AdxRibbonButtonESSave.Image = 4
        Me.AdxRibbonButtonESSave.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonESSave.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonESSave.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonESSave.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonESExit
        '
        Me.AdxRibbonButtonESExit.Caption = "Exit"
        Me.AdxRibbonButtonESExit.Id = "adxRibbonButton_9dadf492502e485f9ca296e3c0dd6531"
        Me.AdxRibbonButtonESExit.Image = 5
        Me.AdxRibbonButtonESExit.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonESExit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonESExit.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonESExit.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonESPayslip
        '
        Me.AdxRibbonButtonESPayslip.Caption = "Payslip"
        Me.AdxRibbonButtonESPayslip.Id = "adxRibbonButton_d75cce6be9b14f8d9db523373a099684"
        Me.AdxRibbonButtonESPayslip.Image = 8
        Me.AdxRibbonButtonESPayslip.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonESPayslip.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonESPayslip.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonESPayslip.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonPayslip
        '
        Me.AdxRibbonPayslip.Caption = "Payslip"
        Me.AdxRibbonPayslip.Controls.Add(Me.AdxRibbonGroupPSEmployee)
        Me.AdxRibbonPayslip.Controls.Add(Me.AdxRibbonGroupNavigate)
        Me.AdxRibbonPayslip.Controls.Add(Me.AdxRibbonGroupPSPeriod)
        Me.AdxRibbonPayslip.Controls.Add(Me.AdxRibbonGroupPSFile)
        Me.AdxRibbonPayslip.Id = "adxRibbonTab_281fad9680f147dc9ab483f0e21445ff"
        Me.AdxRibbonPayslip.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonPayslip.Visible = False
        '
        'AdxRibbonGroupPSEmployee
        '
        Me.AdxRibbonGroupPSEmployee.Caption = "Employee options"
        Me.AdxRibbonGroupPSEmployee.Controls.Add(Me.AdxRibbonButtonPSTerminate)
        Me.AdxRibbonGroupPSEmployee.Controls.Add(Me.AdxRibbonButtonPSUIF)
        Me.AdxRibbonGroupPSEmployee.Controls.Add(Me.AdxRibbonButtonPSOptions)
        Me.AdxRibbonGroupPSEmployee.Controls.Add(Me.AdxRibbonButtonPSSetup)
        Me.AdxRibbonGroupPSEmployee.Id = "adxRibbonGroup_e320371cb23b41199da956f2c63f5501"
        Me.AdxRibbonGroupPSEmployee.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupPSEmployee.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonPSTerminate
        '
        Me.AdxRibbonButtonPSTerminate.Caption = "Terminate"
        Me.AdxRibbonButtonPSTerminate.Id = "adxRibbonButton_11ab48ed41bd45a4987798a3cf46b4b1"
        Me.AdxRibbonButtonPSTerminate.Image = 1
        Me.AdxRibbonButtonPSTerminate.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonPSTerminate.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSTerminate.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSTerminate.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSUIF
        '
        Me.AdxRibbonButtonPSUIF.Caption = "UIF"
        Me.AdxRibbonButtonPSUIF.Id = "adxRibbonButton_22fb68c285f1426ab175c9d85a11efc7"
        Me.AdxRibbonButtonPSUIF.Image = 17
        Me.AdxRibbonButtonPSUIF.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSUIF.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSUIF.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSUIF.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSOptions
        '
        Me.AdxRibbonButtonPSOptions.Caption = "Options"
        Me.AdxRibbonButtonPSOptions.Id = "adxRibbonButton_3f9fd27ecb61453887183b2970cb126c"
        Me.AdxRibbonButtonPSOptions.Image = 34
        Me.AdxRibbonButtonPSOptions.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSOptions.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSOptions.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSOptions.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSSetup
        '
        Me.AdxRibbonButtonPSSetup.Caption = "Setup"
        Me.AdxRibbonButtonPSSetup.Id = "adxRibbonButton_1d3aad749fcd41ec913e89679c477981"
        Me.AdxRibbonButtonPSSetup.Image = 4
        Me.AdxRibbonButtonPSSetup.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonPSSetup.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSSetup.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSSetup.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonGroupNavigate
        '
        Me.AdxRibbonGroupNavigate.Caption = "Navigate"
        Me.AdxRibbonGroupNavigate.Controls.Add(Me.AdxRibbonButtonPSPrev)
        Me.AdxRibbonGroupNavigate.Controls.Add(Me.AdxRibbonButtonPSNext)
        Me.AdxRibbonGroupNavigate.Controls.Add(Me.AdxRibbonButtonPSIndex)
        Me.AdxRibbonGroupNavigate.Id = "adxRibbonGroup_9e090d2915e248998cf1e3a4f76dd74b"
        Me.AdxRibbonGroupNavigate.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupNavigate.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonPSPrev
        '
        Me.AdxRibbonButtonPSPrev.Caption = "Previous"
        Me.AdxRibbonButtonPSPrev.Id = "adxRibbonButton_d92f3b6c2fcc4460a55aa08d31028630"
        Me.AdxRibbonButtonPSPrev.Image = 33
        Me.AdxRibbonButtonPSPrev.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSPrev.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSPrev.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSPrev.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSNext
        '
        Me.AdxRibbonButtonPSNext.Caption = "Next"
        Me.AdxRibbonButtonPSNext.Id = "adxRibbonButton_e307d28c74114cb286eedfc2af27b650"
        Me.AdxRibbonButtonPSNext.Image = 32
        Me.AdxRibbonButtonPSNext.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSNext.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSNext.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSNext.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSIndex
        '
        Me.AdxRibbonButtonPSIndex.Caption = "Index"
        Me.AdxRibbonButtonPSIndex.Id = "adxRibbonButton_e19c3d7ef3a6440fab0354a7a7e70546"
        Me.AdxRibbonButtonPSIndex.Image = 3
        Me.AdxRibbonButtonPSIndex.ImageList = Me.ImageListEmployee
        Me.AdxRibbonButtonPSIndex.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSIndex.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSIndex.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonGroupPSPeriod
        '
        Me.AdxRibbonGroupPSPeriod.Caption = "Periods"
        Me.AdxRibbonGroupPSPeriod.Controls.Add(Me.AdxRibbonButtonPSPeriod)
        Me.AdxRibbonGroupPSPeriod.Controls.Add(Me.AdxRibbonButtonPSYtd)
        Me.AdxRibbonGroupPSPeriod.Controls.Add(Me.AdxRibbonButtonPSDefault)
        Me.AdxRibbonGroupPSPeriod.Controls.Add(Me.AdxRibbonButtonPSAll)
        Me.AdxRibbonGroupPSPeriod.Id = "adxRibbonGroup_294863e9b4ae4a568441336cb0b0ceae"
        Me.AdxRibbonGroupPSPeriod.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupPSPeriod.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonPSPeriod
        '
        Me.AdxRibbonButtonPSPeriod.Caption = "Period"
        Me.AdxRibbonButtonPSPeriod.Id = "adxRibbonButton_32a99190f5364a17b04881bdb6369467"
        Me.AdxRibbonButtonPSPeriod.Image = 14
        Me.AdxRibbonButtonPSPeriod.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSPeriod.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSPeriod.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSPeriod.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSYtd
        '
        Me.AdxRibbonButtonPSYtd.Caption = "Year to Date"
        Me.AdxRibbonButtonPSYtd.Id = "adxRibbonButton_aca3aef91b1b4f9685f67eb1f7f5109c"
        Me.AdxRibbonButtonPSYtd.Image = 38
        Me.AdxRibbonButtonPSYtd.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSYtd.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSYtd.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSYtd.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSDefault
        '
        Me.AdxRibbonButtonPSDefault.Caption = "Default"
        Me.AdxRibbonButtonPSDefault.Id = "adxRibbonButton_ad2311e3a6224183a0e10e6f0829cf57"
        Me.AdxRibbonButtonPSDefault.Image = 37
        Me.AdxRibbonButtonPSDefault.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSDefault.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSDefault.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSDefault.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSAll
        '
        Me.AdxRibbonButtonPSAll.Caption = "All"
        Me.AdxRibbonButtonPSAll.Id = "adxRibbonButton_02187aa7ee8d496bbb75f5695e9c076a"
        Me.AdxRibbonButtonPSAll.Image = 36
        Me.AdxRibbonButtonPSAll.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSAll.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSAll.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSAll.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonGroupPSFile
        '
        Me.AdxRibbonGroupPSFile.Caption = "File"
        Me.AdxRibbonGroupPSFile.Controls.Add(Me.AdxRibbonButtonPSPrint)
        Me.AdxRibbonGroupPSFile.Controls.Add(Me.AdxRibbonButtonPSSave)
        Me.AdxRibbonGroupPSFile.Controls.Add(Me.AdxRibbonButtonPSHelp)
        Me.AdxRibbonGroupPSFile.Controls.Add(Me.AdxRibbonButtonPSExit)
        Me.AdxRibbonGroupPSFile.Id = "adxRibbonGroup_29065306c61949099583b9bb1a0ccf4f"
        Me.AdxRibbonGroupPSFile.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroupPSFile.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButtonPSPrint
        '
        Me.AdxRibbonButtonPSPrint.Caption = "Print"
        Me.AdxRibbonButtonPSPrint.Id = "adxRibbonButton_1e4b62aa493d404298a8d9f505d3c746"
        Me.AdxRibbonButtonPSPrint.Image = 35
        Me.AdxRibbonButtonPSPrint.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSPrint.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSPrint.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSPrint.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSSave
        '
        Me.AdxRibbonButtonPSSave.Caption = "Save"
        Me.AdxRibbonButtonPSSave.Id = "adxRibbonButton_e175b99039f44797b2b4d2d15402eb87"
        Me.AdxRibbonButtonPSSave.Image = 4
        Me.AdxRibbonButtonPSSave.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSSave.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSSave.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSSave.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AdxRibbonButtonPSHelp
        '
        Me.AdxRibbonButtonPSHelp.Caption = "Help"
        Me.AdxRibbonButtonPSHelp.Id = "adxRibbonButton_b18b6d5b1d474d6fbb243bb81adb24cc"
        Me.AdxRibbonButtonPSHelp.Image = 20
        Me.AdxRibbonButtonPSHelp.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSHelp.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSHelp.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSHelp.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        Me.AdxRibbonButtonPSHelp.Visible = False
        '
        'AdxRibbonButtonPSExit
        '
        Me.AdxRibbonButtonPSExit.Caption = "Exit"
        Me.AdxRibbonButtonPSExit.Id = "adxRibbonButton_5ff46edca1a2463d9fc5fe5aa07b7b3a"
        Me.AdxRibbonButtonPSExit.Image = 5
        Me.AdxRibbonButtonPSExit.ImageList = Me.ImageListMain
        Me.AdxRibbonButtonPSExit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButtonPSExit.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButtonPSExit.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxRibbonXControlSizeLarge
        '
        'AddinModule
        '
        Me.AddinName = "GalnoTo"
        Me.SupportedApps = CType(1, AddinExpress.MSO.ADXOfficeHostApp)

    End Sub

End Class
