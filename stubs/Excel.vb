' Stand-in for Excel and the Excel interop assembly (Microsoft.Office.Interop.Excel): only the
' application's Run, and a plain application object that holds the open workbook's macros.
Imports System.Collections.Generic
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    Public Interface _Application
        Function Run(Macro As Object, <[Optional]> Arg1 As Object) As Object
    End Interface

    Public Class Application
        Implements _Application

        ''' <summary>The open workbook's macros by name; each gets the arguments Run was given.</summary>
        Public ReadOnly Property Macros As New Dictionary(Of String, Action(Of Object()))

        Public Function Run(Macro As Object, <[Optional]> Arg1 As Object) As Object Implements _Application.Run
            Dim found As Action(Of Object()) = Nothing
            If Not Macros.TryGetValue(CStr(Macro), found) Then
                Throw New COMException("Cannot run the macro '" & CStr(Macro) & "'. The macro may not be available in this workbook or all macros may be disabled.", &H800A03EC)
            End If
            found(If(TypeOf Arg1 Is System.Reflection.Missing, New Object() {}, New Object() {Arg1}))
            Return Nothing
        End Function
    End Class

End Namespace
