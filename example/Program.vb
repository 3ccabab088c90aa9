' A short host that plays Excel's part for GalnoTo, as Excel and the payroll workbook would: it
' opens a stand-in workbook with the macros named in a file, creates the add-in by its ProgId,
' connects it, then reads commands from standard input, one a line.
Module Program

    Sub Main(args As String())
        Dim excel As New Microsoft.Office.Interop.Excel.Application
        For Each line In File.ReadAllLines(args(0)).Where(Function(l) l.Trim() <> "")
            Dim name = line.Trim()
            excel.Macros(name) = Sub(macroArgs) Console.WriteLine("macro " & name & String.Concat(macroArgs.Select(Function(a) " with " & CStr(a))))
        Next
        Dim addin As AddinModule = CreateObject("GalnoTo.AddinModule")
        addin.Connect(excel)
        Console.WriteLine("commands: register, unregister, show, hide, tab NAME true|false, off, click CAPTION, quit")

        Dim command = Console.ReadLine()
        Do Until command Is Nothing OrElse command = "quit"
            Dim words = command.Split(" "c)
            Try
                Select Case words(0)
                    Case "register" : AddinModule.AddinRegister(GetType(AddinModule))
                    Case "unregister" : AddinModule.AddinUnregister(GetType(AddinModule))
                    Case "show" : addin.AdxMainRibbonShow()
                    Case "hide" : addin.AdxMainRibbonHide()
                    Case "tab" : addin.RibbonActivate(words(1), CBool(words(2)))
                    Case "off" : addin.RibbonsDeActivate()
                    Case "click" : addin.Click(ShownButtons(addin).First(Function(b) b.Caption = command.Substring(6)).Id)
                    Case Else : Console.WriteLine("unknown command: " & command)
                End Select
            Catch e As Exception
                Console.WriteLine("error: " & e.Message)
            End Try
            Console.WriteLine("tabs: " & String.Join(", ", addin.Tabs.Where(Function(t) t.Visible).Select(Function(t) t.Caption)))
            Console.WriteLine("active: " & addin.ActiveTab?.Caption)
            Console.WriteLine("buttons: " & String.Join(", ", ShownButtons(addin).Select(Function(b) b.Caption)))
            command = Console.ReadLine()
        Loop
    End Sub

    ''' <summary>The shown buttons of the active tab.</summary>
    Private Function ShownButtons(addin As AddinModule) As IEnumerable(Of AddinExpress.MSO.ADXRibbonButton)
        If addin.ActiveTab Is Nothing Then Return {}
        Return addin.ActiveTab.Controls.SelectMany(Function(g) g.Controls).Where(Function(b) b.Visible)
    End Function

End Module
