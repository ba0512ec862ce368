Imports System.Windows.Forms

Public Class MDIParent1

    Private Sub FacebookMenu_Click(sender As Object, e As EventArgs) Handles FacebookMenu.Click
        ' Form3 is the Visual Basic default instance, so each click re-parents and shows the same
        ' form inside this window rather than creating another one.
        Form3.MdiParent = Me
        Form3.WindowState = FormWindowState.Normal


        Form3.Show()
    End Sub

    Private Sub GoogleMenu_Click(sender As Object, e As EventArgs) Handles GoogleMenu.Click
        ' Same pattern with Form2's default instance.
        Form2.MdiParent = Me
        Form2.WindowState = FormWindowState.Normal


        Form2.Show()
    End Sub

    Private Sub CloseMenu_Click(sender As Object, e As EventArgs) Handles CloseMenu.Click
        Close()
    End Sub

    Private Sub MenuStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip.ItemClicked
        ' Runs on any top-level menu item click and sets the same color every time.
        Me.ForeColor = Color.AliceBlue
    End Sub

    Private Sub HelpMenu_Click(sender As Object, e As EventArgs) Handles HelpMenu.Click
        Dim site As String
        site = "https://www.facebook.com/groups/examplegroup/"
        System.Diagnostics.Process.Start(site)
    End Sub

    Private Sub MDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window icon is taken from project resources when the form loads.
        Me.Icon = My.Resources.Resources.id
    End Sub
End Class
