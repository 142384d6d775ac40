Namespace Po
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProducerEditForm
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
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.PepSecLastNameTextBox = New System.Windows.Forms.TextBox
        Me.PepScoreTxtBox = New System.Windows.Forms.TextBox
        Me.PepLastNameTextBox = New System.Windows.Forms.TextBox
        Me.PepSecNameTextBox = New System.Windows.Forms.TextBox
        Me.PepNameTextBox = New System.Windows.Forms.TextBox
        Me.PepScoreLabel = New System.Windows.Forms.Label
        Me.PepSecLastNameLabel = New System.Windows.Forms.Label
        Me.PepLastNameLabel = New System.Windows.Forms.Label
        Me.PepSecNameLabel = New System.Windows.Forms.Label
        Me.PepNameLabel = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(183, 263)
        Me.CancelBtn.Name = "button2"
        Me.CancelBtn.Size = New System.Drawing.Size(97, 37)
        Me.CancelBtn.TabIndex = 40
        Me.CancelBtn.Text = "Cancel"
        Me.CancelBtn.UseVisualStyleBackColor = True
        AddHandler Me.CancelBtn.Click, AddressOf Me.CancelBtn_Click
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(13, 263)
        Me.OkBtn.Name = "button1"
        Me.OkBtn.Size = New System.Drawing.Size(97, 37)
        Me.OkBtn.TabIndex = 39
        Me.OkBtn.Text = "Ok"
        Me.OkBtn.UseVisualStyleBackColor = True
        AddHandler Me.OkBtn.Click, AddressOf Me.OKBtn_Click
        '
        'PepSecLastNameTextBox
        '
        Me.PepSecLastNameTextBox.Location = New System.Drawing.Point(140, 181)
        Me.PepSecLastNameTextBox.Name = "textBox5"
        Me.PepSecLastNameTextBox.Size = New System.Drawing.Size(93, 20)
        Me.PepSecLastNameTextBox.TabIndex = 38
        AddHandler Me.PepSecLastNameTextBox.TextChanged, AddressOf Me.PepSecLastNameTextBox_TextChanged
        '
        'PepScoreTxtBox
        '
        Me.PepScoreTxtBox.Location = New System.Drawing.Point(140, 146)
        Me.PepScoreTxtBox.Name = "textBox4"
        Me.PepScoreTxtBox.Size = New System.Drawing.Size(93, 20)
        Me.PepScoreTxtBox.TabIndex = 37
        AddHandler Me.PepScoreTxtBox.TextChanged, AddressOf Me.PepScoreTxtBox_TextChanged
        '
        'PepLastNameTextBox
        '
        Me.PepLastNameTextBox.Location = New System.Drawing.Point(140, 111)
        Me.PepLastNameTextBox.Name = "textBox3"
        Me.PepLastNameTextBox.Size = New System.Drawing.Size(93, 20)
        Me.PepLastNameTextBox.TabIndex = 36
        AddHandler Me.PepLastNameTextBox.TextChanged, AddressOf Me.PepLastNameTextBox_TextChanged
        '
        'PepSecNameTextBox
        '
        Me.PepSecNameTextBox.Location = New System.Drawing.Point(140, 76)
        Me.PepSecNameTextBox.Name = "textBox2"
        Me.PepSecNameTextBox.Size = New System.Drawing.Size(93, 20)
        Me.PepSecNameTextBox.TabIndex = 35
        AddHandler Me.PepSecNameTextBox.TextChanged, AddressOf Me.PepSecNameTextBox_TextChanged
        '
        'PepNameTextBox
        '
        Me.PepNameTextBox.Location = New System.Drawing.Point(140, 41)
        Me.PepNameTextBox.Name = "textBox1"
        Me.PepNameTextBox.Size = New System.Drawing.Size(93, 20)
        Me.PepNameTextBox.TabIndex = 34
        AddHandler Me.PepNameTextBox.TextChanged, AddressOf Me.PepNameTextBox_TextChanged
        '
        'PepScoreLabel
        '
        Me.PepScoreLabel.AutoSize = True
        Me.PepScoreLabel.Location = New System.Drawing.Point(14, 149)
        Me.PepScoreLabel.Name = "label5"
        Me.PepScoreLabel.Size = New System.Drawing.Size(92, 13)
        Me.PepScoreLabel.TabIndex = 33
        Me.PepScoreLabel.Text = "Producer Scores:"
        AddHandler Me.PepScoreLabel.Click, AddressOf Me.PepScoreLabel_Click
        '
        'PepSecLastNameLabel
        '
        Me.PepSecLastNameLabel.AutoSize = True
        Me.PepSecLastNameLabel.Location = New System.Drawing.Point(14, 184)
        Me.PepSecLastNameLabel.Name = "label4"
        Me.PepSecLastNameLabel.Size = New System.Drawing.Size(57, 13)
        Me.PepSecLastNameLabel.TabIndex = 32
        Me.PepSecLastNameLabel.Text = "label4"
        AddHandler Me.PepSecLastNameLabel.Click, AddressOf Me.PepSecLastNameLabel_Click
        '
        'PepLastNameLabel
        '
        Me.PepLastNameLabel.AutoSize = True
        Me.PepLastNameLabel.Location = New System.Drawing.Point(14, 114)
        Me.PepLastNameLabel.Name = "label3"
        Me.PepLastNameLabel.Size = New System.Drawing.Size(44, 13)
        Me.PepLastNameLabel.TabIndex = 31
        Me.PepLastNameLabel.Text = "label3"
        AddHandler Me.PepLastNameLabel.Click, AddressOf Me.PepLastNameLabel_Click
        '
        'PepSecNameLabel
        '
        Me.PepSecNameLabel.AutoSize = True
        Me.PepSecNameLabel.Location = New System.Drawing.Point(14, 79)
        Me.PepSecNameLabel.Name = "label2"
        Me.PepSecNameLabel.Size = New System.Drawing.Size(41, 13)
        Me.PepSecNameLabel.TabIndex = 30
        Me.PepSecNameLabel.Text = "label2"
        AddHandler Me.PepSecNameLabel.Click, AddressOf Me.PepSecNameLabel_Click
        '
        'PepNameLabel
        '
        Me.PepNameLabel.AutoSize = True
        Me.PepNameLabel.Location = New System.Drawing.Point(14, 44)
        Me.PepNameLabel.Name = "label1"
        Me.PepNameLabel.Size = New System.Drawing.Size(39, 13)
        Me.PepNameLabel.TabIndex = 29
        Me.PepNameLabel.Text = "label1"
        AddHandler Me.PepNameLabel.Click, AddressOf Me.PepNameLabel_Click
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox1.Name = "pictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(293, 322)
        Me.PictureBox1.TabIndex = 41
        Me.PictureBox1.TabStop = False
        '
        'ProducerEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 323)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.PepSecLastNameTextBox)
        Me.Controls.Add(Me.PepScoreTxtBox)
        Me.Controls.Add(Me.PepLastNameTextBox)
        Me.Controls.Add(Me.PepSecNameTextBox)
        Me.Controls.Add(Me.PepNameTextBox)
        Me.Controls.Add(Me.PepScoreLabel)
        Me.Controls.Add(Me.PepSecLastNameLabel)
        Me.Controls.Add(Me.PepLastNameLabel)
        Me.Controls.Add(Me.PepSecNameLabel)
        Me.Controls.Add(Me.PepNameLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "ProducerEditForm"
        Me.Text = ""
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private CancelBtn As System.Windows.Forms.Button
    Private OkBtn As System.Windows.Forms.Button
    Private PepSecLastNameTextBox As System.Windows.Forms.TextBox
    Private PepScoreTxtBox As System.Windows.Forms.TextBox
    Private PepLastNameTextBox As System.Windows.Forms.TextBox
    Private PepSecNameTextBox As System.Windows.Forms.TextBox
    Private PepNameTextBox As System.Windows.Forms.TextBox
    Private PepScoreLabel As System.Windows.Forms.Label
    Private PepSecLastNameLabel As System.Windows.Forms.Label
    Private PepLastNameLabel As System.Windows.Forms.Label
    Private PepSecNameLabel As System.Windows.Forms.Label
    Private PepNameLabel As System.Windows.Forms.Label
    Private PictureBox1 As System.Windows.Forms.PictureBox
End Class
End Namespace
