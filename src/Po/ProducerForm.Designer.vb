Namespace Po
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProducerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.EditBtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'EditBtn
        '
        Me.EditBtn.Location = New System.Drawing.Point(13, 13)
        Me.EditBtn.Name = "button1"
        Me.EditBtn.Size = New System.Drawing.Size(97, 37)
        Me.EditBtn.TabIndex = 0
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.UseVisualStyleBackColor = True
        AddHandler Me.EditBtn.Click, AddressOf Me.EditBtn_Click
        '
        'ProducerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 63)
        Me.Controls.Add(Me.EditBtn)
        Me.Name = "ProducerForm"
        Me.Text = "Producers"
        Me.ResumeLayout(False)

    End Sub
    Private EditBtn As System.Windows.Forms.Button
End Class
End Namespace
