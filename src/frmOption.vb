''' <summary>
''' Options dialog that reads and writes settings held outside this class. Loading copies
''' strUseMail, strUseHelp and the authentication values into the controls. The return button copies
''' them back and hides the form rather than closing it. The mail radio buttons enable GroupBox3
''' only for BASP and DOTNET, the same two methods for which authentication values are kept.
''' </summary>
Public Class frmOption

    Private Sub btnRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRet.Click

        ' If no mail radio button is checked, strUseMail keeps its previous value.
        If rbMail_BASP.Checked = True Then
            strUseMail = "BASP"
        ElseIf rbMail_CDO.Checked = True Then
            strUseMail = "CDO"
        ElseIf rbMail_BSMTP.Checked = True Then
            strUseMail = "BSMTP"
        ElseIf rbMail_DotNet.Checked = True Then
            strUseMail = "DOTNET"
        End If

        If rbHelp_LOCAL.Checked = True Then
            strUseHelp = "LOCAL"
        Else
            strUseHelp = "NET"
        End If

        ' An empty login field becomes LOGIN, so the login value saved with authentication is
        ' never empty.
        If cbLogin.Text = "" Then
            cbLogin.Text = "LOGIN"
        End If

        ' Authentication is saved only when the box is ticked and the mail method is BASP or
        ' DOTNET; otherwise intAuthUse is 0 and all three strings are cleared. For example,
        ' ticking the box with CDO selected still stores 0.
        If cbAuth.Checked = True And (strUseMail = "BASP" Or strUseMail = "DOTNET") Then
            intAuthUse = 1
            strAuthUser = Me.tbUser.Text
            strAuthPass = Me.tbPass.Text
            strAuthLogin = Me.cbLogin.Text
        Else
            intAuthUse = 0
            strAuthUser = ""
            strAuthPass = ""
            strAuthLogin = ""
        End If

        Me.Hide()
    End Sub

    Private Sub frmOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If strUseMail = "BASP" Then
            Me.rbMail_BASP.Checked = True
        ElseIf strUseMail = "CDO" Then
            Me.rbMail_CDO.Checked = True
        ElseIf strUseMail = "BSMTP" Then
            Me.rbMail_BSMTP.Checked = True
        ElseIf strUseMail = "DOTNET" Then
            Me.rbMail_DotNet.Checked = True
        End If

        If strUseHelp = "LOCAL" Then
            Me.rbHelp_LOCAL.Checked = True
        ElseIf strUseHelp = "NET" Then
            Me.rbHelp_NET.Checked = True
        End If

        ' The authentication fields are filled from the stored values only when intAuthUse is
        ' exactly 1.
        If intAuthUse = 1 Then
            Me.cbAuth.Checked = True
            Me.tbUser.Text = strAuthUser
            Me.tbPass.Text = strAuthPass
            Me.cbLogin.Text = strAuthLogin
        End If

    End Sub

    Private Sub rbMail_BASP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMail_BASP.CheckedChanged
        GroupBox3.Enabled = True
    End Sub

    Private Sub rbMail_CDO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMail_CDO.CheckedChanged
        GroupBox3.Enabled = False
    End Sub

    Private Sub rbMail_BSMTP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMail_BSMTP.CheckedChanged
        GroupBox3.Enabled = False
    End Sub

    Private Sub rbMail_DotNet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMail_DotNet.CheckedChanged
        GroupBox3.Enabled = True
    End Sub
End Class
