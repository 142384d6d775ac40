Imports ExtensionMethodProject
Imports ListExtensionHelpers

Public Class ClassTests

    ''' <summary>
    ''' Adds nothing, so it fails IsIntegerList only for being a subclass.
    ''' </summary>
    Private Class DerivedList
        Inherits List(Of Integer)
    End Class

    <Fact>
    Public Sub IsIntegerListMatchesOnlyTheExactListType()
        ' Only the exact List(Of Integer) must pass; a different element type or a subclass must
        ' fail.
        Dim check As New ListExtensions(Of Integer)
        Assert.True(check.IsIntegerList(GetType(List(Of Integer))))
        Assert.False(check.IsIntegerList(GetType(List(Of String))))
        Assert.False(check.IsIntegerList(GetType(DerivedList)))
    End Sub

    <Fact>
    Public Sub Test1AndTest2WriteTheirLines()
        Dim output As New IO.StringWriter
        Dim original = Console.Out
        ' Captures console output; Finally restores the real writer even if a call throws.
        Console.SetOut(output)
        Try
            Dim testClass As New TestClass
            testClass.Test1()
            testClass.Test2()
        Finally
            Console.SetOut(original)
        End Try
        ' Order matters: Test1's line, then Test2's, each ending in a newline.
        Assert.Equal("Test 1 Method Of Test Class" & Environment.NewLine & "Test 2 Method Of Test Class" & Environment.NewLine, output.ToString())
    End Sub
End Class
