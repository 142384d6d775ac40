Namespace Po
Partial Public Class ProducerForm

    ''' <summary>
    ''' Replaces this window with a new edit screen, closing it first rather than leaving both open.
    ''' </summary>
    Private Sub EditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

        Dim producerEditForm As New ProducerEditForm

        producerEditForm.Show()

    End Sub
End Class

End Namespace
