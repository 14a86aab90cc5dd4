' Lets the user pick a program to open a file with. A caller sets ApplicationType, an extension,
' and applicationpath before the form loads. Loading lists two launch choices and defaults a
' missing extension to "exe". It also makes sure a folder named after the extension exists under
' c:\cgui\aps and copies Form1's opacity. Double-clicking a row launches the file, or only reports
' that nothing was given to start.
Imports System.IO

Public Class OpenWithCGUI
    ''' <summary>
    ''' Both fields must be set before Load runs; Nothing means the value was not given.
    ''' </summary>
    Public ApplicationType As String = Nothing
    Public applicationpath As String = Nothing
    Private Sub OpenWithCGUI_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DataGridView1.Rows.Clear()
        ' Each insert at index 0 pushes earlier rows down, so the default starter ends up first
        ' and Notepad second.
        DataGridView1.Rows.Insert(0, "Notepad")
        DataGridView1.Rows.Insert(0, "[Default] Process Starter")

        ' VB string comparison with Nothing is also true for an empty string, so "" becomes "exe"
        ' as well.
        If ApplicationType = Nothing Then
            ApplicationType = "exe"
        Else
            MsgBox("Please choose what application can open the extension: " & ApplicationType & Environment.NewLine & "for the file: " & applicationpath, MsgBoxStyle.Information)
        End If


        If applicationpath = Nothing Then
            MsgBox("No application was specified, OWCG will now launch in Association editor mode, where you can set app defaults for extensions.", MsgBoxStyle.Information)
        End If


        Me.Opacity = Form1.appopacit
        initAppEXE()
    End Sub
    Sub initAppEXE()

        If My.Computer.FileSystem.DirectoryExists("c:\cgui\aps\" & ApplicationType) Then

        Else
            ' An exception from CreateDirectory is caught and ignored, so loading continues even
            ' if the folder cannot be made.
            Try
                My.Computer.FileSystem.CreateDirectory("c:\cgui\aps\" & ApplicationType)
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        ' This uses the same Nothing-or-empty test as Load; without a path, the grid launches
        ' nothing.
        If applicationpath = Nothing Then
            MsgBox("No application has tried to start.", vbOKOnly)
        Else
            Try
                ' The selected cell names the program and the file is its argument, but for the
                ' default process starter, which starts the file itself; the form closes only after
                ' a successful start.
                If DataGridView1.CurrentCell.Value.ToString = "[Default] Process Starter" Then
                    Process.Start(applicationpath)
                Else
                    Process.Start(DataGridView1.CurrentCell.Value.ToString, applicationpath)
                End If
                Me.Close()
            Catch ex As Exception
                MsgBox("Failed to launch this application", MsgBoxStyle.Critical)
            End Try
        End If

    End Sub


End Class
