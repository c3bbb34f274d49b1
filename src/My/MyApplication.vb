' At startup, two AssemblyResolve handlers are registered so that when the runtime cannot locate
' Newtonsoft.Json or MetroSet_UI, it loads the assembly from bytes embedded in the project
' resources.
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Namespace My
Partial Friend Class MyApplication

    Private Sub AppStart(ByVal sender As Object, ByVal e As StartupEventArgs) Handles Me.Startup

        ' Each handler returns Nothing for names it does not match, leaving the lookup to the
        ' other handler.
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf LoadNewtonSoft
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf LoadMetroSetUI

    End Sub

    Private Function LoadNewtonSoft(ByVal sender As Object, ByVal args As System.ResolveEventArgs) As System.Reflection.Assembly

        ' Parsing the full display name lets the check compare only the simple name, so any
        ' requested version or culture matches.
        Dim dllAssembly = New AssemblyName(args.Name)

        If dllAssembly.Name = "Newtonsoft.Json" Then

            Return Reflection.Assembly.Load(My.Resources.Newtonsoft_Json)

        Else

            Return Nothing

        End If

    End Function

    Private Function LoadMetroSetUI(ByVal sender As Object, ByVal args As System.ResolveEventArgs) As System.Reflection.Assembly

        Dim dllAssembly = New AssemblyName(args.Name)

        If dllAssembly.Name = "MetroSet_UI" Then

            Return Reflection.Assembly.Load(My.Resources.MetroSet_UI)

        Else

            Return Nothing

        End If

    End Function
End Class
End Namespace
