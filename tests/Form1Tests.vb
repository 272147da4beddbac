Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

' Each test drives Form1 as the program builds it. The host setting points at a listener on 127.0.0.1
' that records each request; the stand-in engine (MONO_BROWSER_ENGINE=webkit) sends them.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Port 0 lets the system pick a free port, which is read back from LocalEndpoint when the host
    ''' setting is built.
    ''' </summary>
    Private ReadOnly server As New TcpListener(IPAddress.Loopback, 0)
    ''' <summary>
    ''' Filled by the listener thread and drained on the test thread in NextRequest; each entry is
    ''' one request's query string.
    ''' </summary>
    Private ReadOnly requests As New Concurrent.BlockingCollection(Of String)
    ''' <summary>
    ''' Becomes the current directory, so the relative files mikatype.sei and mikatype.exe are
    ''' written to and looked for in a fresh, empty folder per test.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly f As Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test. The listener and folder are ready before the form
    ''' exists, and Reload drops any in-memory change left by an earlier test before host is
    ''' overridden.
    ''' </summary>
    Sub New()
        server.Start()
        Dim listening As New Threading.Thread(AddressOf Listen) With {.IsBackground = True}
        listening.Start()
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        My.Settings.Reload()
        My.Settings("host") = "http://127.0.0.1:" & CType(server.LocalEndpoint, IPEndPoint).Port & "/mikaranking/mikaranking.php?"
        f = New Form1
        f.Show()
    End Sub

    ''' <summary>
    ''' One request per connection. It reads the request line, skips headers up to the blank line
    ''' and keeps what follows the first '?'. For example, "GET
    ''' /mikaranking/mikaranking.php?id=1&amp;register HTTP/1.1" records "id=1&amp;register".
    ''' </summary>
    Private Sub Listen()
        Try
            Do
                Using client = server.AcceptTcpClient(), stream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    Dim line = reader.ReadLine()
                    Do While reader.ReadLine() <> ""
                    Loop
                    requests.Add(line.Split(" "c)(1).Split("?"c)(1))
                    Dim answer = Encoding.UTF8.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/html; charset=UTF-8" & vbCrLf & vbCrLf & "<p>ok</p>")
                    stream.Write(answer, 0, answer.Length)
                End Using
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
            'the test has stopped the listener
        End Try
    End Sub

    ' The next request, waiting while the form's messages are pumped.
    Private Function NextRequest(Optional seconds As Integer = 10) As String
        ' Returns Nothing on timeout, which the tests use to assert that no request was sent;
        ' NextRequest(1) gives up after about a second.
        Dim query As String = Nothing
        Dim until = Date.Now.AddSeconds(seconds)
        Do Until requests.TryTake(query) OrElse Date.Now > until
            ' The form's messages keep being processed while waiting.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return query
    End Function

    ' Runs click while answering the message box it shows with answer; returns the box's text.
    Private Function AnswerBox(click As Action, answer As DialogResult) As String
        ' The message box is modal, so click does not return until the box closes. A WinForms
        ' timer still ticks inside the modal loop. The tick treats any open form other than f as
        ' the box, reads its non-public msgbox_text field and sets DialogResult, which closes it
        ' and lets click return. If no box appears, text stays Nothing.
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box IsNot f Then
                                           text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                           box.DialogResult = answer
                                           timer.Stop()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return text
    End Function

    ''' <summary>
    ''' The form goes first, then the listener, which ends Listen. The working directory moves out
    ''' of the folder before the folder is deleted recursively.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
        server.Stop()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Sub BoundFieldsAndYearConditionSurviveACloseAndANewStart()
        f.id.Text = "15k1234"
        f.hname.Text = "たろう"
        f.上位.Text = "7"
        f.法.Checked = False
        f.日本語履歴.Checked = True
        f.指定した年以降.Checked = True
        ' Closing is what stores the bound values. Reload then reads them back from the saved
        ' settings, not from memory.
        f.Close()
        My.Settings.Reload()
        Using g As New Form1
            g.Show()
            Assert.Equal({"15k1234", "たろう", "7"}, {g.id.Text, g.hname.Text, g.上位.Text})
            Assert.False(g.法.Checked)
            Assert.True(g.日本語履歴.Checked)
            Assert.True(g.指定した年以降.Checked)
            Assert.False(g.全ての年.Checked)
            ' Fields left untouched come back with their defaults, 5 and 2015.
            Assert.Equal({"5", "2015"}, {g.前後.Text, g.入学年度.Text})
        End Using
        'the other tests start from the defaults
        For Each setting As System.Configuration.SettingsProperty In My.Settings.Properties
            ' DefaultValue is held as a string, so it is converted to each property's type before
            ' being assigned and saved.
            My.Settings(setting.Name) = Convert.ChangeType(setting.DefaultValue, setting.PropertyType)
        Next
        My.Settings.Save()
    End Sub

    <Fact>
    Sub MikatypeIsLaunchedAndItsGradesAreUploadedWhenItCloses()
        Dim lines(20) As String
        For i = 0 To 20
            lines(i) = i & ",00:00:" & i.ToString("00") & ",2015/07/" & (i + 1).ToString("00")
        Next
        lines(10) = "1234,00:05:30,2015/07/14"
        lines(18) = "987,01:02:03,2015/07/15"
        File.WriteAllLines("mikatype.sei", lines, Encoding.GetEncoding("Shift_JIS"))
        ' The form refuses to launch unless mikatype.exe is in the current folder, so a copy is
        ' placed next to mikatype.sei.
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "mikatype.exe"), "mikatype.exe")
        f.id.Text = "15k1234"
        f.pno.Text = "42"
        f.hname.Text = "たろう"
        f.mikatype起動.PerformClick()
        Assert.False(f.mikatype起動.Enabled)
        'the stand-in runs until its window is closed: end it
        Threading.Thread.Sleep(2000)
        ' pkill -f matches the command line. Ending the process is what triggers the upload, hence
        ' the 30-second wait below.
        Process.Start("pkill", "-f mikatype.exe").WaitForExit()
        ' etime and jtime are in seconds: 00:05:30 gives 5*60+30 = 330, and 01:02:03 gives
        ' 3600+120+3 = 3723. Dates use the current culture's short date format.
        Assert.Equal("id=15k1234&pno=42&hname=" & Uri.EscapeDataString("たろう") &
                     "&escore=1234&etime=330&edate=" & #7/14/2015#.ToShortDateString() &
                     "&jscore=987&jtime=3723&jdate=" & #7/15/2015#.ToShortDateString() &
                     "&update&faculty=abfghmzcejikxyn!&year=2015&yearcond=all&range=all&top=10&around=5&engrank", NextRequest(30))
        Assert.True(f.mikatype起動.Enabled)
    End Sub

    <Fact>
    Sub MissingMikatypeOrGradesFileIsReported()
        ' The fresh folder has no mikatype.exe, so the button reports the problem and stays
        ' enabled.
        Dim text = AnswerBox(Sub() f.mikatype起動.PerformClick(), DialogResult.OK)
        Assert.Contains("Mikatypeと同じフォルダで起動して下さい。", text)
        Assert.True(f.mikatype起動.Enabled)
        text = AnswerBox(Sub() f.updatedata(), DialogResult.OK)
        Assert.Contains("Mikatypeの成績ファイルを開けませんでした。", text)
        Assert.Null(NextRequest(1))
    End Sub

    <Fact>
    Sub RegisterSendsOnlyOnceConfirmed()
        f.id.Text = "15k1234"
        ' The form sends this as 42, dropping the leading zeros and the trailing letter.
        f.pno.Text = "0042x"
        f.hname.Text = "たろう"
        ' Answering No must send nothing; the same click answered Yes must send the register
        ' request.
        AnswerBox(Sub() f.新規登録.PerformClick(), DialogResult.No)
        Assert.Null(NextRequest(1))
        AnswerBox(Sub() f.新規登録.PerformClick(), DialogResult.Yes)
        Assert.Equal("id=15k1234&pno=42&hname=" & Uri.EscapeDataString("たろう") & "&register", NextRequest())
    End Sub

    <Fact>
    Sub ChangeHandleNameSendsIdPnoAndTheNewName()
        f.id.Text = "15k1234"
        f.pno.Text = "42"
        f.hname.Text = "はなこ"
        f.ハンドル名変更.PerformClick()
        Assert.Equal("id=15k1234&pno=42&hname=" & Uri.EscapeDataString("はなこ") & "&changehname", NextRequest())
    End Sub

    <Fact>
    Sub SearchSendsTheConditionsOnTheRight()
        f.id.Text = "15k1234"
        f.pno.Text = "42"
        ' Button5 clears every faculty, so only the three boxes checked below shape the faculty
        ' value.
        f.Button5.PerformClick()
        f.法.Checked = True
        f.情報.Checked = True
        f.その他.Checked = True
        f.入学年度.Text = "2014"
        f.指定した年以前.Checked = True
        f.全て表示.Checked = False
        f.上位.Text = "3"
        f.前後.Text = "2"
        f.日本語履歴.Checked = True
        f.Button3.PerformClick()
        Assert.Equal("id=15k1234&pno=42&faculty=ak!&year=2014&yearcond=before&range=notall&top=3&around=2&engrank&jplog", NextRequest())
    End Sub

    <Fact>
    Sub EachOneTargetButtonChecksAndSendsOnlyItsTarget()
        ' Each entry holds a button, the checkbox it selects and the query suffix that checkbox
        ' adds.
        Dim cases = {(f.Button9, f.英単語順位, "&engrank"), (f.Button8, f.日本語順位, "&jprank"),
                     (f.Button10, f.英単語履歴, "&englog"), (f.Button11, f.日本語履歴, "&jplog")}
        For Each c In cases
            c.Item1.PerformClick()
            Assert.EndsWith("&around=5" & c.Item3, NextRequest())
            For Each other In cases
                ' After each click, only that button's checkbox stays checked.
                Assert.Equal(other.Item2 Is c.Item2, other.Item2.Checked)
            Next
        Next
    End Sub

    <Fact>
    Sub InputRulesApplyOnEveryRequest()
        ' Worked rules: "7.5abc" becomes 7.5, year 1999 and later 2100 both fall back to 2015, and
        ' negative counts become 0. The corrected values are also written back into the boxes.
        f.pno.Text = "7.5abc"
        f.入学年度.Text = "1999"
        f.上位.Text = "-3"
        f.前後.Text = "-1"
        f.Button3.PerformClick()
        Assert.Contains("&pno=7.5&", NextRequest())
        Assert.Equal({"7.5", "2015", "0", "0"}, {f.pno.Text, f.入学年度.Text, f.上位.Text, f.前後.Text})
        f.入学年度.Text = "2100"
        f.Button3.PerformClick()
        Assert.Contains("&year=2015&", NextRequest())
    End Sub

    <Fact>
    Sub SelectAllAndClearSetEveryFaculty()
        Dim faculties = f.GroupBox1.Controls.OfType(Of CheckBox)().ToList()
        ' GroupBox1 must hold exactly 16 faculty checkboxes.
        Assert.Equal(16, faculties.Count)
        f.Button5.PerformClick()
        Assert.All(faculties, Sub(c) Assert.False(c.Checked))
        f.Button4.PerformClick()
        Assert.All(faculties, Sub(c) Assert.True(c.Checked))
    End Sub

    <Fact>
    Sub OwnFacultyComesFromTheStudentId()
        Dim faculties = f.GroupBox1.Controls.OfType(Of CheckBox)()
        ' An upper-case letter in the id works too; an id that yields no faculty selects その他
        ' alone.
        f.id.Text = "15K1234"
        f.Button6.PerformClick()
        Assert.Equal({"情報"}, faculties.Where(Function(c) c.Checked).Select(Function(c) c.Name))
        f.id.Text = "guest"
        f.Button6.PerformClick()
        Assert.Equal({"その他"}, faculties.Where(Function(c) c.Checked).Select(Function(c) c.Name))
    End Sub

    <Fact>
    Sub OwnEntryYearComesFromTheStudentId()
        ' The first two digits give the entry year and select the single-year condition; an id
        ' without them falls back to all years.
        f.id.Text = "13a0001"
        f.Button7.PerformClick()
        Assert.Equal("2013", f.入学年度.Text)
        Assert.True(f.指定した年.Checked)
        f.id.Text = "guest"
        f.Button7.PerformClick()
        Assert.True(f.全ての年.Checked)
    End Sub

    <Fact>
    Sub TooltipsKeptInTheResourcesShow()
        ' Each of these controls must get a non-empty tooltip from the form's resources.
        For Each c As Control In {f.mikatype起動, f.Label3, f.pno, f.GroupBox4, f.新規登録, f.Label11}
            Assert.False(String.IsNullOrEmpty(f.ToolTip1.GetToolTip(c)), c.Name)
        Next
    End Sub
End Class
