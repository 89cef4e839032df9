''' <summary>
''' The settings that the option dialog shares with the rest of the program, and its start.
''' </summary>
Module modMain
    ' Mail sending method: BASP, CDO, BSMTP or DOTNET.
    Public strUseMail As String
    ' Help: LOCAL or NET.
    Public strUseHelp As String
    ' SMTP AUTH: 1 when it is used, else 0, with its user, password and method.
    Public intAuthUse As Integer
    Public strAuthUser As String
    Public strAuthPass As String
    Public strAuthLogin As String

    ''' <summary>
    ''' Shows the splash, then the option dialog; the program ends once 戻る hides the dialog.
    ''' </summary>
    Public Sub Main()
        Dim splash As New FormSplash
        splash.ShowDialog()
        Dim dlg As New frmOption
        dlg.ShowDialog()
    End Sub
End Module
