<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 폼 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows 폼 디자이너에 필요합니다.
    '수정하려면 Windows 폼 디자이너를 사용하십시오.  
    '코드 편집기만 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnGetinfo = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtBirthday = New System.Windows.Forms.TextBox
        Me.rdoWoman = New System.Windows.Forms.RadioButton
        Me.rdoMan = New System.Windows.Forms.RadioButton
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 13)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(253, 21)
        Me.TextBox1.TabIndex = 0
        '
        'btnGetinfo
        '
        Me.btnGetinfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGetinfo.Location = New System.Drawing.Point(136, 197)
        Me.btnGetinfo.Name = "btnGetinfo"
        Me.btnGetinfo.Size = New System.Drawing.Size(133, 26)
        Me.btnGetinfo.TabIndex = 1
        Me.btnGetinfo.Text = "Get info"
        Me.btnGetinfo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Name :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Man :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "BirthDay :"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(90, 43)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(179, 21)
        Me.txtName.TabIndex = 5
        '
        'txtBirthday
        '
        Me.txtBirthday.Location = New System.Drawing.Point(90, 97)
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.Size = New System.Drawing.Size(179, 21)
        Me.txtBirthday.TabIndex = 7
        '
        'rdoWoman
        '
        Me.rdoWoman.AutoSize = True
        Me.rdoWoman.Location = New System.Drawing.Point(90, 71)
        Me.rdoWoman.Name = "rdoWoman"
        Me.rdoWoman.Size = New System.Drawing.Size(65, 16)
        Me.rdoWoman.TabIndex = 8
        Me.rdoWoman.TabStop = True
        Me.rdoWoman.Text = "Woman"
        Me.rdoWoman.UseVisualStyleBackColor = True
        '
        'rdoMan
        '
        Me.rdoMan.AutoSize = True
        Me.rdoMan.Location = New System.Drawing.Point(186, 70)
        Me.rdoMan.Name = "rdoMan"
        Me.rdoMan.Size = New System.Drawing.Size(48, 16)
        Me.rdoMan.TabIndex = 9
        Me.rdoMan.TabStop = True
        Me.rdoMan.Text = "Man"
        Me.rdoMan.UseVisualStyleBackColor = True
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(90, 136)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(179, 21)
        Me.txtPhone.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Phone :"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(90, 163)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(179, 21)
        Me.txtEmail.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Email :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 235)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rdoMan)
        Me.Controls.Add(Me.rdoWoman)
        Me.Controls.Add(Me.txtBirthday)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnGetinfo)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnGetinfo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtBirthday As System.Windows.Forms.TextBox
    Friend WithEvents rdoWoman As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMan As System.Windows.Forms.RadioButton
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
