Imports System.Reflection
Imports System.Threading
Imports 搞机工具箱

' Start: the connection check (未检测到设备 until a phone is listed) and the notice at the tenth second.
<Collection("App")>
Public Class StartTests
    ' With no phone listed, 重新连接 asks again until the phone is back, then the page loads it.
    ' (The other answer, 退出软件, ends the program: never given here.)
    <Fact>
    Public Sub NoPhoneAsksUntilReconnectFindsIt()
        Dim m = App.Main
        Dim asks = 0
        Try
            App.ShowPage(8)
            HomeSteps.Settle()
            Phone.Edit(Sub(d) d("serials") = New Object() {})
            App.Answer = Function(title)
                             If title = "未检测到设备" AndAlso Interlocked.Increment(asks) >= 2 Then
                                 Try
                                     Phone.Edit(Sub(d) d("serials") = New Object() {Phone.Serial})
                                 Catch
                                 End Try
                             End If
                             Return DialogResult.OK
                         End Function
            App.UI(Sub() m.brandlabel.Text = "")
            App.ShowPage(0)
            Assert.Equal(2, asks)
            Assert.True(App.WaitFor(Function() m.brandlabel.Text.Contains("google")))
            HomeSteps.Settle()
        Finally
            App.Answer = Function(title) DialogResult.OK
            If Not Phone.Adb("devices").Contains(Phone.Serial) Then Phone.Edit(Sub(d) d("serials") = New Object() {Phone.Serial})
        End Try
    End Sub

    ' At the tenth tick of TimerDiag the notice shows once and opens the two addresses.
    <Fact>
    Public Sub TenthSecondNoticeOpensBothAddresses()
        Dim m = App.Main
        Dim settings = Global.搞机工具箱.My.MySettings.Default
        Dim before = App.Dialogs.Count
        Dim opened = Phone.Lines("opened.txt").Length
        settings.showAlwaysFreeDiag = True
        App.UI(Sub() GetType(Main).GetField("n", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(m, 7))
        Assert.True(App.WaitFor(Function() Phone.Lines("opened.txt").Length >= opened + 2, 10000))
        ' Each address goes out through its own Shell: they may land in either order.
        Assert.Equal({"https://space.bilibili.com/10000001", "https://www.toolbox.example"}, Phone.Lines("opened.txt").Skip(opened).OrderBy(Function(x) x))
        Assert.Single(App.DialogsSince(before), Function(d) d.StartsWith("本工具永久免费，谨防倒卖！|"))
        Assert.False(settings.showAlwaysFreeDiag)
    End Sub
End Class
