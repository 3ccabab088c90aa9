Imports System.Reflection
Imports System.Windows.Forms

' The message box and the module the host last loaded are one per process: run tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The add-in as Excel loads it: created by the host, then connected to the Excel stand-in.
''' </summary>
Public MustInherit Class HostedAddin
    Protected ReadOnly Excel As New Microsoft.Office.Interop.Excel.Application
    Protected ReadOnly Addin As New AddinModule
    Protected ReadOnly Ran As New List(Of String)

    Protected Sub New()
        Addin.Connect(Excel)
    End Sub

    Protected Function TabOf(caption As String) As ADXRibbonTab
        Return Addin.Tabs.Single(Function(t) t.Caption = caption)
    End Function

    ''' <summary>
    ''' Opens a workbook holding the macros of the expected calls, each noting its name and the
    ''' argument it got as name(argument); clicks every shown button of the tab, or of one of its
    ''' groups, by Id as the host does; and checks that the calls ran in that order.
    ''' </summary>
    Protected Sub AssertClicksRun(tabCaption As String, groupCaption As String, ParamArray calls() As String)
        For Each expected In calls
            Dim name = expected.Split("("c)(0)
            Excel.Macros(name) = Sub(args) Ran.Add(name & String.Concat(args.Select(Function(a) "(" & CStr(a) & ")")))
        Next
        For Each group In TabOf(tabCaption).Controls.Where(Function(g) groupCaption Is Nothing OrElse g.Caption = groupCaption)
            For Each button In group.Controls.Where(Function(b) b.Visible)
                Addin.Click(button.Id)
            Next
        Next
        Assert.Equal(calls, Ran)
    End Sub

    ''' <summary>
    ''' Makes the call, closing any message box it shows as a user would; returns that box's
    ''' caption and text, one line apart, or Nothing when none was shown.
    ''' </summary>
    Protected Shared Function MessageBoxOf(theCall As Action) As String
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                        shown = box.Text & vbNewLine & box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                        box.Close()
                    Next
                End Sub
            timer.Start()
            theCall()
        End Using
        Return shown
    End Function
End Class
