Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class SplashTests
    <Fact>
    Public Sub Splash_ClosesItselfAfterAboutThreeSeconds()
        ' Shown without WithModal, so nothing acts on the form and it must close itself.
        Dim f As New FormSplash
        Dim watch = Stopwatch.StartNew()
        f.ShowDialog()
        ' 2900 ms allows timer slack below three seconds; 10000 only guards against a hang.
        Assert.InRange(watch.ElapsedMilliseconds, 2900, 10000)
        Assert.True(f.retVal)
    End Sub

    <Theory>
    <InlineData("key")>
    <InlineData("picture")>
    Public Sub Splash_ClosesAtOnceOnKeyOrPictureClick(how As String)
        Dim f As New FormSplash
        Dim watch = Stopwatch.StartNew()
        WithModal(Of FormSplash)(Sub() f.ShowDialog(),
            Sub(s)
                ' A character (WM_CHAR) sent to the picture reaches the form through KeyPreview.
                Dim name = "OnClick"
                Dim arg As Object = EventArgs.Empty
                If how = "key" Then
                    name = "WndProc"
                    ' wParam carries the character code of x; lParam is zero.
                    arg = Message.Create(s.Image1.Handle, &H102, New IntPtr(AscW("x"c)), IntPtr.Zero)
                End If
                ' Both methods are protected on Control, so reflection calls them directly on
                ' Image1.
                GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(s.Image1, {arg})
            End Sub)
        ' Far under three seconds, so the close came from the key or click, not the self-closing
        ' path.
        Assert.InRange(watch.ElapsedMilliseconds, 0, 2000)
        Assert.True(f.retVal)
    End Sub
End Class
