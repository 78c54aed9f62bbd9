''' <summary>
''' A small window with one read-only text and a button that closes it. DialogHistory, DialogInfo
''' and DialogError are the three the program shows. Closing only hides the window, as DialogPlot
''' does, so the text size set by bigger and smaller stays with the default instance.
''' </summary>
Public Class TextDialog
    Inherits Form

    Friend WithEvents TextBox1 As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}

    Public Sub New()
        Controls.Add(TextBox1)
        Controls.Add(OK_Button)
        AcceptButton = OK_Button
        Size = New Size(480, 320)
        StartPosition = FormStartPosition.CenterParent
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Hide()
    End Sub

    Private Sub TextDialog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Hide()
    End Sub
End Class

''' <summary>The message history of this session.</summary>
Public Class DialogHistory
    Inherits TextDialog

    Public Sub New()
        Text = "History"
    End Sub
End Class

''' <summary>The program's name, version and company, from the assembly.</summary>
Public Class DialogInfo
    Inherits TextDialog

    Public Sub New()
        Text = "Application Info"
        TextBox1.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString & vbCrLf & My.Application.Info.CompanyName
    End Sub
End Class

''' <summary>An error message from the adapter.</summary>
Public Class DialogError
    Inherits TextDialog

    Public Sub New()
        Text = "Error"
    End Sub
End Class
