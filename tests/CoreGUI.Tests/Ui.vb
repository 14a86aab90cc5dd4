Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's windows from a test as a user would.</summary>
Module Ui
    ''' <summary>Runs the message loop until done holds; fails after the given seconds.</summary>
    Sub WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim timeout As Date = Date.Now.AddSeconds(seconds)
        While Not done()
            If Date.Now > timeout Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>The newest open window of the type.</summary>
    Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).LastOrDefault
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a label or picture.</summary>
    Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The task manager with its CPU speed thread swapped for one that ends at once: under Mono
    ''' GetObject always throws and that thread would loop for ever.
    ''' </summary>
    Function WithoutSpeedThread(tm As taskzlistv3) As taskzlistv3
        GetType(taskzlistv3).GetField("thread", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(tm, New Threading.Thread(Sub() Return))
        Return tm
    End Function

    ''' <summary>Double-clicks a cell, as Mono's grid raises it: CellDoubleClick only, never CellContentDoubleClick.</summary>
    Sub DoubleClickCell(grid As DataGridView, row As Integer, column As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>
    ''' The programs that the stand-ins in stubs/bin say were started, a line each with their
    ''' arguments, in sorted order, since they run side by side.
    ''' </summary>
    Function StartedPrograms() As String()
        If Not IO.File.Exists("stand-ins.log") Then Return {}
        Return IO.File.ReadAllLines("stand-ins.log").OrderBy(Function(line) line, StringComparer.Ordinal).ToArray
    End Function

    ''' <summary>The arguments that My.Application.CommandLineArgs gives the program.</summary>
    Sub SetCommandLine(ParamArray args As String())
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance).
            SetValue(My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)(args))
    End Sub
End Module

''' <summary>
''' A test in a new working folder, where the program's c:\cgui files land, that closes the windows
''' it left open: Form1 only hides, since closing it ends the program.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Shared Sub New()
        ' No test may reach this machine's own ipconfig, net or shutdown: tests/run.sh puts the
        ' stand-ins first on PATH.
        If Not Environment.GetEnvironmentVariable("PATH").Split(":"c)(0).EndsWith("/stubs/bin") Then
            Throw New InvalidOperationException("Run the tests with tests/run.sh, which puts the stand-ins in stubs/bin first on PATH.")
        End If
    End Sub

    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "cgui-test-" & Guid.NewGuid.ToString("N"))

    Sub New()
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If TypeOf f Is Form1 Then f.Hide() Else f.Close()
        Next
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        IO.Directory.Delete(folder, True)
    End Sub
End Class

''' <summary>
''' Answers each modal window that opens while the test waits: a message box with the given
''' result, keeping its text; any other dialog through the handler, once.
''' </summary>
Class Dialogs
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50}
    Private ReadOnly answer As DialogResult
    Private ReadOnly handler As Action(Of Form)

    Sub New(answer As DialogResult, Optional handler As Action(Of Form) = Nothing)
        Me.answer = answer
        Me.handler = handler
        timer.Start()
    End Sub

    Private Sub Tick() Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                If seen.Add(f) Then Messages.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = answer
            ElseIf f.Modal AndAlso handler IsNot Nothing AndAlso seen.Add(f) Then
                ' Later, from the dialog's own loop, so that a message box it opens is answered too.
                f.BeginInvoke(handler, f)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Also disposes the dialogs, which the program leaves to the finalizer: under Mono that thread
    ''' crashes on a dialog whose owner window is gone.
    ''' </summary>
    Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        For Each f As Form In seen
            f.Dispose()
        Next
    End Sub
End Class
