' Holds two shared integer fields on the form class, visible throughout the assembly.
Namespace WindowsApp
Public Class Form1

''' <summary>
''' Being Shared, each field holds one value for every Form1 instance.
''' </summary>
Friend Shared Kotie As Int32 = 0
Friend Shared lporemao As Int32 = 48
End Class
End Namespace
