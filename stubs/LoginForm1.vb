' Stand-in for the sign-in, which is a service this build does not have: it asks for a user
' name and password and checks neither. OK opens the program (enables what Form1_Load
' disabled); Cancel ends it.
Public Class LoginForm1
    Inherits System.Windows.Forms.Form

    Friend WithEvents UsernameTextBox As New TextBox With {.Location = New Point(100, 20), .Width = 160}
    Friend WithEvents PasswordTextBox As New TextBox With {.Location = New Point(100, 50), .Width = 160, .PasswordChar = "*"c}
    Friend WithEvents OK As New Button With {.Text = "OK", .Location = New Point(100, 85)}
    Friend WithEvents Cancel As New Button With {.Text = "Cancel", .Location = New Point(185, 85)}

    Public Sub New()
        Text = "XPLOT v8.21 Login"
        ClientSize = New Size(280, 125)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(New Label With {.Text = "User name", .Location = New Point(12, 23), .AutoSize = True})
        Controls.Add(New Label With {.Text = "Password", .Location = New Point(12, 53), .AutoSize = True})
        Controls.AddRange(New Control() {UsernameTextBox, PasswordTextBox, OK, Cancel})
        AcceptButton = OK
        CancelButton = Cancel
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        For Each item As ToolStripItem In New ToolStripItem() {Form1.FileToolStripMenuItem, Form1.ViewToolStripMenuItem, Form1.EditToolStripMenuItem, Form1.ProcessesToolStripMenuItem, Form1.OptionsToolStripMenuItem, Form1.ToolsToolStripMenuItem, Form1.HelpToolStripMenuItem, Form1.Print_BarToolStripMenuItem}
            item.Enabled = True
        Next
        Form1.TabControl1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
        Form1.Dispose()
    End Sub

End Class
