' Two parameterless methods each print a fixed line naming themselves to the console, and the
' class keeps no state.
Imports System.Runtime.CompilerServices
Namespace ExtensionMethodProject
Public Class TestClass
    Public Sub Test1()
        Console.WriteLine("Test 1 Method Of Test Class")
    End Sub
    Public Sub Test2()
        Console.WriteLine("Test 2 Method Of Test Class")
    End Sub
End Class
End Namespace
