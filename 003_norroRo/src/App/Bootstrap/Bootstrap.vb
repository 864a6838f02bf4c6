Imports System.Reflection

Namespace App.Bootstrap
    Friend Delegate Function StringResolver(key As Integer) As String

    Friend Module AssemblySource
        Friend ReadOnly uk As Func(Of Assembly) = Function() Assembly.GetExecutingAssembly()
    End Module

    Friend Module CultureNormalizer
        Friend ReadOnly ue As Func(Of Assembly, String) = Function(asm) asm.FullName
        Friend ReadOnly ug As Func(Of Assembly, String) = Function(asm) asm.GetName().Name
        Friend ReadOnly Normalize As Func(Of String, String) = Function(culture) culture.ToUpperInvariant()
    End Module

    Friend Module PermissionCheck
        Friend ReadOnly um As Func(Of String, String, Boolean) = AddressOf String.Equals
    End Module

    Friend Module Formatter
        Friend ReadOnly Concat As Func(Of String, String, String, String, String) = AddressOf String.Concat
    End Module
End Namespace
