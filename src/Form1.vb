''' <summary>
''' Main-window load logic that either shows the activated state when the activation record file
''' exists or counts this start in a use-count file and locks the seven course buttons after twenty
''' uses. Button11 opens the order window, which is where activation happens.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Once activated through frmOrder, opens in the state its OK button leaves and counts no use.
        If System.IO.File.Exists("C:\WINDOWS\0gtrsft2.txt") Then
            Label1.Text = "Thankyou, your software is now fully activated."
            Button11.Visible = False
            Label2.Visible = False
            lblNumberOfUses.Visible = False
            ' Returning here skips the counting, so once activated the stored count stays at its
            ' last value.
            Exit Sub
        End If
        ' Counts this use; past 20 uses the course buttons are locked.
        Dim uses As Integer = 0
        If System.IO.File.Exists("C:\WINDOWS\0gtrsft1.txt") Then
            Dim tr As System.IO.TextReader = System.IO.File.OpenText("C:\WINDOWS\0gtrsft1.txt")
            ' A missing file leaves the count at 0, so the first start shows 1.
            uses = CInt(tr.ReadLine())
            tr.Close()
        End If
        uses = uses + 1
        ' CreateText overwrites the file, so it holds only the latest count: 20 read becomes 21
        ' written.
        Dim tw As System.IO.TextWriter = System.IO.File.CreateText("C:\WINDOWS\0gtrsft1.txt")
        tw.WriteLine(uses)
        tw.Flush()
        tw.Close()
        lblNumberOfUses.Text = uses.ToString()
        For Each b As System.Windows.Forms.Button In New System.Windows.Forms.Button() {Button3, Button4, Button5, Button6, Button7, Button8, Button9}
            ' Starts 1 to 20 leave the buttons enabled, and the 21st and later disable them.
            b.Enabled = uses <= 20
        Next
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        frmOrder.Show()
    End Sub
End Class
