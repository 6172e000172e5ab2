''' <summary>
''' Tests that each start raises the shown count by one, that the course locks from the 21st start,
''' and that Button11 opens the order window.
''' </summary>
Public Class Form1Tests
    Inherits FreshFolder

    <Fact>
    Public Sub EachStartCountsAUseAndStartsPastTwentyLockTheCourse()
        For uses As Integer = 1 To 21
            Dim open As Boolean = uses <= 20
            Dim main As Form1 = Start()
            Assert.Equal(uses.ToString(), main.lblNumberOfUses.Text)
            Assert.All(Course(main), Sub(b) Assert.Equal(open, b.Enabled))
        Next
    End Sub

    <Fact>
    Public Sub Button11OpensTheOrderWindowShowingTheCount()
        Start()
        ' The second start makes the count 2, which the order window is expected to show.
        Start().Button11.PerformClick()
        Assert.True(My.MyProject.Forms.frmOrder.Visible)
        Assert.Equal("2", My.MyProject.Forms.frmOrder.lblNumberOfUses.Text)
    End Sub
End Class
