''' <summary>
''' Runs the program as its Main does, on the test's own thread, with the stand-in tree of stubs/
''' placed beside Application.StartupPath as deftwin: a timer answers the folder prompt with
''' Folder (or cancels it), notes and closes every message box, runs each step on the open
''' window, then clicks Exit.
''' </summary>
Public Class Session
    Implements IDisposable

    Public Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(New Uri(GetType(Session).Assembly.CodeBase).LocalPath, "..\..\..\..\..\..\stubs"))
    Public Shared ReadOnly Hr As String = New String("="c, 80) & vbCrLf
    Public Shared ReadOnly Home As String = Application.StartupPath
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Boxes As New List(Of String)
    Public Form As Form1

    Public Sub New()
        Directory.CreateDirectory(Folder)
        PlaceTools(Path.Combine(Stubs, "deftwin"))
        File.Delete(Path.Combine(Stubs, "launches.log"))
    End Sub

    ''' <summary>Puts deftwin beside the program as a link to the given tree.</summary>
    Public Sub PlaceTools(tree As String)
        Dim link As New ProcessStartInfo("ln", "-sfnT """ & tree & """ """ & Path.Combine(Home, "deftwin") & """") With {.UseShellExecute = False}
        Process.Start(link).WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Path.Combine(Home, "deftwin"))
        Directory.Delete(Folder, True)
    End Sub

    Public Sub Run(answer As Boolean, ParamArray steps() As Action(Of Form1))
        Form = Global.SelviTro.My.MyProject.Forms.Form1
        If answer Then Form.FolderBrowserDialog1.SelectedPath = Folder
        Dim pending As New Queue(Of Action(Of Form1))(steps)
        Dim busy As Boolean
        Dim failure As Exception = Nothing
        Dim deadline = Now.AddMinutes(1)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If open Is Form Then Continue For
                    Dim text = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If text IsNot Nothing Then
                        Boxes.Add(open.Text & ": " & text.GetValue(open))
                        open.Close()
                    ElseIf answer Then
                        open.AcceptButton.PerformClick()
                    Else
                        open.Close()
                    End If
                    Return
                Next
                If Now > deadline Then Form.Close()
                If busy OrElse Not Form.Visible Then Return
                busy = True
                ' The step runs from the window's own loop, so that the timer goes on closing
                ' the boxes that it opens.
                Dim stepNow As Action(Of Form1) = If(pending.Count > 0, pending.Dequeue(), Sub(f) Press(f.Button24))
                Form.BeginInvoke(Sub()
                                     Try
                                         stepNow(Form)
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     busy = False
                                 End Sub)
            End Sub
        timer.Start()
        Form1.Main()
        timer.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Presses each button after opening the tab that holds it, as a user does.</summary>
    Public Shared Sub Press(ParamArray buttons() As Button)
        For Each button In buttons
            CType(button.Parent.Parent, TabControl).SelectedTab = CType(button.Parent, TabPage)
            button.PerformClick()
        Next
    End Sub

    Public Function AuditLog() As String
        Return File.ReadAllText(Path.Combine(Folder, "auditlog.txt"))
    End Function

    ''' <summary>The stand-ins' records, checked to be count in all.</summary>
    Public Function Launches(count As Integer) As String()
        Dim records = Path.Combine(Stubs, "launches.log")
        For i = 1 To 50
            If File.Exists(records) AndAlso File.ReadAllLines(records).Length >= count Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Threading.Thread.Sleep(300)
        Dim found = If(File.Exists(records), File.ReadAllLines(records), New String() {})
        Assert.Equal(count, found.Length)
        Return found
    End Function

    ''' <summary>
    ''' Each tool, written as the code writes it ("\deftwin\WRR.exe"), has its "launching program"
    ''' entry in auditlog.txt and its stand-in's record.
    ''' </summary>
    Public Sub AssertLaunched(records() As String, ParamArray tools() As String)
        For Each tool In tools
            Assert.Contains("launching program: " & Path.GetFileName(tool.Replace("\", "/")) & vbCrLf & Home & tool & vbCrLf & Hr, AuditLog())
            Assert.Contains(records, Function(r) r.StartsWith(Home & tool.Replace("\", "/") & " |"))
        Next
    End Sub

    ''' <summary>
    ''' The trusted shell was given the line, with its entry in auditlog.txt, and the program that
    ''' the line names, if any, started in its own folder.
    ''' </summary>
    Public Sub AssertShell(records() As String, line As String, Optional program As String = Nothing)
        Dim cmd = Home & "\deftwin\IR\xp\cmd.exe"
        Assert.Contains("launching program: cmd.exe" & vbCrLf & cmd & line & vbCrLf & Hr, AuditLog())
        Assert.Contains(records, Function(r) r.StartsWith(cmd.Replace("\", "/") & " | " & line.Trim() & " |"))
        If program IsNot Nothing Then
            program = Home & program.Replace("\", "/")
            Assert.Contains(program & " |  | " & Path.GetDirectoryName(program), records)
        End If
    End Sub
End Class
