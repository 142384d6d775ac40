' Lets the user leave the producer edit screen by either button: each one closes this form and
' then opens a fresh ProducerForm. No entered text is read or stored here, and the text and label
' handlers have empty bodies.
Namespace Po
Partial Public Class ProducerEditForm

    ''' <summary>
    ''' Reads none of the text boxes, so the edited values are not passed on to the producer form.
    ''' </summary>
    Private Sub OKBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Close does not end this handler, so the lines below still run after the form starts
        ' closing.
        Me.Close()

        ' A new instance is made on each click rather than reusing an existing producer form.
        Dim producerForm As New ProducerForm ' define a producerform to be called

        producerForm.Show() ' call the producer form after clicking the ok button


    End Sub

    Private Sub PepSecLastNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepSecNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepScoreTxtBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepLastNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same close-then-open sequence as the OK button.
        Me.Close()

        Dim producerForm As New ProducerForm

        producerForm.Show()

    End Sub

    Private Sub PepSecNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepLastNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepScoreLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepSecLastNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PepNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

End Namespace
