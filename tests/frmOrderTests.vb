''' <summary>
''' Tests the order window reached through Button11: ordering online should open the purchase page,
''' the right code should unlock the main window at once and on later starts, and other codes should
''' change nothing.
''' </summary>
Public Class frmOrderTests
    Inherits FreshFolder

    Private Const Record As String = "C:\WINDOWS\0gtrsft2.txt"

    Private Function OrderWindow() As frmOrder
        Start().Button11.PerformClick()
        Return My.MyProject.Forms.frmOrder
    End Function

    <Fact>
    Public Sub OrderOnlineOpensThePurchasePageInTheBrowser()
        OrderWindow().Button1.PerformClick()
        ' This polls up to 100 times at 100 ms, about ten seconds, because the log may be written
        ' after the click returns.
        For i As Integer = 1 To 100
            If System.IO.File.Exists("IExplore.log") AndAlso New System.IO.FileInfo("IExplore.log").Length > 0 Then Exit For
            System.Threading.Thread.Sleep(100)
        Next
        Assert.Equal("http://www.guitarlessons.example/PurchaseLearningSoftware.html", System.IO.File.ReadAllText("IExplore.log").Trim())
    End Sub

    <Fact>
    Public Sub RightCodeUnlocksAtOnceAndAtTheNextStart()
        ' Twenty starts use up the allowed uses, so the start inside OrderWindow is the 21st and
        ' locks the course before activation.
        For uses As Integer = 1 To 20
            Start()
        Next
        Dim order As frmOrder = OrderWindow()
        order.TextBox1.Text = "guitarabc"
        order.Button2.PerformClick()
        Dim unlocked = Sub(main As Form1)
                           Assert.Equal("Thankyou, your software is now fully activated.", main.Label1.Text)
                           Assert.False(main.Button11.Visible OrElse main.Label2.Visible OrElse main.lblNumberOfUses.Visible)
                           Assert.All(Course(main), Sub(b) Assert.True(b.Enabled))
                       End Sub
        unlocked(My.MyProject.Forms.Form1)
        Assert.Equal("gtr", System.IO.File.ReadAllText(Record).Trim())
        unlocked(Start())
        ' The count is 21, not 22, because the start after activation returns before counting.
        Assert.Equal("21", System.IO.File.ReadAllText("C:\WINDOWS\0gtrsft1.txt").Trim())
    End Sub

    <Theory>
    <InlineData("GUITARABC")>
    <InlineData("")>
    Public Sub OtherCodesChangeNothing(ByVal code As String)
        Dim order As frmOrder = OrderWindow()
        order.TextBox1.Text = code
        order.Button2.PerformClick()
        Dim main As Form1 = My.MyProject.Forms.Form1
        ' Form1_Load sets Label1 only on the activated path, so without activation the label keeps
        ' this text.
        Assert.Equal("You have used this software ", main.Label1.Text)
        Assert.True(main.Button11.Visible AndAlso main.Label2.Visible AndAlso main.lblNumberOfUses.Visible)
        Assert.False(System.IO.File.Exists(Record))
    End Sub
End Class
