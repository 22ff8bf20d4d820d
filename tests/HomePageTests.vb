Imports 搞机工具箱

' 主页 (page 0): device facts, CPU clocks, device list, reboot modes, network debugging.
<Collection("App")>
Public Class HomePageTests
    <Fact>
    Public Sub StartFillsTheDeviceFactsFromThePhone()
        Dim m = App.Main
        Assert.True(App.WaitFor(Function() m.batLabel.Text.Contains("℃")))
        Assert.Equal("R5CT1234ABC", m.ConnDevice.Text.Trim())
        Assert.Contains("google", m.brandlabel.Text)
        Assert.Contains("Android 14", m.androidLabel.Text)
        Assert.Contains("(API34)", m.androidLabel.Text)
        Assert.Contains("UFS", m.romLabel.Text)
        Assert.Contains("1080x2400(440dpi)", m.resoLabel.Text)
        Assert.Equal("device", Phone.State()("mode"))
    End Sub
End Class
