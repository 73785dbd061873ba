''' <summary>
''' One test a job of the program, through its own Main and its real window, with the stand-ins
''' of stubs/ in place of the bundled tools.
''' </summary>
Public Class ProgramTests
    Inherits Session

    ''' <summary>
    ''' Pairs of choice text and the description it showed, in the order chosen. ChooseEach and the
    ''' Analisys test fill it, and the checks read it back against the order of launches in
    ''' auditlog.txt.
    ''' </summary>
    Private ReadOnly Choices As New List(Of String())

    <Fact>
    Public Sub Start_FolderChosen_ShowsStatusAndWritesReportHeader()
        ' Filled in order: OS label, GetOSVersion's result, status bar text, clock label at the
        ' first step, then clock label after the second step. The asserts below use indexes 0 to
        ' 4.
        Dim seen As New List(Of String)
        Run(True,
            Sub(f) seen.AddRange({f.lblOSVersion.Text, f.GetOSVersion(), f.ToolStripStatusLabel1.Text, f.StatusLabelDateTime.Text}),
            Sub(f)
                ' Sleeping past one second and then pumping the message loop gives the clock label
                ' time to update before it is read again. The NotEqual check on seen(3) and
                ' seen(4) relies on this.
                Threading.Thread.Sleep(1100)
                Application.DoEvents()
                seen.Add(f.StatusLabelDateTime.Text)
            End Sub)
        Assert.Equal(seen(1), seen(0))
        Assert.Equal("Running: " & Application.ExecutablePath, seen(2))
        Assert.NotEqual(seen(3), seen(4))
        ' Only the start of the clock label is checked: today's long date followed by two spaces.
        Assert.StartsWith(FormatDateTime(Now, DateFormat.LongDate) & "  ", seen(4))
        ' The report must open with a row of 80 '#' and eight lines of any text. Then comes the
        ' creation line, then the host name in brackets joined directly to the executable path,
        ' then a rule of 80 '='.
        Assert.Matches("^#{80}\r\n(.*\r\n){8}Report creation: .+ on the guest system\.\r\nStarted from: \[" & Net.Dns.GetHostName() & "\]" & Regex.Escape(Application.ExecutablePath) & "\r\n" & Hr, AuditLog())
    End Sub

    <Fact>
    Public Sub Start_PromptCancelled_SaysNoLogsAndOpensNone()
        ' With answer False, Session's timer closes the folder prompt instead of accepting it, so
        ' exactly one box appears and Form.s1 stays Nothing.
        Run(False)
        Assert.EndsWith(": No logs will be saved for this session.", Assert.Single(Boxes))
        Assert.Null(Form.s1)
    End Sub

    <Fact>
    Public Sub About_ShowsItsBox()
        Run(True, Sub(f) Press(f.Button11))
        Assert.StartsWith("TORDELIO-Extra 3.0 - Windows Forensics Toolkit: Creative Commons", Assert.Single(Boxes))
    End Sub

    <Fact>
    Public Sub Exit_ClosesWindowAndWritesReportClose()
        ' With no steps, Session's timer presses Button24 at once, so the log must end with the
        ' close entry framed by two rules.
        Run(True)
        Assert.True(Form.IsDisposed)
        Assert.Matches("\r\n" & Hr & "Report close: [^\r\n]+\r\n" & Hr & "$", AuditLog())
    End Sub

    <Fact>
    Public Sub SysInfo_ButtonsStartTheirTools()
        ' Launches(3) waits for three records and then asserts exactly three, so an extra process
        ' started by any button fails here too.
        Run(True, Sub(f) Press(f.Button1, f.Button2, f.Button3))
        AssertLaunched(Launches(3), "\deftwin\WinAudit.exe", "\deftwin\WRR.exe", "\deftwin\ZeroView.exe")
    End Sub

    <Fact>
    Public Sub Acquire_ButtonsStartToolsAndTrustedShell()
        ' Four buttons give five records: two tools, two shells, and auto.bat started by the
        ' second shell line. The moonsols line only changes folder and starts nothing more.
        Run(True, Sub(f) Press(f.Button25, f.Button6, f.Button5, f.Button4))
        Dim records = Launches(5)
        AssertLaunched(records, "\deftwin\ftkimager\FTKImager.exe", "\deftwin\Nigilant32.exe")
        AssertShell(records, " /k cd " & Home & "\deftwin\moonsols\")
        AssertShell(records, " /k cd " & Home & "\deftwin\IR\wft && " & Home & "\deftwin\IR\wft\auto.bat", "\deftwin\IR\wft\auto.bat")
    End Sub

    <Fact>
    Public Sub Analisys_ChoiceShowsDescriptionAndRunStartsIt()
        Run(True, Sub(f)
                      ' This press happens before any choice is checked. Launched must later hold
                      ' just the five tools, so it has to start nothing.
                      Press(f.Button7)
                      For Each choice In {f.RadioButton2, f.RadioButton4, f.RadioButton5, f.RadioButton6, f.RadioButton7}
                          choice.Checked = True
                          ' The description is read right after Checked is set, so the change
                          ' handler must fill TextBox7 at once. Each description must begin with
                          ' its choice's text.
                          Choices.Add({choice.Text, f.TextBox7.Text})
                          f.Button7.PerformClick()
                      Next
                  End Sub)
        Assert.All(Choices, Sub(c) Assert.StartsWith(c(0), c(1)))
        Dim tools = {"\deftwin\WFA.exe", "\deftwin\UltraSearch.exe", "\deftwin\pre-search.exe", "\deftwin\XnViewPortable\XnViewPortable.exe", "\deftwin\x-AgentRansack\X-AgentRansack.exe"}
        ' Launched keeps the order of the log, so this checks that every choice started its own
        ' tool in the order chosen.
        Assert.Equal(tools.Select(Function(t) Home & t), Launched())
        AssertLaunched(Launches(5), tools)
    End Sub

    <Fact>
    Public Sub Sysinternal_ChoiceShowsDescriptionAndRunStartsIt()
        Run(True, Sub(f) ChooseEach(f.ListBox1, f.TextBox8, f.Button8, f.ListBox2))
        AssertChoices("\deftwin\IR\sysinternals\")
    End Sub

    <Fact>
    Public Sub Nirsoft_ChoiceShowsDescriptionAndRunStartsIt()
        Run(True, Sub(f) ChooseEach(f.ListBox2, f.TextBox9, f.Button9, f.ListBox3))
        AssertChoices("\deftwin\Nirsoft\")
    End Sub

    <Fact>
    Public Sub PasswordTool_ChoiceShowsDescriptionAndRunStartsIt()
        Run(True, Sub(f) ChooseEach(f.ListBox3, f.TextBox10, f.Button10, f.ListBox1))
        AssertChoices("\deftwin\Nirsoft\PasswordTools\")
    End Sub

    <Fact>
    Public Sub Utility_ButtonsStartToolsAndTrustedShell()
        Run(True, Sub(f) Press(f.Button12, f.Button13, f.Button15, f.Button16, f.Button17, f.Button18, f.Button20, f.Button22, f.Button23))
        Dim records = Launches(11)
        AssertLaunched(records, "\deftwin\CatturaVideo\AviScreenPortable\AviScreenPortable.exe", "\deftwin\CatturaVideo\Hoverdesk\HoverSnap.exe", "\deftwin\WinVNC\WinVNC.exe",
                       "\deftwin\TreeSizeFree\TreeSizeFree.exe", "\deftwin\pctime\PcOnOffTime.exe", "\deftwin\ltfviewer\LTFViewr5u.exe")
        AssertShell(records, " /k cd " & Home & "\deftwin\IR\xp\")
        Dim cgsecurity = Home & "\deftwin\RecuperoDati\cgsecurity\"
        AssertShell(records, " /k cd " & cgsecurity & " && " & cgsecurity & "testdisk_win.exe", "\deftwin\RecuperoDati\cgsecurity\testdisk_win.exe")
        AssertShell(records, " /k cd " & cgsecurity & " && " & cgsecurity & "photorec_win.exe", "\deftwin\RecuperoDati\cgsecurity\photorec_win.exe")
    End Sub

    <Fact>
    Public Sub MissingTool_GivesErrorBoxAndEntry_AndTheProgramGoesOn()
        ' Linking deftwin to a missing folder makes launches fail. Button1 starts a tool directly
        ' and Button20 goes through the shell, so both error paths are covered.
        PlaceTools(Path.Combine(Folder, "none"))
        Run(True, Sub(f) Press(f.Button1, f.Button20),
                  Sub(f)
                      ' Relinking to the real tree before Button2 shows launching still works
                      ' after errors. WRR.exe's is then the only record expected.
                      PlaceTools(Path.Combine(Stubs, "deftwin"))
                      Press(f.Button2)
                  End Sub)
        Dim tool = Home & "\deftwin\WinAudit.exe"
        Dim shell = Home & "\deftwin\IR\xp\cmd.exe /k cd " & Home & "\deftwin\IR\xp\"
        ' One box per failed launch, in the order pressed; the working launch adds none.
        Assert.Equal(2, Boxes.Count)
        Assert.Contains(": ERROR launching program: " & vbCrLf & tool & vbCrLf, Boxes(0))
        Assert.Contains(": ERROR launching program: " & vbCrLf & shell & vbCrLf, Boxes(1))
        ' One unchecked line follows the path before the rule.
        Assert.Matches("- ERROR launching program: \r\n" & Regex.Escape(tool) & "\r\n.+\r\n" & Hr, AuditLog())
        Assert.Matches("- ERROR launching program: \r\n" & Regex.Escape(shell) & "\r\n.+\r\n" & Hr, AuditLog())
        AssertLaunched(Launches(1), "\deftwin\WRR.exe")
    End Sub

    ''' <summary>
    ''' Presses Run before any choice, then chooses each item of the list in turn, noting the
    ''' description that it shows, and presses Run; then chooses in the other list and presses Run
    ''' again, which starts this list's last choice once more.
    ''' </summary>
    Private Sub ChooseEach(list As ListBox, description As TextBox, run As Button, other As ListBox)
        ' Nothing is selected yet; launch and choice counts must match later, so this press must
        ' start nothing.
        Press(run)
        For Each item As String In list.Items
            ' Clearing first ensures the text read comes from this selection, not the previous
            ' item.
            description.Clear()
            list.SelectedItem = item
            Choices.Add({item, description.Text})
            run.PerformClick()
        Next
        ' Selecting in another list must leave this list's choice in place, so Run relaunches the
        ' last item. Copying it into Choices keeps the counts and order in step with the launches.
        other.SelectedIndex = 0
        Choices.Add(Choices.Last())
        run.PerformClick()
    End Sub

    ''' <summary>
    ''' Each choice showed a description, and Run started, in the order chosen, the tool of the
    ''' item's name in the folder; Run before any choice started nothing.
    ''' </summary>
    Private Sub AssertChoices(folder As String)
        Assert.All(Choices, Sub(c) Assert.NotEmpty(c(1)))
        Dim paths = Launched()
        Assert.Equal(Choices.Count, paths.Length)
        For i = 0 To paths.Length - 1
            ' The match ignores case and makes .exe optional. For example, item "Foo" matches
            ' Home\deftwin\Nirsoft\foo.exe as well as ...\Foo.
            Assert.Matches("(?i)^" & Regex.Escape(Home & folder & Choices(i)(0)) & "(\.exe)?$", paths(i))
        Next
        ' Stripping Home gives the relative form that AssertLaunched expects; it adds Home back to
        ' check each log entry and record.
        AssertLaunched(Launches(Choices.Count), paths.Select(Function(p) p.Substring(Home.Length)).ToArray())
    End Sub

    ''' <summary>The paths of the launches in auditlog.txt, in order.</summary>
    Private Function Launched() As String()
        ' Each entry is the "launching program:" line, then the full path line that group 1
        ' captures. Shell launches are included.
        Return Regex.Matches(AuditLog(), "launching program: .*\r\n(.*)\r\n").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function
End Class
