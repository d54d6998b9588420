Imports System.Runtime.InteropServices
Imports System.Reflection

''' <summary>
''' Starts the program as My.Application starts it, on a UI thread of its own, and drives it as its
''' user does: code runs on that thread, and message boxes and file dialogs that it opens are
''' answered in turn.
''' </summary>
Public Module Driver

    Public Program As DebuggerMainForm
    Private UiThread As Thread
    Private Marshal As Control

    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly LogFile As String = Path.Combine(Folder, "Program.LOG")
    Public ReadOnly StdErrFile As String = Path.Combine(Folder, "stderr.log")
    Public ReadOnly BrowsedFile As String = Path.Combine(Folder, "browsed.txt")

    <DllImport("libc", EntryPoint:="open")>
    Private Function c_open(path As String, flags As Integer, mode As Integer) As Integer
    End Function
    <DllImport("libc", EntryPoint:="dup2")>
    Private Function c_dup2(oldfd As Integer, newfd As Integer) As Integer
    End Function

    ''' <summary>
    ''' The user32 stand-in writes to stderr: from here on that goes to StdErrFile. The default
    ''' browser, to which xdg-open hands addresses and files it has no other handler for, writes
    ''' each name it is given as a line of BrowsedFile.
    ''' </summary>
    Sub New()
        c_dup2(c_open(StdErrFile, &H441, &H1A4), 2) ' O_WRONLY|O_CREAT|O_APPEND, 0644
        File.WriteAllText(Path.Combine(Folder, "browser.sh"), "echo ""$1"" >> """ & BrowsedFile & """" & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & Path.Combine(Folder, "browser.sh"))
    End Sub

    ''' <summary>The names the default browser was given since the start, once there are count of them.</summary>
    Public Function Browsed(count As Integer) As String()
        Dim deadline = Now.AddSeconds(20)
        Do Until File.Exists(BrowsedFile) AndAlso File.ReadAllLines(BrowsedFile).Length >= count OrElse Now > deadline
            Thread.Sleep(100)
        Loop
        Return If(File.Exists(BrowsedFile), File.ReadAllLines(BrowsedFile), {})
    End Function

    ''' <summary>Stderr lines written since the call that returned mark.</summary>
    Public Function StdErrSince(mark As Long) As List(Of String)
        Using fs As New FileStream(StdErrFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            fs.Seek(mark, SeekOrigin.Begin)
            Return New StreamReader(fs).ReadToEnd.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).ToList
        End Using
    End Function

    Public Function StdErrMark() As Long
        Return New FileInfo(StdErrFile).Length
    End Function

    Public Function LogText() As String
        Return If(File.Exists(LogFile), File.ReadAllText(LogFile), "")
    End Function

    ''' <summary>A first start: no saved settings, no database, no log, then the program.</summary>
    Public Function StartFresh(Optional args As String() = Nothing, Optional settings As Action = Nothing, Optional answers As Object() = Nothing) As List(Of String)
        ' Mono keeps the settings in LocalApplicationData\<company>\<domain name>_<evidence>\user.config.
        Dim companies = Directory.GetDirectories(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
        For Each saved In companies.SelectMany(Function(company) Directory.GetDirectories(company, AppDomain.CurrentDomain.FriendlyName & "_*"))
            Directory.Delete(saved, True)
        Next
        C64DebuggerGUI.My.MySettings.Default.Reload()
        settings?.Invoke()
        File.Delete(Path.Combine(Folder, "db.xml"))
        File.Delete(LogFile)
        File.Delete(BrowsedFile)
        Return Start(args, answers)
    End Function

    ''' <summary>Starts the program with these arguments; returns the texts of the dialogs it answered.</summary>
    Public Function Start(Optional args As String() = Nothing, Optional answers As Object() = Nothing) As List(Of String)
        Dim ready As New ManualResetEventSlim
        Program = Nothing
        UiThread = New Thread(Sub()
                                  Marshal = New Control
                                  Marshal.CreateControl()
                                  ready.Set()
                                  C64DebuggerGUI.My.MyProject.Application.Run(If(args, {}))
                              End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        ready.Wait()
        Return Await(Function() Program IsNot Nothing, answers, Sub()
                                                                    If cdbf IsNot Nothing AndAlso Not NotShownYet(cdbf) Then Program = cdbf
                                                                End Sub)
    End Function

    ''' <summary>The main form's own flag: True until it is shown, after Load has finished.</summary>
    Private Function NotShownYet(form As DebuggerMainForm) As Boolean
        Return GetType(DebuggerMainForm).GetField("FormNotShown", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>Closes the main window as its user does and waits for the program to end.</summary>
    Public Sub Close()
        If Program Is Nothing Then Exit Sub
        Marshal.Invoke(Sub() Program.Close())
        UiThread.Join(30000)
        Program = Nothing
        cdbf = Nothing
        For Each debugger In Process.GetProcessesByName("C64Debugger")
            debugger.Kill()
        Next
    End Sub

    ''' <summary>Runs action on the UI thread; dialogs it opens get the answers in turn.</summary>
    Public Function Run(action As Action, ParamArray answers As Object()) As List(Of String)
        Dim result As IAsyncResult = Marshal.BeginInvoke(action)
        Dim texts = Await(Function() result.IsCompleted, answers)
        Marshal.EndInvoke(result)
        Return texts
    End Function

    ''' <summary>Raises an event of a control as Windows Forms does, through its protected On... method.</summary>
    Public Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>The Name column of a table of the program's database.</summary>
    Public Function Names(table As String) As List(Of Object)
        Return [Get](Function() Program.MainDb.Tables(table).Rows.Cast(Of DataRow).Select(Function(r) r("Name")).ToList)
    End Function

    Public Function [Get](Of T)(getter As Func(Of T)) As T
        Return Marshal.Invoke(getter)
    End Function

    ''' <summary>
    ''' Waits for done, answering each modal dialog that opens meanwhile with the next answer: a
    ''' DialogResult for a message box, a file name for a file dialog (Nothing cancels it).
    ''' </summary>
    Private Function Await(done As Func(Of Boolean), answers As Object(), Optional poll As Action = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim queue As New Queue(Of Object)(If(answers, {}))
        Dim deadline = Now.AddSeconds(60)
        Do Until done()
            If Now > deadline Then Throw New TimeoutException("The program did not finish; dialogs: " & String.Join(" | ", texts))
            Thread.Sleep(50)
            Marshal.Invoke(Sub()
                               poll?.Invoke()
                               Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                               If dialog Is Nothing Then Exit Sub
                               If queue.Count = 0 Then Throw New InvalidOperationException("Unexpected dialog: " & DialogText(dialog))
                               texts.Add(DialogText(dialog))
                               Answer(dialog, queue.Dequeue)
                           End Sub)
        Loop
        If queue.Count > 0 Then Throw New InvalidOperationException("Dialogs expected but not shown: " & queue.Count & "; seen: " & String.Join(" | ", texts))
        Return texts
    End Function

    Private Function DialogText(dialog As Form) As String
        Dim field = dialog.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field IsNot Nothing, CStr(field.GetValue(dialog)), dialog.Text)
    End Function

    Private Sub Answer(dialog As Form, answer As Object)
        If TypeOf answer Is DialogResult Then
            dialog.DialogResult = answer
        ElseIf answer Is Nothing Then
            dialog.DialogResult = DialogResult.Cancel
        Else
            Dim name = dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            name.Text = answer
            dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
        End If
    End Sub

End Module
