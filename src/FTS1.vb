''' <summary>
''' Fills the screen and raises its opacity by 0.04 on each timer tick until fully opaque. It then
''' checks for the c:\cgui folder and its fts.dll marker to decide whether to show the FTS2 setup
''' dialog or end the application.
''' </summary>
Public Class FTS1
    Private Sub FTS1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BringToFront()
        Me.Location = New Point(0, 0)
        Me.Size = New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height)
        Me.Text = "CoreGUI | First Time Setup"

        Me.Timer1.Start()

    End Sub
    Public Sub initFTS()


        ' End terminates the whole application, not just this form, in both refusal branches.
        If My.Computer.FileSystem.DirectoryExists("c:\cgui") Then
            If My.Computer.FileSystem.FileExists("c:\cgui\inf\fts.dll") Then
                MsgBox("First time setup has already been completed. No need to do it again.", MsgBoxStyle.Critical)
                End
            Else
                Dim configsetup As New FTS2

                configsetup.ShowDialog()

            End If
        Else
            MsgBox("CoreGUI hasn't been fully installed yet. Go to settings and run the installer first.", MsgBoxStyle.Critical)
            End
        End If


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Opacity is clamped at 1 when set above it, so this test is reached. Stopping the timer
        ' before initFTS keeps later ticks from re-entering it while its modal dialog is open.
        If Me.Opacity = 1 Then
            Timer1.Stop()
            initFTS()
        Else
            Me.Opacity = Me.Opacity + 0.04
        End If


    End Sub
End Class
