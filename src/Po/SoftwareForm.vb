Namespace Po
Partial Public Class SoftwareForm

  Public Sub New()
    MyBase.New()

    'This call is required by the IDE.
    InitializeComponent()

  End Sub

  'Edit button click
  Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
    Me.Close()
    Dim form As Form = New SoftwareEditForm()
    form.Show()
  End Sub
End Class
End Namespace
