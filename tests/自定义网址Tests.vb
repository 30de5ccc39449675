''' <summary>
''' Drives 自定义网址 as the program does: 设鬼宝盒's button shows its default instance modally, and
''' renmedor.ini beside the executable goes through the kernel32 stand-in. A WinForms Timer acts
''' inside the modal loop.
''' </summary>
Public Class 自定义网址Tests
    ''' <summary>
    ''' The dialog reads and writes this same file beside the executable, so the tests can inspect
    ''' exactly what it saved.
    ''' </summary>
    Private ReadOnly iniFile As String = Path.Combine(Application.StartupPath, "renmedor.ini")

    Public Sub New()
        ' Each test starts with no renmedor.ini, so a test that writes none sees the dialog's
        ' empty case. The main window is shown so that its button can be clicked through
        ' PerformClick.
        File.Delete(iniFile)
        主窗口.Show()
    End Sub

    Private Shared ReadOnly Property 主窗口 As 设鬼宝盒
        Get
            ' This is the default instance, so it is one shared object across every test and its
            ' Bnet texts carry over from test to test. That is why the Cancel test resets Bnet1
            ' before each opening.
            Return Renmedor.My.MyProject.Forms.设鬼宝盒
        End Get
    End Property

    ''' <summary>
    ''' Opens the dialog from the main window and runs action in it. Returns whether the action closed
    ''' it; otherwise it is closed here after five seconds, with any message box still open over it,
    ''' so that a broken close fails a test rather than hanging it.
    ''' </summary>
    Private Shared Function 打开(action As Action(Of 自定义网址)) As Boolean
        ' The closed flag changes only when the watchdog fires. The failure variable carries an
        ' exception out of the timer handler so that it can be rethrown on the test's own stack
        ' after the dialog returns.
        Dim closed As Boolean = True, failure As Exception = Nothing
        Dim start As New Timer With {.Interval = 50}, watchdog As New Timer With {.Interval = 5000}
        AddHandler watchdog.Tick, Sub()
                                      watchdog.Stop()
                                      closed = False
                                      ' Forms are closed newest first, so a message box goes
                                      ' before the dialog beneath it. ToList takes a snapshot
                                      ' because closing a form changes OpenForms.
                                      For Each other In Application.OpenForms.Cast(Of Form).Where(Function(o) o IsNot 主窗口).Reverse().ToList()
                                          other.Close()
                                      Next
                                  End Sub
        AddHandler start.Tick, Sub()
                                   start.Stop()
                                   ' The watchdog starts only when the action begins, so the five
                                   ' seconds count from the action and not from the click.
                                   watchdog.Start()
                                   Try
                                       ' This is the same default instance that 设鬼宝盒 shows
                                       ' modally, so the action runs on the open dialog.
                                       action(Renmedor.My.MyProject.Forms.自定义网址)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                               End Sub
        start.Start()
        主窗口.B自定义网址.PerformClick()
        ' The click returns only once the modal dialog has closed. The timers are then disposed so
        ' that neither can fire during a later test.
        start.Dispose()
        watchdog.Dispose()
        If failure IsNot Nothing Then Throw failure
        Return closed
    End Function

    Private Shared Function Box(f As 自定义网址, name As String) As TextBox
        ' The boxes are looked up by name among the form's direct child controls. An unknown name
        ' gives Nothing, and the caller's .Text then throws.
        Return CType(f.Controls(name), TextBox)
    End Function

    ''' <summary>Each row as "name|address".</summary>
    Private Shared Function Rows(f As 自定义网址) As String()
        ' Index 0 is row 1 and index 14 is row 15, so an empty row reads as "|".
        Return Enumerable.Range(1, 15).Select(Function(i) Box(f, "webname" & i).Text & "|" & Box(f, "webadd" & i).Text).ToArray()
    End Function

    Private Shared Function EmptyRows() As String()
        Return Enumerable.Repeat("|", 15).ToArray()
    End Function

    Private Sub WriteIni(ParamArray lines As String())
        File.WriteAllLines(iniFile, lines)
    End Sub

    Private Shared Sub Press(box As TextBox, key As Keys)
        ' Invokes the protected OnKeyDown through reflection, which raises the box's KeyDown
        ' handlers with that key and no modifiers.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Types text as the keyboard does, one WM_CHAR a character, so MaxLength applies.</summary>
    Private Shared Sub TypeInto(box As TextBox, text As String)
        For Each c In text
            ' Sending each character through WndProc lets the native edit control apply MaxLength.
            ' Reading box.Handle creates the handle if it does not exist yet.
            GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub Open_ShowsTheSavedRowsAtEveryOpening()
        ' Only rows 1 and 15 are filled, so the test checks both ends of the 1..15 key mapping.
        WriteIni("[renmedor]", "netname1=Home", "netadd1=http://home.test/", "netname15=末行", "netadd15=http://last.test/")
        Dim saved As String() = Nothing, none As String() = Nothing
        打开(Sub(f)
               saved = Rows(f)
               f.B取消.PerformClick()
           End Sub)
        ' The second opening, made without the file, must show empty rows. This proves Load
        ' rereads the file rather than keeping the earlier opening's text.
        File.Delete(iniFile)
        打开(Sub(f)
               none = Rows(f)
               f.B取消.PerformClick()
           End Sub)

        Assert.Equal(EmptyRows(), none)
        Dim expected = EmptyRows()
        expected(0) = "Home|http://home.test/"
        expected(14) = "末行|http://last.test/"
        Assert.Equal(expected, saved)
    End Sub

    <Fact>
    Public Sub Save_WritesAllThirtyKeysClosesAndRefreshesTheMainWindow()
        ' The comment line and the [other] section must survive the save, and row 2's old values
        ' must be overwritten with empty ones.
        WriteIni("; kept", "[renmedor]", "netname2=Old", "netadd2=http://old.test/", "[other]", "k=v")
        主窗口.Bnet2.Text = "Old"
        Assert.True(打开(Sub(f)
               Box(f, "webname1").Text = "中文名称"
               Box(f, "webadd1").Text = "http://one.test/"
               Box(f, "webname2").Text = ""
               Box(f, "webadd2").Text = ""
               ' A row with a name but no address is still written, as netname3=No address with an
               ' empty netadd3.
               Box(f, "webname3").Text = "No address"
               f.B保存.PerformClick()
           End Sub))

        Dim lines = File.ReadAllLines(iniFile)
        ' 30 is 15 names plus 15 addresses, written even for empty rows.
        Assert.Equal(30, lines.Count(Function(l) l.StartsWith("netname") OrElse l.StartsWith("netadd")))
        Assert.Subset(New HashSet(Of String)(lines), New HashSet(Of String) From {
            "; kept", "[renmedor]", "netname1=中文名称", "netadd1=http://one.test/", "netname2=", "netadd2=",
            "netname3=No address", "netadd3=", "netname15=", "[other]", "k=v"})
        ' The last net key sits directly before [other], so every written key stays inside the
        ' [renmedor] section.
        Assert.Equal(Array.IndexOf(lines, "[other]") - 1, Array.FindLastIndex(lines, Function(l) l.StartsWith("net")))
        Assert.Equal({"中文名称", "", ""}, {主窗口.Bnet1.Text, 主窗口.Bnet2.Text, 主窗口.Bnet3.Text})
    End Sub

    <Fact>
    Public Sub Enter_InAnyBoxSavesAsTheSaveButtonDoes()
        Dim openAfterOtherKey As Boolean
        Assert.True(打开(Sub(f)
               Box(f, "webname7").Text = "Seven"
               Box(f, "webadd7").Text = "http://seven.test/"
               Press(Box(f, "webname7"), Keys.A)
               ' A key other than Enter must neither close the dialog nor create the file, which
               ' the constructor deleted.
               openAfterOtherKey = f.Visible AndAlso Not File.Exists(iniFile)
               ' Enter is pressed in row 12 while row 7 was the one edited, so one key saves every
               ' row, not just the row it was pressed in.
               TypeInto(Box(f, "webadd12"), "http://twelve.test/shortcut")
               Press(Box(f, "webadd12"), Keys.Enter)
           End Sub))

        Assert.True(openAfterOtherKey)
        Assert.Contains("netname7=Seven", File.ReadAllLines(iniFile))
        Assert.Contains("netadd12=http://twelve.test/shortcut", File.ReadAllLines(iniFile))
        Assert.Equal("Seven", 主窗口.Bnet7.Text)
    End Sub

    <Fact>
    Public Sub Clear_EmptiesEveryBoxAndLeavesTheFileUntilSave()
        WriteIni("[renmedor]", "netname1=Home", "netadd1=http://home.test/", "netname9=Nine", "netadd9=http://nine.test/")
        Dim before = File.ReadAllText(iniFile)
        Dim cleared As String() = Nothing, afterClear As String = Nothing
        打开(Sub(f)
               ' After Clear the file is read while the dialog is still open, to show that
               ' clearing alone writes nothing.
               f.B清空.PerformClick()
               cleared = Rows(f)
               afterClear = File.ReadAllText(iniFile)
               f.B保存.PerformClick()
           End Sub)

        Assert.Equal(EmptyRows(), cleared)
        Assert.Equal(before, afterClear)
        Assert.Subset(New HashSet(Of String)(File.ReadAllLines(iniFile)), New HashSet(Of String) From {"netname1=", "netadd1=", "netname9=", "netadd9="})
        Assert.Equal("", 主窗口.Bnet1.Text)
    End Sub

    <Fact>
    Public Sub Cancel_WritesNothingAndShowsTheSavedNames()
        WriteIni("[renmedor]", "netname1=Saved", "netadd1=http://saved.test/")
        Dim before = File.ReadAllText(iniFile)
        ' Each entry closes the dialog without saving in a different way: Escape handled as a
        ' dialog key, the cancel button, or a plain Close.
        Dim ways As New Dictionary(Of String, Action(Of 自定义网址)) From {
            {"Esc", Sub(f) GetType(Form).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Keys.Escape})},
            {"B取消", Sub(f) f.B取消.PerformClick()},
            {"close", Sub(f) f.Close()}}
        For Each way In ways
            主窗口.Bnet1.Text = "stale"
            Assert.True(打开(Sub(f)
                   Box(f, "webname1").Text = "Unsaved"
                   Box(f, "webname2").Text = "Unsaved"
                   Box(f, "webadd2").Text = "http://unsaved.test/"
                   way.Value.Invoke(f)
               End Sub), way.Key)

            Assert.Equal(before, File.ReadAllText(iniFile))
            ' Bnet1 goes from "stale" back to "Saved", and Bnet2 stays empty because the file has
            ' no netname2. This shows closing reloads the names from the file and not from the
            ' boxes.
            Assert.Equal({"Saved", ""}, {主窗口.Bnet1.Text, 主窗口.Bnet2.Text})
        Next
    End Sub

    <Fact>
    Public Sub Paste_FillsTheAddressAndFetchesThePageTitle()
        ' The pages cover a meta charset attribute, a charset inside content, no charset at all, a
        ' title that spans lines, and an uppercase TITLE tag.
        Dim pages As New Dictionary(Of String, Byte()) From {
            {"/utf8", Text.Encoding.UTF8.GetBytes("<html><head><meta charset=""utf-8"" /><title>中文标题</title></head></html>")},
            {"/latin", Text.Encoding.ASCII.GetBytes("<html><head><meta content=""text/html; charset=iso-8859-1""><title>Plain page</title></head></html>")},
            {"/none", Text.Encoding.ASCII.GetBytes("<html><head><title>No charset</title></head></html>")},
            {"/lines", Text.Encoding.UTF8.GetBytes("<meta charset=""utf-8""><title>" & vbLf & "  多行" & vbCrLf & "  标题" & vbLf & "</title>")},
            {"/upper", Text.Encoding.UTF8.GetBytes("<meta charset=""utf-8""><TITLE>Upper</TITLE>")}}
        ' Listening on port 0 makes the system pick a free port. The probe is then stopped so
        ' HttpListener can take that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim site = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim server As New HttpListener()
        server.Prefixes.Add(site & "/")
        server.Start()
        ' The background loop serves each page by its path. GetContext throws once the server
        ' stops, and the filter swallows only that case.
        Threading.Tasks.Task.Run(Sub()
                                     Try
                                         While server.IsListening
                                             Dim context = server.GetContext()
                                             Dim page = pages(context.Request.Url.AbsolutePath)
                                             context.Response.OutputStream.Write(page, 0, page.Length)
                                             context.Response.Close()
                                         End While
                                     Catch ex As Exception When Not server.IsListening
                                     End Try
                                 End Sub)

        Dim pasted As String() = Nothing, messages As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    ' The message box is found by its form type name, and its text
                                    ' is read from a private field so it can be checked later.
                                    Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(form) form.GetType().Name = "MessageBoxForm")
                                    If box Is Nothing Then Return
                                    messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                    box.Close()
                                End Sub
        Try
            打开(Sub(f)
                   Clipboard.SetText(site & "/utf8")
                   f.paste3.PerformClick()
                   Clipboard.SetText(site & "/latin")
                   f.paste4.PerformClick()
                   Box(f, "webname5").Text = "Kept"
                   Clipboard.SetText(site & "/none")
                   ' The closer starts only before the /none paste, the first one that should
                   ' raise a message box. It then closes each box every 50 ms while the paste
                   ' waits.
                   closer.Start()
                   f.paste5.PerformClick()
                   Clipboard.SetText(site & "/lines")
                   f.paste6.PerformClick()
                   Box(f, "webname7").Text = "Kept too"
                   Clipboard.SetText(site & "/upper")
                   f.paste7.PerformClick()
                   pasted = Rows(f)
                   f.B取消.PerformClick()
               End Sub)
        Finally
            ' Stopping the server in Finally ends the serving loop even if the dialog part throws.
            server.Stop()
            closer.Dispose()
        End Try

        Assert.Equal("中文标题|" & site & "/utf8", pasted(2))
        Assert.Equal("Plain page|" & site & "/latin", pasted(3))
        ' For /none the typed name "Kept" stays and a message box appears. Row 7 is asserted the
        ' same way for the uppercase tag.
        Assert.Equal("Kept|" & site & "/none", pasted(4))
        ' The line breaks and indentation inside the title become single spaces, and the ends are
        ' trimmed: "\n  多行\r\n  标题\n" becomes "多行 标题".
        Assert.Equal("多行 标题|" & site & "/lines", pasted(5))
        Assert.Equal("Kept too|" & site & "/upper", pasted(6))
        ' Exactly two message boxes are expected, one for /none and one for /upper, both with the
        ' same text.
        Assert.Equal({"无法获取该网址标题，请手动输入。", "无法获取该网址标题，请手动输入。"}, messages)
    End Sub
End Class
