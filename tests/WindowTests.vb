Imports Po

''' <summary>
''' Dispose closes whatever forms a test leaves open, so each test starts with none.
''' </summary>
Public Class WindowTests
    Implements IDisposable

    ' Shows the form, clicks the button with that designer name, and expects the form closed and one TNext open.
    Private Shared Sub ClickAndExpect(Of TNext As Form)(ByVal form As Form, ByVal buttonName As String)
        ' Shown first, since a hidden button cannot be clicked with PerformClick.
        form.Show()
        ' Find looks only at direct children; Single fails if the name is missing or repeated.
        CType(form.Controls.Find(buttonName, False).Single(), Button).PerformClick()
        ' Close on a shown, non-modal form disposes it, so IsDisposed proves the handler closed
        ' it.
        Assert.True(form.IsDisposed)
        Assert.Single(Application.OpenForms.OfType(Of TNext)())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copies the collection first, since closing a form removes it from OpenForms during the
        ' loop.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub ProducerFormButtonOpensTheEditScreen()
        ClickAndExpect(Of ProducerEditForm)(New ProducerForm, "button1")
    End Sub

    <Theory, InlineData("button1"), InlineData("button2")>
    Public Sub ProducerEditFormOkAndCancelReturnToProducerForm(ByVal buttonName As String)
        ClickAndExpect(Of ProducerForm)(New ProducerEditForm, buttonName)
    End Sub

    <Fact>
    Public Sub SoftwareFormButtonOpensTheEditScreen()
        ClickAndExpect(Of SoftwareEditForm)(New SoftwareForm, "button1")
    End Sub

    <Theory, InlineData("button1"), InlineData("button2")>
    Public Sub SoftwareEditFormCancelAndOkReturnToSoftwareForm(ByVal buttonName As String)
        ClickAndExpect(Of SoftwareForm)(New SoftwareEditForm, buttonName)
    End Sub

    <Fact>
    Public Sub SoftwareEditFormLabelsKeepAWidthSoMonoShowsItsControls()
        ' Under Mono, a label of width 0 leaves the picture box over the text boxes and buttons.
        Dim form As New SoftwareEditForm
        form.Show()
        Assert.All(form.Controls.OfType(Of Label)(), Sub(label) Assert.NotEqual(0, label.Width))
    End Sub

    <Fact>
    Public Sub MainShowsBothWindowsAndEndsWhenTheLastIsClosed()
        Dim shown As String = Nothing
        Dim ticks = 0
        ' A WinForms timer fires on Main's message loop, letting the test act from inside
        ' Application.Run.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                ' First tick: record which windows Main opened, then close them all, which should
                ' end the loop.
                If ticks = 1 Then
                    Dim open = Application.OpenForms.Cast(Of Form)().ToList()
                    shown = String.Join(",", open.Select(Function(f) f.GetType().Name))
                    open.ForEach(Sub(f) f.Close())
                ElseIf ticks = 10 Then
                    Application.ExitThread() ' Main's loop did not end by itself
                End If
            End Sub
        timer.Start()
        ' Blocks until the loop exits, by the idle check or the tenth-tick fallback near two
        ' seconds.
        Program.Main()
        timer.Dispose()
        Assert.Equal("ProducerForm,SoftwareForm", shown)
        ' Fewer than ten ticks means the loop ended on its own.
        Assert.True(ticks < 10, "Main did not end after its windows were closed")
    End Sub
End Class
