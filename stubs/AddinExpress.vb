' Stand-in for Add-in Express (AddinExpress.MSO): the add-in module, its ribbon tabs, groups and
' buttons, the registry key that makes Excel load the add-in, and the few members a host (Excel
' and Office) calls: connect the module, click a button by its Id, read the active tab.
Imports System.ComponentModel
Imports System.Linq
Imports Microsoft.Win32

Namespace AddinExpress.MSO

    Public Enum ADXRibbons
        ExcelWorkbook = 524288
    End Enum

    Public Enum ADXRibbonXControlSize
        adxRibbonXControlSizeLarge = 1
    End Enum

    Public Enum ADXOfficeHostApp
        Excel = 1
    End Enum

    Public Interface IRibbonControl
    End Interface

    Public Class ADXAddinModule
        Inherits Component

        Private Shared _current As ADXAddinModule

        Public Sub New()
            _current = Me
        End Sub

        Public Shared ReadOnly Property CurrentInstance As ADXAddinModule
            Get
                Return _current
            End Get
        End Property

        Public Property AddinName As String
        Public Property SupportedApps As ADXOfficeHostApp
        Public ReadOnly Property HostApplication As Object

        Public Overridable Function GetContainer() As IContainer
            Return Nothing
        End Function

        ''' <summary>Takes the module's tabs off the ribbon.</summary>
        Public Overridable Sub UninstallControls()
            For Each ribbonTab In Tabs.ToList()
                ribbonTab.Dispose()
            Next
        End Sub

        Public Shared Sub ADXRegister(t As Type)
            Using key = Registry.CurrentUser.CreateSubKey(AddinKey(t))
                key.SetValue("FriendlyName", ModuleOf(t).AddinName)
                key.SetValue("LoadBehavior", 3)
            End Using
        End Sub

        Public Shared Sub ADXUnregister(t As Type)
            Registry.CurrentUser.DeleteSubKeyTree(AddinKey(t), False)
            ModuleOf(t).UninstallControls()
        End Sub

        Private Shared Function AddinKey(t As Type) As String
            Return "Software\Microsoft\Office\Excel\Addins\" & Runtime.InteropServices.Marshal.GenerateProgIdForType(t)
        End Function

        ''' <summary>The loaded module of that type, or a new one as a registering installer makes.</summary>
        Private Shared Function ModuleOf(t As Type) As ADXAddinModule
            Return If(t.IsInstanceOfType(_current), _current, CType(Activator.CreateInstance(t), ADXAddinModule))
        End Function

        ''' <summary>The host connects the add-in, handing it its application object.</summary>
        Public Sub Connect(application As Object)
            _HostApplication = application
        End Sub

        ''' <summary>The module's tabs that are still on the ribbon.</summary>
        Public ReadOnly Property Tabs As IEnumerable(Of ADXRibbonTab)
            Get
                Return GetContainer().Components.OfType(Of ADXRibbonTab)()
            End Get
        End Property

        ''' <summary>The tab the host shows as active: the last one activated, while shown.</summary>
        Public ReadOnly Property ActiveTab As ADXRibbonTab
            Get
                Return Tabs.FirstOrDefault(Function(t) t.Active AndAlso t.Visible)
            End Get
        End Property

        ''' <summary>The host clicks the button with this Id.</summary>
        Public Sub Click(id As String)
            GetContainer().Components.OfType(Of ADXRibbonButton)().First(Function(b) b.Id = id).Click()
        End Sub
    End Class

    Public MustInherit Class ADXRibbonComponent
        Inherits Component

        Protected Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Caption As String
        Public Property Id As String
        Public Property Ribbons As ADXRibbons
        Public Property Visible As Boolean = True
    End Class

    Public Class ADXRibbonTab
        Inherits ADXRibbonComponent

        Private _disposed As Boolean

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property InsertBeforeIdMso As String
        Public ReadOnly Property Controls As New List(Of ADXRibbonGroup)
        Friend Property Active As Boolean

        ''' <summary>Makes this the host's active tab.</summary>
        Public Sub Activate()
            If _disposed Then Throw New ObjectDisposedException(Caption)
            For Each ribbonTab In Site.Container.Components.OfType(Of ADXRibbonTab)()
                ribbonTab.Active = ribbonTab Is Me
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            _disposed = True
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ADXRibbonGroup
        Inherits ADXRibbonComponent

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property ImageTransparentColor As Drawing.Color
        Public ReadOnly Property Controls As New List(Of ADXRibbonButton)
    End Class

    Public Class ADXRibbonButton
        Inherits ADXRibbonComponent
        Implements IRibbonControl

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property Description As String
        Public Property Image As Integer
        Public Property ImageList As Windows.Forms.ImageList
        Public Property ImageTransparentColor As Drawing.Color
        Public Property Size As ADXRibbonXControlSize

        Public Event OnClick(sender As Object, control As IRibbonControl, pressed As Boolean)

        Friend Sub Click()
            RaiseEvent OnClick(Me, Me, False)
        End Sub
    End Class

End Namespace
