<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.btnShow = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkBinary = New System.Windows.Forms.CheckBox()
        Me.chkHexa = New System.Windows.Forms.CheckBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(8, 121)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(119, 40)
        Me.btnShow.TabIndex = 0
        Me.btnShow.Text = "결과보기"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "숫자를 입력해주세요."
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(143, 23)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(123, 21)
        Me.txtInput.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkBinary)
        Me.GroupBox1.Controls.Add(Me.chkHexa)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtInput)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(282, 94)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "데이터변환"
        '
        'chkBinary
        '
        Me.chkBinary.AutoSize = True
        Me.chkBinary.Location = New System.Drawing.Point(162, 58)
        Me.chkBinary.Name = "chkBinary"
        Me.chkBinary.Size = New System.Drawing.Size(94, 16)
        Me.chkBinary.TabIndex = 4
        Me.chkBinary.Text = "2진수로 변환"
        Me.chkBinary.UseVisualStyleBackColor = True
        '
        'chkHexa
        '
        Me.chkHexa.AutoSize = True
        Me.chkHexa.Location = New System.Drawing.Point(30, 57)
        Me.chkHexa.Name = "chkHexa"
        Me.chkHexa.Size = New System.Drawing.Size(100, 16)
        Me.chkHexa.TabIndex = 3
        Me.chkHexa.Text = "16진수로 변환"
        Me.chkHexa.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(169, 121)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(119, 40)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "끝내기"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 173)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnShow)
        Me.Name = "Form1"
        Me.Text = "10진수를 2진수, 16진수로 바꾸기"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBinary As System.Windows.Forms.CheckBox
    Friend WithEvents chkHexa As System.Windows.Forms.CheckBox
    Friend WithEvents btnExit As System.Windows.Forms.Button

End Class
