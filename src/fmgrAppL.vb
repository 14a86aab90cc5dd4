Imports System.IO

Public Class fmgrAppL
    Dim InstDir As String = "c:\cgui\cspp\"
    Dim retrycount As Integer = 0

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub fmgrAppL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        initfmgrappl()
    End Sub

    Sub initfmgrappl()

        If My.Computer.FileSystem.DirectoryExists("c:\cgui\cspp") Then ' If database folder exists run program as normal
            'on startup things could already be put into the datagrid before updating and clear everything out so we dont have multiples every time we update the form

            Try

                Try
                    Me.DataGridView1.Rows.Clear()
                Catch ex As Exception
                End Try


                'reads each .AppL file in database folder
                For Each foundFile As String In My.Computer.FileSystem.GetFiles("c:\cgui\cspp", FileIO.SearchOption.SearchTopLevelOnly, "*.AppL")
                    Dim entry As String = foundFile
                    ' GetFiles returns full paths, so this strips the folder prefix, e.g.
                    ' "c:\cgui\cspp\Notepad.AppL" becomes "Notepad". The folder Replace is
                    ' case-sensitive, the extension one not, as Windows names.
                    entry = entry.Replace(InstDir, vbNullString)
                    entry = Replace(entry, ".AppL", vbNullString, Compare:=CompareMethod.Text)


                    'use the file name as ID and puts each into a datagridview line
                    Me.DataGridView1.Rows.Insert(0, entry)
                Next


            Catch ex As Exception
            End Try
        Else ' database folder must not exist, attempt to create it.
            ' retrycount is never reset, so the folder is created at most twice in this form's
            ' lifetime.
            If retrycount = 2 Then ' if retried more than twice already
                MsgBox("Failure to create directory. Cannot launch")
                Me.Close()
            Else ' attempt to make database folder and try again
                Try
                    My.Computer.FileSystem.CreateDirectory("c:\cgui\cspp")
                Catch ex As Exception

                End Try
                retrycount = retrycount + 1
                initfmgrappl() ' re-run this sub to check that a folder was created
            End If
        End If
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End Sub


    Private Sub DataGridView1_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            ' The cell text is the file name without its extension, and the file's contents are
            ' the path handed to Process.Start.
            Dim apppath As String = My.Computer.FileSystem.ReadAllText(InstDir & Me.DataGridView1.CurrentCell.Value.ToString & ".appl")
            Try
                Process.Start(apppath)
            Catch ex As Exception
                MsgBox("Unable to start the application.")
            End Try

        Catch ex As Exception
            ' The entry's file is missing or unreadable, or the cell is empty.
            MsgBox("Unable to start the application.")
        End Try
    End Sub



    Private Sub RescanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RescanToolStripMenuItem.Click
        initfmgrappl()
    End Sub

    Private Sub AddAnApplicationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddAnApplicationToolStripMenuItem.Click
        Dim f As New fmgrAppLPLUS
        f.ShowDialog()
        ' ShowDialog blocks, so the list is reloaded only after the add dialog closes.
        initfmgrappl()
    End Sub

    Private Sub ScanForCommonApplicationsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ScanForCommonApplicationsToolStripMenuItem.Click

        Try

            MsgBox("CoreGUI may freeze while recursively scanning for supported apps. Please wait until this completes. The apps list will refresh automatically.")

            My.Computer.FileSystem.WriteAllText("c:\cgui\inf\recsnm.dll", My.Resources.recAppsName, False)
            My.Computer.FileSystem.WriteAllText("c:\cgui\inf\recsap.dll", My.Resources.recAppsPath, False)

            ' This assumes both resource lists have at least 12 lines, with line i of the names
            ' paired with line i of the paths. A shorter list throws, and the catch below ends the
            ' scan.
            For i = 0 To 11
                Dim apppath As String = File.ReadAllLines("c:\cgui\inf\recsap.dll")(i)
                If My.Computer.FileSystem.FileExists(apppath) Then
                    Dim appname As String = File.ReadAllLines("c:\cgui\inf\recsnm.dll")(i)
                    ' An existing entry with the same name is overwritten.
                    My.Computer.FileSystem.WriteAllText("c:\cgui\cspp\" & appname & ".AppL", apppath, False)
                End If

            Next
        Catch ex As Exception
            MsgBox("Error occurred during scan. The scan may have cancelled.")
        End Try

        initfmgrappl()

    End Sub
    Sub recursiveScan()

    End Sub
End Class
