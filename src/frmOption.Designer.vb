<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRet As System.Windows.Forms.Button
    Friend WithEvents rbMail_BASP As System.Windows.Forms.RadioButton
    Friend WithEvents rbMail_CDO As System.Windows.Forms.RadioButton
    Friend WithEvents rbHelp_LOCAL As System.Windows.Forms.RadioButton
    Friend WithEvents rbHelp_NET As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbAuth As System.Windows.Forms.CheckBox
    Friend WithEvents tbUser As System.Windows.Forms.TextBox
    Friend WithEvents tbPass As System.Windows.Forms.TextBox
    Friend WithEvents cbLogin As System.Windows.Forms.ComboBox
    Friend WithEvents rbMail_DotNet As System.Windows.Forms.RadioButton
    Friend WithEvents rbMail_BSMTP As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnRet = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbMail_DotNet = New System.Windows.Forms.RadioButton
        Me.rbMail_BSMTP = New System.Windows.Forms.RadioButton
        Me.rbMail_CDO = New System.Windows.Forms.RadioButton
        Me.rbMail_BASP = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbHelp_NET = New System.Windows.Forms.RadioButton
        Me.rbHelp_LOCAL = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbLogin = New System.Windows.Forms.ComboBox
        Me.tbPass = New System.Windows.Forms.TextBox
        Me.tbUser = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbAuth = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRet
        '
        Me.btnRet.Location = New System.Drawing.Point(191, 197)
        Me.btnRet.Name = "btnRet"
        Me.btnRet.Size = New System.Drawing.Size(105, 25)
        Me.btnRet.TabIndex = 0
        Me.btnRet.Text = "戻る"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbMail_DotNet)
        Me.GroupBox1.Controls.Add(Me.rbMail_BSMTP)
        Me.GroupBox1.Controls.Add(Me.rbMail_CDO)
        Me.GroupBox1.Controls.Add(Me.rbMail_BASP)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(144, 128)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "メール送信方法"
        '
        'rbMail_DotNet
        '
        Me.rbMail_DotNet.Checked = True
        Me.rbMail_DotNet.Location = New System.Drawing.Point(16, 26)
        Me.rbMail_DotNet.Name = "rbMail_DotNet"
        Me.rbMail_DotNet.Size = New System.Drawing.Size(96, 16)
        Me.rbMail_DotNet.TabIndex = 4
        Me.rbMail_DotNet.TabStop = True
        Me.rbMail_DotNet.Text = ".NET標準"
        '
        'rbMail_BSMTP
        '
        Me.rbMail_BSMTP.Enabled = False
        Me.rbMail_BSMTP.Location = New System.Drawing.Point(16, 48)
        Me.rbMail_BSMTP.Name = "rbMail_BSMTP"
        Me.rbMail_BSMTP.Size = New System.Drawing.Size(96, 16)
        Me.rbMail_BSMTP.TabIndex = 3
        Me.rbMail_BSMTP.Text = "BSMTP使用"
        Me.rbMail_BSMTP.Visible = False
        '
        'rbMail_CDO
        '
        Me.rbMail_CDO.Enabled = False
        Me.rbMail_CDO.Location = New System.Drawing.Point(16, 48)
        Me.rbMail_CDO.Name = "rbMail_CDO"
        Me.rbMail_CDO.Size = New System.Drawing.Size(96, 16)
        Me.rbMail_CDO.TabIndex = 1
        Me.rbMail_CDO.Text = "CDOSYS使用"
        Me.rbMail_CDO.Visible = False
        '
        'rbMail_BASP
        '
        Me.rbMail_BASP.Enabled = False
        Me.rbMail_BASP.Location = New System.Drawing.Point(16, 24)
        Me.rbMail_BASP.Name = "rbMail_BASP"
        Me.rbMail_BASP.Size = New System.Drawing.Size(96, 16)
        Me.rbMail_BASP.TabIndex = 0
        Me.rbMail_BASP.Text = "BASP21使用"
        Me.rbMail_BASP.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbHelp_NET)
        Me.GroupBox2.Controls.Add(Me.rbHelp_LOCAL)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 142)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(144, 80)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ヘルプ"
        '
        'rbHelp_NET
        '
        Me.rbHelp_NET.Location = New System.Drawing.Point(16, 46)
        Me.rbHelp_NET.Name = "rbHelp_NET"
        Me.rbHelp_NET.Size = New System.Drawing.Size(112, 16)
        Me.rbHelp_NET.TabIndex = 1
        Me.rbHelp_NET.Text = "ネットヘルプ使用"
        '
        'rbHelp_LOCAL
        '
        Me.rbHelp_LOCAL.Location = New System.Drawing.Point(16, 24)
        Me.rbHelp_LOCAL.Name = "rbHelp_LOCAL"
        Me.rbHelp_LOCAL.Size = New System.Drawing.Size(120, 16)
        Me.rbHelp_LOCAL.TabIndex = 0
        Me.rbHelp_LOCAL.Text = "ローカルヘルプ使用"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.cbLogin)
        Me.GroupBox3.Controls.Add(Me.tbPass)
        Me.GroupBox3.Controls.Add(Me.tbUser)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.cbAuth)
        Me.GroupBox3.Location = New System.Drawing.Point(160, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(144, 128)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SMTP AUTH（認証）"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "方式"
        '
        'cbLogin
        '
        Me.cbLogin.Items.AddRange(New Object() {"LOGIN"})
        Me.cbLogin.Location = New System.Drawing.Point(48, 96)
        Me.cbLogin.Name = "cbLogin"
        Me.cbLogin.Size = New System.Drawing.Size(88, 20)
        Me.cbLogin.TabIndex = 5
        Me.cbLogin.Text = "LOGIN"
        '
        'tbPass
        '
        Me.tbPass.Location = New System.Drawing.Point(48, 72)
        Me.tbPass.Name = "tbPass"
        Me.tbPass.Size = New System.Drawing.Size(88, 19)
        Me.tbPass.TabIndex = 4
        '
        'tbUser
        '
        Me.tbUser.Location = New System.Drawing.Point(48, 48)
        Me.tbUser.Name = "tbUser"
        Me.tbUser.Size = New System.Drawing.Size(88, 19)
        Me.tbUser.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "PASS"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "USER"
        '
        'cbAuth
        '
        Me.cbAuth.Location = New System.Drawing.Point(8, 24)
        Me.cbAuth.Name = "cbAuth"
        Me.cbAuth.Size = New System.Drawing.Size(128, 16)
        Me.cbAuth.TabIndex = 0
        Me.cbAuth.Text = "使用"
        '
        'frmOption
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(314, 230)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnRet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmOption"
        Me.Text = "オプションの設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
