Namespace Po
Partial Class SoftwareEditForm
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtVersion = New System.Windows.Forms.TextBox()
        Me.txtCopyright = New System.Windows.Forms.TextBox()
        Me.txtSite = New System.Windows.Forms.TextBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.logoPicture = New System.Windows.Forms.PictureBox()
        CType(Me.logoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(222, 276)
        Me.btnOK.Name = "button2"
        Me.btnOK.Size = New System.Drawing.Size(97, 37)
        Me.btnOK.TabIndex = 41
        Me.btnOK.Text = ""
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(52, 276)
        Me.btnCancel.Name = "button1"
        Me.btnCancel.Size = New System.Drawing.Size(97, 37)
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = ""
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(175, 208)
        Me.txtName.Name = "textBox6"
        Me.txtName.Size = New System.Drawing.Size(93, 20)
        Me.txtName.TabIndex = 39
        '
        'txtVersion
        '
        Me.txtVersion.Location = New System.Drawing.Point(175, 175)
        Me.txtVersion.Name = "textBox5"
        Me.txtVersion.Size = New System.Drawing.Size(93, 20)
        Me.txtVersion.TabIndex = 38
        '
        'txtCopyright
        '
        Me.txtCopyright.Location = New System.Drawing.Point(175, 140)
        Me.txtCopyright.Name = "textBox4"
        Me.txtCopyright.Size = New System.Drawing.Size(93, 20)
        Me.txtCopyright.TabIndex = 37
        '
        'txtSite
        '
        Me.txtSite.Location = New System.Drawing.Point(175, 105)
        Me.txtSite.Name = "textBox3"
        Me.txtSite.Size = New System.Drawing.Size(93, 20)
        Me.txtSite.TabIndex = 36
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(175, 70)
        Me.txtTitle.Name = "textBox2"
        Me.txtTitle.Size = New System.Drawing.Size(93, 20)
        Me.txtTitle.TabIndex = 35
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(175, 35)
        Me.txtCompany.Name = "textBox1"
        Me.txtCompany.Size = New System.Drawing.Size(93, 20)
        Me.txtCompany.TabIndex = 34
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = False
        Me.lblCopyright.Location = New System.Drawing.Point(49, 215)
        Me.lblCopyright.Name = "label6"
        Me.lblCopyright.Size = New System.Drawing.Size(62, 13)
        Me.lblCopyright.TabIndex = 33
        Me.lblCopyright.Text = ""
        '
        'lblName
        '
        Me.lblName.AutoSize = False
        Me.lblName.Location = New System.Drawing.Point(49, 143)
        Me.lblName.Name = "label5"
        Me.lblName.Size = New System.Drawing.Size(67, 13)
        Me.lblName.TabIndex = 32
        Me.lblName.Text = ""
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = False
        Me.lblCompany.Location = New System.Drawing.Point(49, 178)
        Me.lblCompany.Name = "label4"
        Me.lblCompany.Size = New System.Drawing.Size(64, 13)
        Me.lblCompany.TabIndex = 31
        Me.lblCompany.Text = ""
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = False
        Me.lblVersion.Location = New System.Drawing.Point(49, 108)
        Me.lblVersion.Name = "label3"
        Me.lblVersion.Size = New System.Drawing.Size(69, 13)
        Me.lblVersion.TabIndex = 30
        Me.lblVersion.Text = ""
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = False
        Me.lblTitle.Location = New System.Drawing.Point(49, 73)
        Me.lblTitle.Name = "label2"
        Me.lblTitle.Size = New System.Drawing.Size(67, 13)
        Me.lblTitle.TabIndex = 29
        Me.lblTitle.Text = ""
        '
        'lblSite
        '
        Me.lblSite.AutoSize = False
        Me.lblSite.Location = New System.Drawing.Point(49, 38)
        Me.lblSite.Name = "label1"
        Me.lblSite.Size = New System.Drawing.Size(87, 13)
        Me.lblSite.TabIndex = 28
        Me.lblSite.Text = ""
        '
        'logoPicture
        '
        Me.logoPicture.Location = New System.Drawing.Point(0, 0)
        Me.logoPicture.Name = "pictureBox1"
        Me.logoPicture.Size = New System.Drawing.Size(371, 350)
        Me.logoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.logoPicture.TabIndex = 42
        Me.logoPicture.TabStop = False
        '
        'SoftwareEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 349)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtVersion)
        Me.Controls.Add(Me.txtCopyright)
        Me.Controls.Add(Me.txtSite)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblSite)
        Me.Controls.Add(Me.logoPicture)
        Me.Name = "SoftwareEditForm"
        Me.Text = ""
        CType(Me.logoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnOK As System.Windows.Forms.Button
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents txtName As System.Windows.Forms.TextBox
    Private WithEvents txtVersion As System.Windows.Forms.TextBox
    Private WithEvents txtCopyright As System.Windows.Forms.TextBox
    Private WithEvents txtSite As System.Windows.Forms.TextBox
    Private WithEvents txtTitle As System.Windows.Forms.TextBox
    Private WithEvents txtCompany As System.Windows.Forms.TextBox
    Private WithEvents lblCopyright As System.Windows.Forms.Label
    Private WithEvents lblName As System.Windows.Forms.Label
    Private WithEvents lblCompany As System.Windows.Forms.Label
    Private WithEvents lblVersion As System.Windows.Forms.Label
    Private WithEvents lblTitle As System.Windows.Forms.Label
    Private WithEvents lblSite As System.Windows.Forms.Label
    Private WithEvents logoPicture As System.Windows.Forms.PictureBox
End Class
End Namespace
