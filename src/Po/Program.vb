Namespace Po
Module Program

    Sub Main()
        Dim producerForm As New ProducerForm
        producerForm.Show()
        Dim softwareForm As New SoftwareForm
        softwareForm.Show()

        ' Every window closes itself before it shows the next, so none can be the loop's main form.
        AddHandler Application.Idle, AddressOf ExitWhenNoFormIsOpen
        Application.Run()
    End Sub

    Private Sub ExitWhenNoFormIsOpen(ByVal sender As Object, ByVal e As EventArgs)
        If Application.OpenForms.Count = 0 Then Application.ExitThread()
    End Sub
End Module
End Namespace
