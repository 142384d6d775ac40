Namespace Po
Partial Public Class SoftwareEditForm

  Public Sub New()
    MyBase.New()

    'This call is required by the IDE.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call.

  End Sub

  'Cancel and OK button click
  Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click, btnOK.Click
    Me.Close()
    Dim form As Form = New SoftwareForm()
    form.Show()
  End Sub
End Class
End Namespace
