''' <summary>
''' Lets the user buy or activate the software from Form1's trial version: on load it copies Form1's
''' remaining-uses text, Button1 opens the purchase page, and a matching code unlocks Form1's
''' buttons, hides its trial notices and writes a marker file.
''' </summary>
Public Class frmOrder

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub frmOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblNumberOfUses.Text = Form1.lblNumberOfUses.Text
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The match is exact and case-sensitive, and a wrong code does nothing and shows no
        ' message.
        If TextBox1.Text = "guitarabc" Then
            Form1.Button3.Enabled = True
            Form1.Button4.Enabled = True
            Form1.Button5.Enabled = True
            Form1.Button6.Enabled = True
            Form1.Button7.Enabled = True
            Form1.Button8.Enabled = True
            Form1.Button9.Enabled = True
            Form1.Label1.Text = "Thankyou, your software is now fully activated."
            Form1.Button11.Visible = False
            Form1.Label2.Visible = False
            Form1.lblNumberOfUses.Visible = False
            ' CreateText overwrites any existing file, and Form1 is already unlocked before this
            ' write runs.
            Dim tw As System.IO.TextWriter = System.IO.File.CreateText("C:\WINDOWS\0gtrsft2.txt")
            tw.WriteLine("gtr")
            tw.Flush()
            tw.Close()
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Process.Start("IExplore.exe", "http://www.guitarlessons.example/PurchaseLearningSoftware.html")

    End Sub
End Class
