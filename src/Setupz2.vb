''' <summary>
''' Second wizard page, placed where Setupz1 was, which it then closes; it stores the chosen scope,
''' "justme" or "everyone", in setupz3's Tag before showing setupz3, which was already moved to this
''' page's position on load.
''' </summary>
Public Class Setupz2
    Private Sub Setupz2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = Setupz1.Location
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        Me.Text = "Install Core-GUI"
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        setupz3.Location = Me.Location
        Setupz1.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Setupz1.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        setupz3.Tag = "justme"
        setupz3.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        setupz3.Tag = "everyone"
        setupz3.Show()
    End Sub
End Class
