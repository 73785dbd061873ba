' Launches portable forensic tools stored under a folder next to the executable, and can keep an
' audit log of every launch. At load, the form finds the Windows version and uses it to choose an
' OS-specific tool folder and the cmd.exe inside it. It then asks for a log folder and, if that
' folder exists, opens auditlog.txt for appending and writes a session header. Every launch button
' goes through Launcher. Launcher either starts a program by a path relative to the startup folder
' or runs a command line through that cmd.exe, and in both cases appends a timestamped entry to
' the log while logging is on. The three list tabs share one file-name field, so each Run button
' re-runs its own list's selection handler before launching, and closing the form writes a footer
' and closes the log.
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Result of the log-folder dialog shown in Form1_Load. Whether logging starts depends on the
    ''' selected path passing the directory check, not on this value, so a cancelled dialog turns
    ''' logging off only through that path check.
    ''' </summary>
    Public ris As DialogResult
    ''' <summary>
    ''' Folder returned by the dialog at load. When it exists, auditlog.txt is created or extended
    ''' inside it; otherwise the session runs without a log.
    ''' </summary>
    Public logFolder As String
    ''' <summary>
    ''' file1 is declared without a type, so it is an Object. It is shared by the Sysinternals,
    ''' Nirsoft and password lists. Each Run button first stores its own list's choice here again,
    ''' then prefixes its own folder to it.
    ''' </summary>
    Private file1
    ''' <summary>
    ''' Holds the label returned by GetOSVersion. Form1_Load matches it against exact strings to
    ''' pick OS_TrustedToolDir, so renaming a label in GetOSVersion silently sends that version to
    ''' the fallback folder.
    ''' </summary>
    Private OperatingSystem As String
    ''' <summary>
    ''' Relative tool folder that begins and ends with a backslash in every case set at load. That
    ''' lets it sit between a startup path whose trailing backslash has been trimmed and either
    ''' "cmd.exe" or nothing, as Button20 uses it.
    ''' </summary>
    Private OS_TrustedToolDir As String
    ''' <summary>
    ''' Full path of the cmd.exe inside the OS-specific tool folder. Launcher in CLI mode puts this
    ''' path in front of the caller's arguments, so every command-line button runs this interpreter
    ''' by absolute path.
    ''' </summary>
    Private OS_TrustedCmd As String
    ''' <summary>
    ''' Full path of the log file, or an empty string when this session has no log. Launcher and
    ''' Form1_Closing test it before writing, and it is fixed once Form1_Load finishes.
    ''' </summary>
    Private AuditLog As String
    ''' <summary>
    ''' executionSysinternal, executionNirsoft and executionPasswordTool act as flags that are set
    ''' once a list selection has been made. executionAnalysis instead holds the name of the chosen
    ''' analysis tool.
    ''' </summary>
    Public executionSysinternal As String
    Public executionAnalysis As String
    Public executionNirsoft As String
    Public executionPasswordTool As String
    ''' <summary>
    ''' Separator line ending in a newline. It is written after the header, after each launch entry
    ''' and after the closing line, so each block in the log stands apart.
    ''' </summary>
    Public hr As String = "================================================================================" & vbNewLine
    ''' <summary>
    ''' Log file stream, opened in append mode by Form1_Load, flushed after each entry by Launcher
    ''' and closed by Form1_Closing, so the form holds it open for the whole session.
    ''' </summary>
    Public fs1 As FileStream
    ''' <summary>
    ''' Writer over fs1 that carries all log text. It buffers, so each writer is flushed before fs1
    ''' and is closed before fs1 when the form closes.
    ''' </summary>
    Public s1 As StreamWriter
    ''' <summary>
    ''' Local host name, read once when the form is constructed and written only into the report
    ''' header.
    ''' </summary>
    Public myHost As String = System.Net.Dns.GetHostName()

    'In order to convert registry values into understandable OS version patch 
    'http://support.microsoft.com/kb/188768
    Function GetOSVersion() As String
        Select Case Environment.OSVersion.Platform
            Case System.PlatformID.Win32S 'Windows 3.1
                Return "Win 3.1"
            Case System.PlatformID.Win32Windows 'Windows 9x/ME
                ' On the 9x platform only the minor number is tested: 0, 10 and 90 each get a
                ' label, and any other minor gives "Unknown".
                Select Case Environment.OSVersion.Version.Minor
                    Case 0 'win95
                        Return "Win95"
                    Case 10
                        Return "Win98"
                    Case 90
                        Return "WinME"
                    Case Else
                        Return "Unknown"
                End Select
            ' For NT the major number chooses the branch; only major 5 also looks at the minor
            ' number.
            Case System.PlatformID.Win32NT 'Windows NT/2000/XP/2003/vista/7
                Select Case Environment.OSVersion.Version.Major
                    Case 3
                        Return "NT 3.51"
                    Case 4
                        Return "NT 4.0"
                    Case 5
                        ' A major 5 with a minor other than 0, 1 or 2 matches no inner case. It
                        ' leaves both Select blocks and reaches the final Return, so it yields
                        ' "Unknown/Unrecognizable" rather than "Unknown".
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0
                                Return "Win2000"
                            Case 1
                                Return "WinXP"
                            Case 2
                                Return "Win2003"
                        End Select
                    ' Only the major number is tested here, so 6.0, 6.1 and 6.2 all return this
                    ' one label and all get the vista tool folder at load.
                    Case 6
                        Return "Vista\Win2008Server" 'Warning: Win2008server based on service patch
                    ' Majors above 6 land here. Form1_Load has no case for "Unknown", so they fall
                    ' back to the xp folder.
                    Case Else
                        Return "Unknown"
                End Select
            Case System.PlatformID.WinCE 'windows CE
                Return "Win CE"
        End Select
        ' Reached for PlatformID values not listed above and for the uncovered major-5 minors.
        ' Like "Unknown", this label leads to the xp folder at load.
        Return "Unknown/Unrecognizable"
    End Function

    ''' <summary>
    ''' Starts one tool and records it. With CLI False, AppToLaunch is a path relative to the
    ''' startup folder and the program starts through Process.Start. With CLI True, AppToLaunch is
    ''' the argument tail for OS_TrustedCmd and the whole line runs through Shell. One log entry is
    ''' written whether the start succeeds or throws.
    ''' </summary>
    Sub Launcher(ByVal AppToLaunch As String, Optional ByVal CLI As Boolean = False)
        Dim myAppToLaunch As FileInfo
        ' In CLI mode the FileInfo describes cmd.exe itself, so the log names cmd.exe and the real
        ' command appears only in the full line below it. The concatenation adds no space, so
        ' callers start their argument string with one. Example: "E:\deftwin\IR\xp\cmd.exe" and "
        ' /k cd E:\deftwin\IR\xp\" join into "E:\deftwin\IR\xp\cmd.exe /k cd E:\deftwin\IR\xp\".
        If CLI = True Then
            myAppToLaunch = My.Computer.FileSystem.GetFileInfo(OS_TrustedCmd)
            AppToLaunch = OS_TrustedCmd & AppToLaunch
        Else
            ' Trimming both sides leaves exactly one backslash at the join, whether or not
            ' StartupPath ends in one (a drive root does) and whether or not the caller's path
            ' starts with one. Example: "E:\" and "\deftwin\WinAudit.exe" become "E:" & "\" &
            ' "deftwin\WinAudit.exe", which is "E:\deftwin\WinAudit.exe".
            AppToLaunch = Application.StartupPath.TrimEnd("\") & "\" & AppToLaunch.TrimStart("\")
            myAppToLaunch = My.Computer.FileSystem.GetFileInfo(AppToLaunch)
        End If

        ' Built before the launch so that a successful start logs both the file name and the full
        ' path or command line. The Catch replaces it completely when the start throws.
        Dim logString As String = "launching program: " & myAppToLaunch.Name & vbNewLine & AppToLaunch & vbNewLine

        Try
            If CLI = True Then
                ' Shell with Wait set to False returns once the process is created, so the form
                ' stays responsive while the console runs. NormalFocus brings the new window to
                ' the front.
                Shell(AppToLaunch, AppWinStyle.NormalFocus, False)
            Else
                ' Receives the absolute path built above and returns without waiting for the
                ' program to exit.
                Process.Start(AppToLaunch)
            End If
        Catch ex As Exception
            ' The error text replaces logString, so the log entry below records the failed command
            ' and the exception message instead of a launch line. The system-modal box stays above
            ' other windows until the user dismisses it.
            logString = "ERROR launching program: " & vbNewLine & AppToLaunch & vbNewLine & ex.Message & vbNewLine
            MsgBox(logString, vbCritical + vbSystemModal)
        End Try

        ' When AuditLog is empty the writer is never created, so this test is what keeps Launcher
        ' away from s1 in a session without a log.
        If AuditLog <> "" Then
            Try
                ' Each entry starts with an arrow and the local time, followed by the text built
                ' above and a separator line.
                s1.Write("-> " & DateTime.Now.ToString() & " - " & logString)
                s1.Write(hr)
                ' The writer is flushed before the stream so each entry reaches the file as soon
                ' as it is written, not only when the form closes. Any write error is swallowed,
                ' so a logging problem never stops or reverses a launch.
                s1.Flush()
                fs1.Flush()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The order matters. OperatingSystem must be set before the tool folder is chosen, and
    ''' OS_TrustedCmd must be built before any CLI button can call Launcher. The log folder is asked
    ''' for only after that, so the header is written once the form knows where logging goes.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OperatingSystem = GetOSVersion()
        lblOSVersion.Text = OperatingSystem
        ' Shows the executable's full path in the status bar, which is the same path the log
        ' header records.
        ToolStripStatusLabel1.Text = "Running: " & Application.ExecutablePath

        ' Exact string match on GetOSVersion's labels. Case Else gives the xp folder to every
        ' other label, including "Unknown", the 9x labels, "NT 3.51", "NT 4.0", "Win CE" and
        ' "Unknown/Unrecognizable".
        Select Case OperatingSystem
            'dd and memory modules taken from MoonSols
            Case "Vista\Win2008Server"
                OS_TrustedToolDir = "\deftwin\IR\vista\"
            Case "WinXP"
                OS_TrustedToolDir = "\deftwin\IR\xp\"
            Case "Win2000"
                OS_TrustedToolDir = "\deftwin\IR\2k\"
            Case "Win2003"
                OS_TrustedToolDir = "\deftwin\IR\2k3\"
            Case Else
                OS_TrustedToolDir = "\deftwin\IR\xp\"
        End Select
        ' Example: with StartupPath "E:\" on XP, the trimmed "E:" plus "\deftwin\IR\xp\" plus
        ' "cmd.exe" gives "E:\deftwin\IR\xp\cmd.exe".
        OS_TrustedCmd = Application.StartupPath.TrimEnd("\") & OS_TrustedToolDir & "cmd.exe"

        ' The dialog is modal and appears during Load, before the user can reach any button, so
        ' the logging decision is settled before the first launch.
        ris = FolderBrowserDialog1.ShowDialog()
        logFolder = FolderBrowserDialog1.SelectedPath

        ' A path that does not exist, including an empty one, leads to the notice and an empty
        ' AuditLog, which turns logging off for the whole session.
        If My.Computer.FileSystem.DirectoryExists(logFolder) Then
            ' FullName gives an absolute form of the chosen folder, and the log always takes the
            ' fixed name auditlog.txt inside it.
            AuditLog = My.Computer.FileSystem.GetDirectoryInfo(logFolder).FullName & "\" & "auditlog.txt"
        Else
            MsgBox("No logs will be saved for this session.", vbInformation + vbSystemModal)
            AuditLog = ""
        End If

        If AuditLog <> "" Then
            Try
                ' FileMode.Append creates the file if it is missing or opens it at its end, and it
                ' requires write-only access, which is why FileAccess.Write is passed. Sessions
                ' that choose the same folder therefore pile up in one file, each starting with
                ' its own banner.
                fs1 = New FileStream(AuditLog, FileMode.Append, FileAccess.Write)
                s1 = New StreamWriter(fs1)
                s1.Write("################################################################################" & vbNewLine)
                s1.Write("###                                                                          ###" & vbNewLine)
                s1.Write("###                              TORDELIO-EXTRA 3.0                              ###" & vbNewLine)
                s1.Write("###                         Windows Forensics ToolKit                        ###" & vbNewLine)
                s1.Write("###                                                                          ###" & vbNewLine)
                s1.Write("###                          Report File Generation                          ###" & vbNewLine)
                s1.Write("###                                                                          ###" & vbNewLine)
                s1.Write("################################################################################" & vbNewLine)
                s1.Write(vbNewLine)
                ' The header ties this session's block to a local time, the host name and the
                ' executable path, so entries from several sessions in one file can be told apart.
                s1.Write("Report creation: " & DateTime.Now.ToString() & " on the guest system." & vbNewLine)
                s1.Write("Started from: " & "[" & myHost & "]" & Application.ExecutablePath & vbNewLine)
                s1.Write(hr)

                ' Flushing right after the header puts the session start in the file even if no
                ' launch ever follows.
                s1.Flush()
                fs1.Flush()
            Catch ex As Exception
                ' AuditLog keeps its path after this failure, so later writes in Launcher and
                ' Form1_Closing still run, each inside its own Try block that absorbs any error.
                MsgBox("ERROR while writing on: " & AuditLog & vbNewLine & ex.Message & vbNewLine & "Probably your log will be lost.", vbCritical + vbSystemModal)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the status bar clock with the current culture's long date and long time. Now is
    ''' read twice, so the two halves come from two separate reads of the clock.
    ''' </summary>
    Private Sub timerTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTime.Tick
        StatusLabelDateTime.Text = FormatDateTime(Now, DateFormat.LongDate) & "  " & FormatDateTime(Now, DateFormat.LongTime)
    End Sub

    ''' <summary>
    ''' Fixed-path buttons pass a path relative to the startup folder, and Launcher adds that folder
    ''' in front.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Launcher("\deftwin\WinAudit.exe")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Launcher("\deftwin\WRR.exe")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Launcher("\deftwin\ZeroView.exe")
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Opens the OS-specific cmd.exe and changes to a tool folder under the startup path. /k
        ' keeps the console open after the cd so the user can run commands there.
        Launcher(" /k cd " & Application.StartupPath.TrimEnd("\") & "\deftwin\moonsols\", True)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Launcher("\deftwin\ftkimager\FTKImager.exe")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Launcher("\deftwin\Nigilant32.exe")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' In cmd, "&&" runs the batch file only if the cd succeeded, so auto.bat starts with its
        ' own folder as the current directory. /k keeps the console open after the batch ends.
        Launcher(" /k cd " & Application.StartupPath.TrimEnd("\") & "\deftwin\IR\wft && " & Application.StartupPath.TrimEnd("\") & "\deftwin\IR\wft\auto.bat", True)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' executionAnalysis stays empty until a radio button in the analysis tab raises
        ' CheckedChanged. Until then Run matches no case and does nothing.
        Select Case executionAnalysis
            ' Each label must equal exactly the string that the matching radio handler stores in
            ' executionAnalysis, or Run matches nothing for that tool.
            Case "W.F.A."
                Launcher("\deftwin\WFA.exe")
            Case "UltraSearch"
                Launcher("\deftwin\UltraSearch.exe")
            Case "Pre-Search"
                Launcher("\deftwin\pre-search.exe")
            Case "Xn-View"
                Launcher("\deftwin\XnViewPortable\XnViewPortable.exe")
            Case "X-AgentRansack"
                Launcher("\deftwin\x-AgentRansack\X-AgentRansack.exe")
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' The radio handlers do not test Checked, so each one also runs when its button is cleared.
    ''' Run uses whatever name the most recent call stored, and TextBox7 shows that same call's
    ''' text.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        TextBox7.Text = "W.F.A." & vbNewLine & vbNewLine & "This application decodes and analyzes some special files used by Windows OS. In these files is interesting information for forensic analysis. " & vbNewLine & vbNewLine & "Every analysis results can be printed in user-friendly form."
        executionAnalysis = "W.F.A."
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        TextBox7.Text = "UltraSearch" & vbNewLine & vbNewLine & "UltraSearch searches files and folders on local NTFS drives and provides the results within just a few seconds. UltraSearch does not use a background process to build an index, it achieves its speed by working directly on the Master File Table (MFT) of the NTFS partitions. You can enter a file name or a pattern like *.exe and will see the results already while typing. Additional information like file size and last change date will be shown for the listed files and the Explorer context menu is available inside UltraSearch. The freeware lets you exclude folders, files or file types by providing an exclude filter. The search results can also be printed or exported as text, RTF, HTML, CSV and Excel file.Use UltraSearch wherever you like with the portable ZIP version."
        executionAnalysis = "UltraSearch"
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        TextBox7.Text = "Pre-Search" & vbNewLine & vbNewLine & "Search all images in physical drive"
        executionAnalysis = "Pre-Search"
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        TextBox7.Text = "Xn-View" & vbNewLine & vbNewLine & "XnView Portable is an easy-to-use photo viewer, organizer and converter. It's packaged as a portable app, so you view and alter your photos on the go. It's freeware for personal and educational use."
        executionAnalysis = "Xn-View"
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        TextBox7.Text = "X-AgentRansack" & vbNewLine & vbNewLine & "AgentRansack is a powerful tool for searching files and informations on your hard disk, easy and fast to use."
        executionAnalysis = "X-AgentRansack"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' executionSysinternal is set only by a ListBox1 selection. This check stops Run from
        ' launching anything before a Sysinternals tool has been picked.
        If executionSysinternal = "Sysinternal" Then
            ' file1 is shared with the other two lists, so this call refreshes it from ListBox1's
            ' current text before launching. Example: pick an item here, then one in ListBox2,
            ' which overwrites file1 with a name from that list. Without this call Run would look
            ' for the second list's file under this list's folder.
            ListBox1_SelectedIndexChanged_1(ListBox1, e)
            ' Builds a path relative to the startup folder from this list's folder and the file
            ' name just restored; Launcher then adds the startup folder in front.
            Launcher("\deftwin\IR\sysinternals\" & file1)
        End If
    End Sub

    ''' <summary>
    ''' Runs on each change of ListBox1's selection and is also called directly by Button8. It sets
    ''' the flag first, then maps the item text to a description and a file name. An item text that
    ''' matches no case leaves TextBox8 and file1 as they were, while still enabling Run.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        executionSysinternal = "Sysinternal"

        ' ListBox1.Text is the text of the selected item, and the cases compare it as an exact
        ' string, so list items and these labels must stay identical.
        Select Case ListBox1.Text
            Case "AccessEnum"
                TextBox8.Text = "AccessEnum by Bryce Cogswell" & vbNewLine & vbNewLine & "Introduction" & vbNewLine & vbNewLine & "While the flexible security model employed by Windows NT-based systems allows full control over security and file permissions, managing permissions so that users have appropriate access to files, directories and Registry keys can be difficult. There's no built-in way to quickly view user accesses to a tree of directories or keys. AccessEnum gives you a full view of your file system and Registry security settings in seconds, making it the ideal tool for helping you for security holes and lock down permissions where necessary." & vbNewLine & vbNewLine & "How It Works" & vbNewLine & vbNewLine & "AccessEnum uses standard Windows security APIs to populate its listview with read, write and deny access information."
                file1 = "AccessEnum.exe"
            Case "autoruns"
                TextBox8.Text = "autoruns by Mark Russinovich and Bryce Cogswell" & vbNewLine & vbNewLine & "Introduction" & vbNewLine & vbNewLine & "This utility, which has the most comprehensive knowledge of auto-starting locations of any startup monitor, shows you what programs are configured to run during system bootup or login, and shows you the entries in the order Windows processes them. These programs include ones in your startup folder, Run, RunOnce, and other Registry keys. You can configure Autoruns to show other locations, including Explorer shell extensions, toolbars, browser helper objects, Winlogon notifications, auto-start services, and much more. Autoruns goes way beyond the MSConfig utility bundled with Windows Me and XP."
                file1 = "autoruns.exe"
            Case "DiskView"
                TextBox8.Text = "DiskView shows you a graphical map of your disk, allowing you to determine where a file is located or, by clicking on a cluster, seeing which file occupies it. Double-click to get more information about a file to which a cluster is allocated."
                file1 = "DiskView"
            Case "Filemon"
                TextBox8.Text = "Filemon by Mark Russinovich and Bryce Cogswell" & vbNewLine & vbNewLine & "Introduction" & vbNewLine & vbNewLine & "FileMon monitors and displays file system activity on a system in real-time. Its advanced capabilities make it a powerful tool for exploring the way Windows works, seeing how applications use the files and DLLs, or tracking down problems in system or application file configurations. Filemon's timestamping feature will show you precisely when every open, read, write or delete, happens, and its status column tells you the outcome. FileMon is so easy to use that you'll be an expert within minutes. It begins monitoring when you start it, and its output window can be saved to a file for off-line viewing. It has full search capability, and if you find that you're getting information overload, simply set up one or more filters."
                file1 = "Filemon"
            Case "procexp"
                TextBox8.Text = "procexp by Mark Russinovich" & vbNewLine & vbNewLine & "Introduction" & vbNewLine & vbNewLine & "Ever wondered which program has a particular file or directory open? Now you can find out. Process Explorer shows you information about which handles and DLLs processes have opened or loaded." & vbNewLine & vbNewLine & "The Process Explorer display consists of two sub-windows. The top window always shows a list of the currently active processes, including the names of their owning accounts, whereas the information displayed in the bottom window depends on the mode that Process Explorer is in: if it is in handle mode you'll see the handles that the process selected in the top window has opened; if Process Explorer is in DLL mode you'll see the DLLs and memory-mapped files that the process has loaded. Process Explorer also has a powerful search capability that will quickly show you which processes have particular handles opened or DLLs loaded."
                file1 = "procexp"
            Case "RamMap"
                TextBox8.Text = "Have you ever wondered exactly how Windows is assigning physical memory, how much file data is cached in RAM, or how much RAM is used by the kernel and device drivers? RAMMap makes answering those questions easy. RAMMap is an advanced physical memory usage analysis utility for Windows Vista and higher."
                file1 = "RamMap"
            Case "Regmon"
                TextBox8.Text = "Regmon by Mark Russinovich and Bryce Cogswell" & vbNewLine & vbNewLine & "Introduction" & vbNewLine & vbNewLine & "RegMon is a Registry monitoring utility that will show you which applications are accessing your Registry, which keys they are accessing, and the Registry data that they are reading and writing - all in real-time. This advanced utility takes you one step beyond what static Registry tools can do, to let you see and understand exactly how programs use the Registry. With static tools you might be able to see what Registry values and keys changed. With Regmon you'll see how the values and keys changed."
                file1 = "Regmon"
            Case "rootkitrevealer"
                TextBox8.Text = "rootkitrevealer by Bryce Cogswell and Mark Russinovich" & vbNewLine & vbNewLine & "Introduction" & vbNewLine & vbNewLine & "RootkitRevealer is an advanced rootkit detection utility. It runs on Windows NT 4 and higher and its output lists Registry and file system API discrepancies that may indicate the presence of a user-mode or kernel-mode rootkit. RootkitRevealer successfully detects many persistent rootkits including AFX, Vanquish and HackerDefender (note: RootkitRevealer is not intended to detect rootkits like Fu that don't attempt to hide their files or registry keys)."
                file1 = "rootkitrevealer"
            Case "vmmap"
                TextBox8.Text = "VMMap is a process virtual and physical memory analysis utility. It shows a breakdown of a process's committed virtual memory types as well as the amount of physical memory (working set) assigned by the operating system to those types. Besides graphical representations of memory usage, VMMap also shows summary information and a detailed process memory map. Powerful filtering and refresh capabilities allow you to identify the sources of process memory usage and the memory cost of application features."
                file1 = "vmmap"
            Case "WINOBJ"
                TextBox8.Text = "WINOBJ by Mark Russinovich" & vbNewLine & vbNewLine & "Introduction" & vbNewLine & vbNewLine & "WinObj is a must-have tool if you are a system administrator concerned about security, a developer tracking down object-related problems, or just curious about the Object Manager namespace." & vbNewLine & vbNewLine & "WinObj is a 32-bit Windows NT program that uses the native Windows NT API (provided by NTDLL.DLL) to access and display information on the NT Object Manager's name space. Winobj may seem similar to the Microsoft SDK's program of the same name, but the SDK version suffers from numerous significant bugs that prevent it from displaying accurate information (e.g. its handle and reference counting information are totally broken). In addition, our WinObj understands many more object types."
                file1 = "WINOBJ"
        End Select
        'seleziona l'applicazione
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' executionNirsoft is set only by a ListBox2 selection, so Run does nothing until a Nirsoft
        ' tool has been picked.
        If executionNirsoft = "Nirsoft" Then
            ' Refreshes the shared file1 from ListBox2 so that a selection made in another list
            ' since then does not change which file this Run starts.
            ListBox2_SelectedIndexChanged(ListBox2, e)
            ' The name from the handler is appended to this list's folder. Example: a case that
            ' sets file1 to "N.exe" gives "\deftwin\Nirsoft\N.exe", which Launcher expands to
            ' "E:\deftwin\Nirsoft\N.exe" when the program runs from "E:\".
            Launcher("\deftwin\Nirsoft\" & file1)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as ListBox1's handler, but it writes TextBox9. Because it stores into the same
    ''' file1, whichever of the three lists changed last decides file1 until a Run button refreshes
    ''' it.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        executionNirsoft = "Nirsoft"

        ' Items with a 64 suffix are separate cases that set separate file names. No check of the
        ' machine's architecture is made, so the item the user picks decides which build runs.
        Select Case ListBox2.Text
            Case "AlternateStreamView"
                TextBox9.Text = "AlternateStreamView" & vbNewLine & " " & vbNewLine & "AlternateStreamView is a small utility that allows you to scan your NTFS drive, and find all hidden alternate streams stored in the file system. After scanning and finding the alternate streams, you can extract these streams into the specified folder, delete unwanted streams, or save the streams list into text\html\csv\xml file."
                file1 = "AlternateStreamView.exe"
            Case "ChromeCacheView"
                TextBox9.Text = "ChromeCacheView" & vbNewLine & " " & vbNewLine & "ChromeCacheView is a small utility that reads the cache folder of Google Chrome Web browser, and displays the list of all files currently stored in the cache. For each cache file, the following information is displayed: URL, Content type, File size, Last accessed time, Expiration time, Server name, Server response, and more."
                file1 = "ChromeCacheView.exe"
            Case "Cports"
                TextBox9.Text = "Cports" & vbNewLine & " " & vbNewLine & "CurrPorts is network monitoring software that displays the list of all currently opened TCP\IP and UDP ports on your local computer. For each port in the list, information about the process that opened the port is also displayed, including the process name, full path of the process, version information of the process (product name, file description, and so on), the time that the process was created, and the user that created it."
                file1 = "cports.exe"
            Case "Cports64"
                TextBox9.Text = "Cports64" & vbNewLine & " " & vbNewLine & "CurrPorts is network monitoring software that displays the list of all currently opened TCP\IP and UDP ports on your local computer. For each port in the list, information about the process that opened the port is also displayed, including the process name, full path of the process, version information of the process (product name, file description, and so on), the time that the process was created, and the user that created it."
                file1 = "cports64.exe"
            Case "CProcess"
                TextBox9.Text = "CProcess" & vbNewLine & " " & vbNewLine & "CurrProcess utility displays the list of all processes currently running on your system. For each process, you can view the list of all modules (DLL files) that the process loads into memory. for all processes and modules, additional useful information is also displayed: product name, version, company name, description of the file, the size of the file, and more."
                file1 = "CProcess.exe"
            Case "Folrep"
                TextBox9.Text = "Folrep" & vbNewLine & " " & vbNewLine & "The FoldersReport utility scans a drive or a base folder that you select, and displays essential information for each folder that it finds: The size of all files inside the folder, The real files size on the disk, number of files inside the folder, number of hidden files, number of compressed files, and number of subfolders. You can use this utility to easily find out which folders use the most space in your drive. You can scan the folders of your local drives, CD-ROM drives, and network resources on a remote computer."
                file1 = "folrep.exe"
            Case "IECacheView"
                TextBox9.Text = "IECacheView" & vbNewLine & " " & vbNewLine & "IECacheView is a small utility that reads the cache folder of Internet Explorer, and displays the list of all files currently stored in the cache. For each cache file, the following information is displayed: Filename, Content Type, URL, Last Accessed Time, Last Modified Time, Expiration Time, Number Of Hits, File Size, Folder Name, and full path of the cache filename. You can easily save the cache information into text\html\xml file, or copy the cache table to the clipboard and then paste it to another application, like Excel or OpenOffice Spreadsheet."
                file1 = "IECacheView.exe"
            Case "IEcv"
                TextBox9.Text = "IEcv" & vbNewLine & " " & vbNewLine & "IECookiesView is a small utility that displays the details of all cookies that Internet Explorer stores on your computer."
                file1 = "iecv.exe"
            Case "IEhv"
                TextBox9.Text = "IEhv" & vbNewLine & " " & vbNewLine & "Each time that you type a URL in the address bar or click on a link in Internet Explorer browser, the URL address is automatically added to the history index file. When you type a sequence of characters in the address bar, Internet Explorer automatically suggests you all URLs that begins with characters sequence that you typed (unless AutoComplete feature for Web addresses is turned off). However, Internet Explorer doesn't allow you to view and edit the entire URL list that it stores inside the history file."
                file1 = "iehv.exe"
            Case "InsideClipboard"
                TextBox9.Text = "InsideClipboard" & vbNewLine & " " & vbNewLine & "Each time that you copy something into the clipboard for pasting it into another application, the copied data is saved into multiple formats. The main clipboard application of Windows only display the basic clipboard formats, like text and bitmaps, but doesn't display the list of all formats that are stored in the clipboard."
                file1 = "InsideClipboard.exe"
            Case "LiveContactsView"
                TextBox9.Text = "LiveContactsView" & vbNewLine & " " & vbNewLine & "LiveContactsView is a small utility that allows you to view the details of all contacts in your Windows Live Messenger. For each contact, LiveContactsView display the following fields: Email address, nickname, quick name, first name, last name, and more. You can easily select one or more contacts and then export them into text\xml\html\csv file, or copy them into the clipboard and then paste them into Excel or to other spreadsheet application."
                file1 = "LiveContactsView.exe"
            Case "MozillaCacheView"
                TextBox9.Text = "MozillaCacheView" & vbNewLine & " " & vbNewLine & "MozillaCacheView is a small utility that reads the cache folder of Firefox\Mozilla\Netscape Web browsers, and displays the list of all files currently stored in the cache. For each cache file, the following information is displayed: URL, Content type, File size, Last modified time, Last fetched time, Expiration time, Fetch count, Server name, and more."
                file1 = "MozillaCacheView.exe"
            Case "MozillaHistoryView"
                TextBox9.Text = "MozillaHistoryView" & vbNewLine & " " & vbNewLine & "MozillaHistoryView is a small utility that reads the history data file (history.dat) of Firefox\Mozilla\Netscape Web browsers, and displays the list of all visited Web pages in the last days. For each visited Web page, the following information is displayed: URL, First visit date, Last visit date, Visit counter, Referrer, Title, and Host name."
                file1 = "MozillaHistoryView.exe"
            Case "MUICacheView"
                TextBox9.Text = "MUICacheView" & vbNewLine & " " & vbNewLine & "Each time that you start using a new application, Windows operating system automatically extract the application name from the version resource of the exe file, and stores it for using it later, in Registry key known as the 'MuiCache'."
                file1 = "MUICacheView.exe"
            Case "MyEventViewer"
                TextBox9.Text = "MyEventViewer" & vbNewLine & " " & vbNewLine & "MyEventViewer is a simple alternative to the standard event viewer of Windows. As oppose to Windows event viewer, MyEventViewer allows you to watch multiple event logs in one list, as well as the event description and data are displayed in the main window, instead of opening a new one. Also, with MyEventViewer you can easily select multiple event items and then save them to HTML\Text\XML file, or copy them to the clipboard (Ctrl+C) and then paste them into Excel."
                file1 = "MyEventViewer.exe"
            Case "MyLastSearch"
                TextBox9.Text = "MyLastSearch" & vbNewLine & " " & vbNewLine & "MyLastSearch utility scans the cache and history files of your Web browser, and locate all search queries that you made with the most popular search engines (Google, Yahoo and MSN) and with popular social networking sites (Twitter, Facebook, MySpace). The search queries that you made are displayed in a table with the following columns: Search Text, Search Engine, Search Time, Search Type (General, Video, Images), Web Browser, and the search URL."
                file1 = "MyLastSearch.exe"
            Case "MZcv"
                TextBox9.Text = "MZcv" & vbNewLine & " " & vbNewLine & "MozillaCookiesView is an alternative to the standard 'Cookie Manager' provided by Netscape and Mozilla browsers. It displays the details of all cookies stored inside the cookies file (cookies.txt) in one table, and allows you to save the cookies list into text, HTML or XML file, delete unwanted cookies, and backup\restore the cookies file."
                file1 = "mzcv.exe"
            Case "OpenedFilesView"
                TextBox9.Text = "OpenedFilesView" & vbNewLine & " " & vbNewLine & "OpenedFilesView displays the list of all opened files on your system. For each opened file, additional information is displayed: handle value, read\write\delete access, file position, the process that opened the file, and more..."
                file1 = "OpenedFilesView.exe"
            Case "OperaCacheView"
                TextBox9.Text = "OperaCacheView" & vbNewLine & " " & vbNewLine & "OperaCacheView is a small utility that reads the cache folder of Opera Web browser, and displays the list of all files currently stored in the cache. For each cache file, the following information is displayed: URL, Content type, File size, Last accessed time, and last modified time in the server."
                file1 = "OperaCacheView.exe"
            Case "OutlookAttachView"
                TextBox9.Text = "OutlookAttachView" & vbNewLine & " " & vbNewLine & "OutlookAttachView scans all messages stored in your Outlook, and displays the list of all attached files that it finds. You can easily select one or more attachments and save all of them into the desired folder, as well as you can delete unwanted large attachments that take too much disk space in your mailbox. You can also save the list of attachments into xml\html\text\csv file."
                file1 = "OutlookAttachView.exe"
            Case "OutlookAttachView64"
                TextBox9.Text = "OutlookAttachView64" & vbNewLine & " " & vbNewLine & "OutlookAttachView64 scans all messages stored in your Outlook, and displays the list of all attached files that it finds. You can easily select one or more attachments and save all of them into the desired folder, as well as you can delete unwanted large attachments that take too much disk space in your mailbox. You can also save the list of attachments into xml\html\text\csv file."
                file1 = "OutlookAttachView64.exe"
            Case "ProcessActivityView"
                TextBox9.Text = "ProcessActivityView" & vbNewLine & " " & vbNewLine & "ProcessActivityView creates a summary of all files and folders that the selected process tries to access. For each file that the process access, the following information is displayed: Number of times that the file was opened and closed, number of read\write calls, total number of read\write bytes, the dll that made the last open-file call, and more..."
                file1 = "ProcessActivityView.exe"
            Case "ProcessActivityView64"
                TextBox9.Text = "ProcessActivityView64" & vbNewLine & " " & vbNewLine & "ProcessActivityView64 creates a summary of all files and folders that the selected process tries to access. For each file that the process access, the following information is displayed: Number of times that the file was opened and closed, number of read\write calls, total number of read\write bytes, the dll that made the last open-file call, and more..."
                file1 = "ProcessActivityView64.exe"
            Case "RecentFilesView"
                TextBox9.Text = "RecentFilesView" & vbNewLine & " " & vbNewLine & "Each time that you open a file from Windows Explorer or from a standard open\save dialog-box, the name of the file that you opened is recorded by the operating system. Some of the names are saved into the 'Recent' folder. Other are saved into the Registry."
                file1 = "RecentFilesView.exe"
            Case "RegScanner"
                TextBox9.Text = "RegScanner" & vbNewLine & " " & vbNewLine & "RegScanner is a small utility that allows you to scan the Registry, find the desired Registry values that match to the specified search criteria, and display them in one list. After finding the Registry values, you can easily jump to the right value in RegEdit, simply by double-clicking the desired Registry item. You can also export the found Registry values into a .reg file that can be used in RegEdit."
                file1 = "RegScanner.exe"
            Case "RegScanner64"
                TextBox9.Text = "RegScanner64" & vbNewLine & " " & vbNewLine & "RegScanner is a small utility that allows you to scan the Registry, find the desired Registry values that match to the specified search criteria, and display them in one list. After finding the Registry values, you can easily jump to the right value in RegEdit, simply by double-clicking the desired Registry item. You can also export the found Registry values into a .reg file that can be used in RegEdit."
                file1 = "RegScanner64.exe"
            Case "RegScanner98"
                TextBox9.Text = "RegScanner98" & vbNewLine & " " & vbNewLine & "RegScanner is a small utility that allows you to scan the Registry, find the desired Registry values that match to the specified search criteria, and display them in one list. After finding the Registry values, you can easily jump to the right value in RegEdit, simply by double-clicking the desired Registry item. You can also export the found Registry values into a .reg file that can be used in RegEdit."
                file1 = "RegScanner98.exe"
            Case "Serviwin"
                TextBox9.Text = "Serviwin" & vbNewLine & " " & vbNewLine & "ServiWin utility displays the list of installed drivers and services on your system. For some of them, additional useful information is displayed: file description, version, product name, company that created the driver file, and more."
                file1 = "serviwin.exe"
            Case "SkypeLogView"
                TextBox9.Text = "SkypeLogView" & vbNewLine & " " & vbNewLine & "SkypeLogView reads the log files created by Skype application, and displays the details of incoming\outgoing calls, chat messages, and file transfers made by the specified Skype account. You can select one or more items from the logs list, and then copy them to the clipboard, or export them into text\html\csv\xml file."
                file1 = "SkypeLogView.exe"
            Case "Smsniff"
                TextBox9.Text = "Smsniff" & vbNewLine & " " & vbNewLine & "SmartSniff is a network monitoring utility that allows you to capture TCP\IP packets that pass through your network adapter, and view the captured data as sequence of conversations between clients and servers. You can view the TCP\IP conversations in Ascii mode (for text-based protocols, like HTTP, SMTP, POP3 and FTP.) or as hex dump. (for non-text base protocols, like DNS)."
                file1 = "smsniff.exe"
            Case "Smsniff64"
                TextBox9.Text = "Smsniff64" & vbNewLine & " " & vbNewLine & "SmartSniff is a network monitoring utility that allows you to capture TCP\IP packets that pass through your network adapter, and view the captured data as sequence of conversations between clients and servers. You can view the TCP\IP conversations in Ascii mode (for text-based protocols, like HTTP, SMTP, POP3 and FTP.) or as hex dump. (for non-text base protocols, like DNS)."
                file1 = "smsniff64.exe"
            Case "Strun"
                TextBox9.Text = "Strun" & vbNewLine & " " & vbNewLine & "The StartupRun utility displays the list of all applications that are loaded automatically when Windows boots. For each application, additional information is displayed (Product Name, File Version, Description, and Company Name), in order to allow you to easily identify the applications that are loaded at Windows startup. if StartupRun identifies a spyware or adware program that runs at startup, it automatically paints it in pink color. In addition, you are allowed to Edit, disable, enable and delete the selected startup entries. You can also save the list of startup items into a text or html files, and even add a new startup entry to the Registry."
                file1 = "strun.exe"
            Case "USBDeview"
                TextBox9.Text = "USBDeview" & vbNewLine & " " & vbNewLine & "USBDeview is a small utility that lists all USB devices that currently connected to your computer, as well as all USB devices that you previously used."
                file1 = "USBDeview.exe"
            Case "USBDeview64"
                TextBox9.Text = "USBDeview64" & vbNewLine & " " & vbNewLine & "USBDeview is a small utility that lists all USB devices that currently connected to your computer, as well as all USB devices that you previously used."
                file1 = "USBDeview64.exe"
            Case "UserAssistView"
                TextBox9.Text = "UserAssistView" & vbNewLine & " " & vbNewLine & "This utility decrypt and displays the list of all UserAssist entries stored under HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\UserAssist key in the Registry. The UserAssist key contains information about the exe files and links that you open frequently. you can save the list of UserAssist entries into text\html\xml\csv file, as well as you can delete unwanted items."
                file1 = "UserAssistView.exe"
            Case "UserProfilesView"
                TextBox9.Text = "UserProfilesView" & vbNewLine & " " & vbNewLine & "UserProfilesView displays the list of all user profiles that you currently have in your system. For each user profile, the following information is displayed: Domain\User Name, Profile Path, Last Load Time, Registry File Size, User SID, and more. You can save the profiles list into text\xml\html\csv file."
                file1 = "UserProfilesView.exe"
            Case "VideoCacheView"
                TextBox9.Text = "VideoCacheView" & vbNewLine & " " & vbNewLine & "After watching a video in a Web site, you may want to save the video file into your local disk for playing it offline in the future. If the video file is stored in your browser's cache, this utility can help you to extract the video file from the cache and save it for watching it in the future."
                file1 = "VideoCacheView.exe"
            Case "WhatInStartup"
                TextBox9.Text = "WhatInStartup" & vbNewLine & " " & vbNewLine & "This utility displays the list of all applications that are loaded automatically when Windows starts up. For each application, the following information is displayed: Startup Type (Registry\Startup Folder), Command-Line String, Product Name, File Version, Company Name, Location in the Registry or file system, and more."
                file1 = "WhatInStartup.exe"
            Case "WinPrefetchView"
                TextBox9.Text = "WinPrefetchView" & vbNewLine & " " & vbNewLine & "Each time that you run an application in your system, a Prefetch file which contains information about the files loaded by the application is created by Windows operating system. The information in the Prefetch file is used for optimizing the loading time of the application in the next time that you run it."
                file1 = "WinPrefetchView.exe"
        End Select
        'seleziona l'applicazione
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' executionPasswordTool is set only by a ListBox3 selection, so Run does nothing until a
        ' password tool has been picked.
        If executionPasswordTool = "PasswordTool" Then
            ' Refreshes file1 from ListBox3 before launching, for the same reason as the other two
            ' Run buttons: file1 is shared with the other two lists.
            ListBox3_SelectedIndexChanged(ListBox3, e)
            ' Uses its own subfolder, so a file name from this list resolves only under the
            ' PasswordTools folder and never under the folders of the other two lists.
            Launcher("\deftwin\Nirsoft\PasswordTools\" & file1)
        End If
    End Sub

    ''' <summary>
    ''' Third user of the shared file1. It sets its own flag, writes TextBox10 and stores a file
    ''' name relative to the PasswordTools folder.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        executionPasswordTool = "PasswordTool"

        ' An item text that matches no case leaves file1 at the value set by the last call to any
        ' of the three handlers, while the flag set above still enables Run.
        Select Case ListBox3.Text
            Case "BulletsPassView"
                TextBox10.Text = "BulletsPassView is a password recovery tool that reveals the passwords stored behind the bullets in the standard password text-box of Windows operating system and Internet Explorer Web browser. After revealing the passwords, you can easily copy them to the clipboard or save them into text/html/csv/xml file."
                file1 = "BulletsPassView.exe"
            Case "ChromePass"
                TextBox10.Text = "ChromePass is a small password recovery tool that allows you to view the user names and passwords stored by Google Chrome Web browser. For each password entry, the following information is displayed: Origin URL, Action URL, User Name Field, Password Field, User Name, Password, and Created Time."
                file1 = "ChromePass.exe"
            Case "Dialupass"
                TextBox10.Text = "When you use the Dial-Up Networking module for connecting to the internet or to other networks, the operating system give you the option to store the password and use it when it needed. Although the password is constantly stored in your computer, the operating system doesn't allow you to watch it. if you forget your password and you want to extract it from your computer, you can use the Dialupass utility for viewing the password."
                file1 = "Dialupass.exe"
            Case "iepv"
                TextBox10.Text = "IE PassView is a small password management utility that reveals the passwords stored by Internet Explorer Web browser, and allows you to delete passwords that you don't need anymore. It supports all versions of Internet Explorer, from version 4.0 and up to 8.0."
                file1 = "iepv.exe"
            Case "LSASecretsDump"
                TextBox10.Text = "LSASecretsDump is a small console application that extract the LSA secrets from the Registry, decrypt them, and dump them into the console window."
                file1 = "LSASecretsDump.exe"
            Case "LSASecretsDump64"
                TextBox10.Text = "LSASecretsDump is a small console application that extract the LSA secrets from the Registry, decrypt them, and dump them into the console windows."
                file1 = "LSASecretsDump64.exe"
            Case "LSASecretsView"
                TextBox10.Text = "LSASecretsView is a small utility that displays the list of all LSA secrets stored in the Registry on your computer."
                file1 = "LSASecretsView.exe"
            Case "LSASecretsView64"
                TextBox10.Text = "LSASecretsView is a small utility that displays the list of all LSA secrets stored in the Registry on your computer."
                file1 = "LSASecretsView64.exe"
            Case "mailpv"
                TextBox10.Text = "Mail PassView is a small password-recovery tool that reveals the passwords and other account details for the following email clients."
                file1 = "mailpv.exe"
            Case "mspass"
                TextBox10.Text = "MessenPass is a password recovery tool that reveals the passwords of the following instant messenger applications."
                file1 = "mspass.exe"
            Case "netpass"
                TextBox10.Text = "When you connect to a network share on your LAN or to your .NET Passport account, Windows allows you to save your password in order to use it in each time that you connect the remote server. This utility recovers all network passwords stored on your system for the current logged-on user. It can also recover the passwords stored in Credentials file of external drive, as long as you know the last log-on password."
                file1 = "netpass.exe"
            Case "netpass64"
                TextBox10.Text = "When you connect to a network share on your LAN or to your .NET Passport account, Windows allows you to save your password in order to use it in each time that you connect the remote server. This utility recovers all network passwords stored on your system for the current logged-on user. It can also recover the passwords stored in Credentials file of external drive, as long as you know the last log-on password."
                file1 = "netpass64.exe"
            Case "Netscapass"
                TextBox10.Text = "When you configure Netscape Communicator 4.x or Netscape 6.x\7.x to automatically remember your mail password, the password is stored on your machine, and you don't need to type the password every time that you want to check your email. However, if you forget your password, Netscape doesn't allow you to recover the password. Netscape 6.x\7.x also allows you to save the passwords of web-sites, and automatically use them when they're needed, but the same problem exists also with web-sites passwords: You can't recover the passwords if they're lost."
                file1 = "Netscapass.exe"
            Case "OperaPassView"
                TextBox10.Text = "OperaPassView is a small password recovery tool that decrypts the content of the Opera Web browser password file (wand.dat) and displays the list of all Web site passwords stored in this file. You can easily select one or more passwords in the OperaPassView window, and then copy the passwords list to the clipboard and save it into text\html\csv\xml file."
                file1 = "OperaPassView.exe"
            Case "PasswordFox"
                TextBox10.Text = "PasswordFox is a small password recovery tool that allows you to view the user names and passwords stored by Mozilla Firefox Web browser. By default, PasswordFox displays the passwords stored in your current profile, but you can easily select to watch the passwords of any other Firefox profile. For each password entry, the following information is displayed: Record Index, Web Site, User Name, Password, User Name Field, Password Field, and the Signons filename."
                file1 = "PasswordFox.exe"
            Case "PCAnyPass"
                TextBox10.Text = "PCAnyPass can recover instantly passwords from Symantec pcANYWHERE."
                file1 = "PCAnyPass.exe"
            Case "pspv"
                TextBox10.Text = "Protected Storage PassView is a small utility that reveals the passwords stored on your computer by Internet Explorer, Outlook Express and MSN Explorer. The passwords are revealed by reading the information from the Protected Storage."
                file1 = "pspv.exe"
            Case "PstPassword"
                TextBox10.Text = "PstPassword is a small utility that recover lost password of Outlook .PST (Personal Folders) file."
                file1 = "PstPassword.exe"
            Case "rdpv"
                TextBox10.Text = "Remote Desktop PassView is a small utility that reveals the password stored by Microsoft Remote Desktop Connection utility inside the .rdp files."
                file1 = "rdpv.exe"
            Case "VNCPassView"
                TextBox10.Text = "VNCPassView is a small utility that recover the passwords stored by the VNC tool. It can recover 2 of passwords: password stored for the current logged-on user (HKEY_CURRENT_USER in the Registry), and password stored for the all users."
                file1 = "VNCPassView.exe"
            Case "win9xpv"
                TextBox10.Text = "The Win9x PassView utility reveals the passwords stored on your computer by Windows 95\98 operating system."
                file1 = "win9xpv.exe"
            Case "WirelessKeyView"
                TextBox10.Text = "WirelessKeyView recovers all wireless network security keys\passwords (WEP\WPA) stored in your computer by the 'Wireless Zero Configuration' service of Windows XP and by the 'WLAN AutoConfig' service of Windows Vista. It allows you to easily save all keys to text\html\xml file, or copy a single key to the clipboard."
                file1 = "WirelessKeyView.exe"
            Case "WirelessKeyView64"
                TextBox10.Text = "WirelessKeyView recovers all wireless network security keys\passwords (WEP\WPA) stored in your computer by the 'Wireless Zero Configuration' service of Windows XP and by the 'WLAN AutoConfig' service of Windows Vista. It allows you to easily save all keys to text\html\xml file, or copy a single key to the clipboard."
                file1 = "WirelessKeyView64.exe"
        End Select
        'seleziona l'applicazione
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Opens the OS-specific cmd.exe already inside its own tool folder. Example on XP: " /k cd
        ' E:\deftwin\IR\xp\" appended to "E:\deftwin\IR\xp\cmd.exe".
        Launcher(" /k cd " & Application.StartupPath.TrimEnd("\") & OS_TrustedToolDir, True)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Plain path launch like the other fixed buttons: a path relative to the startup folder,
        ' started through Process.Start.
        Launcher("\deftwin\CatturaVideo\AviScreenPortable\AviScreenPortable.exe")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Launcher("\deftwin\CatturaVideo\Hoverdesk\HoverSnap.exe")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Launcher("\deftwin\RecuperoDati\DiskDigger.exe")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Launcher("\deftwin\WinVNC\WinVNC.exe")
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Launcher("\deftwin\TreeSizeFree\TreeSizeFree.exe")
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Launcher("\deftwin\pctime\PcOnOffTime.exe")
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Launcher("\deftwin\ltfviewer\LTFViewr5u.exe")
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Launcher("\deftwin\IR\SophosAnti-Rootkit\sargui.exe")
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Launcher(" /k cd " & Application.StartupPath.TrimEnd("\") & "\deftwin\Spartacus\ && " & Application.StartupPath.TrimEnd("\") & "\deftwin\Spartacus\EXECUTE.cmd", True)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Changes into the program's folder and starts it only if the cd succeeded. The console
        ' stays open after the program exits because of /k.
        Launcher(" /k cd " & Application.StartupPath.TrimEnd("\") & "\deftwin\RecuperoDati\cgsecurity\ && " & Application.StartupPath.TrimEnd("\") & "\deftwin\RecuperoDati\cgsecurity\testdisk_win.exe", True)
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Same command pattern as Button22, with the same folder and a different program, so both
        ' start from that folder as the current directory.
        Launcher(" /k cd " & Application.StartupPath.TrimEnd("\") & "\deftwin\RecuperoDati\cgsecurity\ && " & Application.StartupPath.TrimEnd("\") & "\deftwin\RecuperoDati\cgsecurity\photorec_win.exe", True)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Shows a fixed information box with a single OK button and changes no state.
        MsgBox("Creative Commons(LGPL 2.1) 2010 - TORDELIO Project (project.toolkit.example)" & vbNewLine & "Alex Reed (alex.reed@toolkit.example) - Chris Dale (cdale@mail.example)", vbInformation + vbOKOnly, "TORDELIO-Extra 3.0 - Windows Forensics Toolkit")
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Close raises the Closing event, so the log footer is written through Form1_Closing just
        ' as it is when the window is closed any other way.
        Close()
    End Sub

    ''' <summary>
    ''' Runs on every close of the form. It writes a closing line and releases the log. The cancel
    ''' flag is never set, and errors are swallowed, so a logging failure cannot keep the form open.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If AuditLog <> "" Then
            Try
                ' The closing time marks the end of this session's block in a file that may hold
                ' several sessions.
                s1.Write("Report close: " & DateTime.Now.ToString() & vbNewLine)
                s1.Write(hr)
                ' Closing the writer first pushes its remaining buffered text into fs1; closing
                ' fs1 afterwards releases the file handle taken in Form1_Load.
                s1.Close()
                fs1.Close()
            Catch ex As Exception
            End Try
        End If
    End Sub

End Class
