Imports Xunit

''' <summary>
''' Each test seeds the shared settings, drives a modal frmOption and checks what it shows or what
''' btnRet writes back.
''' </summary>
Public Class OptionTests
    Private Sub Store(mail As String, help As String, authUse As Integer, user As String, pass As String, login As String)
        strUseMail = mail : strUseHelp = help : intAuthUse = authUse
        strAuthUser = user : strAuthPass = pass : strAuthLogin = login
    End Sub

    <Fact>
    Public Sub Start_ShowsStoredSettingsAndReturnStoresWhatTheDialogHolds()
        ' Main shows the splash first; WithModal waits for a visible frmOption, so the splash must
        ' close on its own.
        Store("BASP", "LOCAL", 1, "taro", "secret", "PLAIN")
        Dim shown As String = Nothing
        WithModal(Of frmOption)(AddressOf modMain.Main,
            Sub(f)
                ' One joined string lets a single assertion report every control state; GroupBox3
                ' should be enabled for BASP.
                shown = String.Join("|", f.rbMail_BASP.Checked, f.rbHelp_LOCAL.Checked, f.cbAuth.Checked,
                                    f.tbUser.Text, f.tbPass.Text, f.cbLogin.Text, f.GroupBox3.Enabled)
                f.tbUser.Text = "hanako"
                f.rbHelp_NET.Checked = True
                f.btnRet.PerformClick()
            End Sub)
        Assert.Equal("True|True|True|taro|secret|PLAIN|True", shown)
        ' Only the edited user and help change; CStr lets all six fields compare as strings.
        Assert.Equal({"BASP", "NET", "1", "hanako", "secret", "PLAIN"},
                     {strUseMail, strUseHelp, CStr(intAuthUse), strAuthUser, strAuthPass, strAuthLogin})
    End Sub

    <Theory>
    <InlineData("CDO", True)>
    <InlineData("DOTNET", False)>
    Public Sub Return_ClearsAuthUnlessUsedWithBaspOrDotNet(mail As String, useAuth As Boolean)
        ' Help starts as Nothing, yet NET is expected back.
        Store(mail, Nothing, 1, "taro", "secret", "LOGIN")
        WithModal(Of frmOption)(Sub() Call New frmOption().ShowDialog(),
            Sub(f)
                ' Both cases, CDO with auth checked and DOTNET with auth unchecked, must clear
                ' intAuthUse to 0 and empty the user, password and method.
                f.cbAuth.Checked = useAuth
                f.btnRet.PerformClick()
            End Sub)
        Assert.Equal({mail, "NET", "0", "", "", ""},
                     {strUseMail, strUseHelp, CStr(intAuthUse), strAuthUser, strAuthPass, strAuthLogin})
    End Sub

    <Fact>
    Public Sub Return_StoresEmptyMethodAsLogin()
        ' An empty method with auth on must come back as LOGIN.
        Store("DOTNET", "NET", 1, "taro", "secret", "")
        WithModal(Of frmOption)(Sub() Call New frmOption().ShowDialog(), Sub(f) f.btnRet.PerformClick())
        Assert.Equal({"1", "LOGIN"}, {CStr(intAuthUse), strAuthLogin})
    End Sub

    <Fact>
    Public Sub ChoosingMethod_EnablesAuthOnlyForBaspAndDotNet()
        Store("DOTNET", "NET", 0, "", "", "")
        Dim seen As New List(Of Boolean)
        WithModal(Of frmOption)(Sub() Call New frmOption().ShowDialog(),
            Sub(f)
                ' Order matters: the expected Enabled values read CDO False, BASP True, BSMTP
                ' False, DotNet True.
                For Each rb In {f.rbMail_CDO, f.rbMail_BASP, f.rbMail_BSMTP, f.rbMail_DotNet}
                    rb.Checked = True
                    seen.Add(f.GroupBox3.Enabled)
                Next
                f.btnRet.PerformClick()
            End Sub)
        Assert.Equal({False, True, False, True}, seen)
    End Sub
End Class
