Imports System.Text
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.IO.Directory
Imports System.Web


Public Class Form1
    Dim mikaexecuted As Boolean = False
    Dim host As String = My.Settings.host
    ''' <summary>
    ''' Launches the typing program as a child process, and only one instance at a time is allowed,
    ''' guarded by mikaexecuted. The button stays disabled until p_Exited re-enables it.
    ''' </summary>
    Private Sub mikatype起動_Click(sender As Object, e As EventArgs) Handles mikatype起動.Click
        If mikaexecuted Then
            MessageBox.Show("既にMikatypeが起動しています。")
            Return
        End If

        Dim p As New Process
        p.StartInfo.FileName = "mikatype.exe"
        ' SynchronizingObject set to the form makes Exited be raised on the UI thread, so p_Exited
        ' can touch controls and call updatedata directly.
        p.SynchronizingObject = Me
        AddHandler p.Exited, AddressOf p_Exited
        ' Without EnableRaisingEvents the Process never raises Exited, so the button would stay
        ' disabled and no upload would happen.
        p.EnableRaisingEvents = True
        Try
            p.Start()
        Catch ex As Exception
            ' On a start failure the flag and button are left untouched, so the user can retry
            ' after moving the program.
            MessageBox.Show(ex.Message + vbCrLf + "Mikatypeと同じフォルダで起動して下さい。")
            Return
        End Try

        mikaexecuted = True
        mikatype起動.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs when the child program closes. It frees the process, unlocks the launch button, and
    ''' then sends the freshly written results to the server through updatedata.
    ''' </summary>
    Private Sub p_Exited(sender As Object, e As EventArgs)

        CType(sender, Process).Dispose()
        mikaexecuted = False
        mikatype起動.Enabled = True
        updatedata()
    End Sub

    Function base64encode(ByVal str As String) As String
        ' Encoding.Unicode is UTF-16 little-endian, so each character becomes two or more bytes
        ' before Base64. For example, "A" becomes bytes 41 00 and encodes to "QQA=".
        Return System.Convert.ToBase64String(System.Text.Encoding.Unicode.GetBytes(str))
    End Function

    ''' <summary>
    ''' Reads the result file that the typing program leaves in the working directory, builds a
    ''' query string from the account fields, two result rows and the current search filters, and
    ''' loads host plus that string into the embedded browser.
    ''' </summary>
    Sub updatedata()
        Dim sr As StreamReader
        Try
            sr = New StreamReader("mikatype.sei", Encoding.GetEncoding("Shift_JIS"))
        Catch ex As Exception
            MessageBox.Show(ex.Message + vbCrLf + "Mikatypeの成績ファイルを開けませんでした。")
            Return
        End Try
        ' The arrays hold 21 slots, indices 0 to 20, so at most 21 lines are read. Reading stops
        ' at end of file, and any later slots stay unset.
        Dim linebuf(20) As String
        Dim data(20) As data
        For i = 0 To 20
            linebuf(i) = sr.ReadLine()
            If (linebuf(i) Is Nothing) Then Exit For
            data(i) = parseline(linebuf(i))
        Next
        sr.Close()

        Dim param As String = "id=" + Uri.EscapeDataString(id.Text)
        param += "&pno=" + Uri.EscapeDataString(pno.Text)
        param += "&hname=" + Uri.EscapeDataString(hname.Text)
        param += "&escore=" + CStr(data(10).score)
        ' The time part is flattened to whole seconds. For example, 0:01:30 gives 0*3600 + 1*60 +
        ' 30 = 90.
        param += "&etime=" + CStr(data(10).time.Hour * 3600 + data(10).time.Minute * 60 + data(10).time.Second)
        param += "&edate=" + data(10).sdate.ToShortDateString()
        param += "&jscore=" + CStr(data(18).score)
        param += "&jtime=" + CStr(data(18).time.Hour * 3600 + data(18).time.Minute * 60 + data(18).time.Second)
        param += "&jdate=" + data(18).sdate.ToShortDateString()
        ' The bare "&update" flag, with no value, selects the update action, like "&changehname"
        ' and "&register" in the other handlers.
        param += "&update"

        ' The filter pieces are appended in the same order that search uses, so an update also
        ' returns a filtered listing.
        param += calcfaculty()
        param += calcyear()
        param += calcrange()
        param += calcsearchtype()

        WebBrowser1.Navigate(host + param)
    End Sub

    Private Sub ハンドル名変更_Click(sender As Object, e As EventArgs) Handles ハンドル名変更.Click
        ' Val keeps only the leading numeric part, and the result is written back so the box shows
        ' what is sent. For example, "42abc" becomes "42".
        pno.Text = Val(pno.Text)
        Dim param As String = "id=" + Uri.EscapeDataString(id.Text)
        param += "&pno=" + Uri.EscapeDataString(pno.Text)
        param += "&hname=" + Uri.EscapeDataString(hname.Text)
        param += "&changehname"
        WebBrowser1.Navigate(host + param)
    End Sub

    ''' <summary>
    ''' Builds a query from id, pno and the filter controls only. No handle name or result data is
    ''' sent.
    ''' </summary>
    Sub search()
        pno.Text = Val(pno.Text)
        Dim param As String = "id=" + Uri.EscapeDataString(id.Text)
        param += "&pno=" + Uri.EscapeDataString(pno.Text)
        param += calcfaculty()
        param += calcyear()
        param += calcrange()
        param += calcsearchtype()

        WebBrowser1.Navigate(host + param)
    End Sub

    ''' <summary>
    ''' Checks every faculty box.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        法.Checked = True
        文.Checked = True
        経営.Checked = True
        国文.Checked = True
        人環.Checked = True
        キャ.Checked = True
        GIS.Checked = True
        経済.Checked = True
        社会.Checked = True
        現福.Checked = True
        ス健.Checked = True
        情報.Checked = True
        理工.Checked = True
        生命.Checked = True
        デ工.Checked = True
        その他.Checked = True
    End Sub

    ''' <summary>
    ''' Clears every faculty box.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        法.Checked = False
        文.Checked = False
        経営.Checked = False
        国文.Checked = False
        人環.Checked = False
        キャ.Checked = False
        GIS.Checked = False
        経済.Checked = False
        社会.Checked = False
        現福.Checked = False
        ス健.Checked = False
        情報.Checked = False
        理工.Checked = False
        生命.Checked = False
        デ工.Checked = False
        その他.Checked = False
    End Sub

    ''' <summary>
    ''' Clears all faculty boxes, then checks the one that matches the letter in the ID. IDs that do
    ''' not fit the pattern check その他.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        法.Checked = False
        文.Checked = False
        経営.Checked = False
        国文.Checked = False
        人環.Checked = False
        キャ.Checked = False
        GIS.Checked = False
        経済.Checked = False
        社会.Checked = False
        現福.Checked = False
        ス健.Checked = False
        情報.Checked = False
        理工.Checked = False
        生命.Checked = False
        デ工.Checked = False
        その他.Checked = False
        Dim id As String = Me.id.Text.ToLower()
        ' The pattern is two digits, one letter, then four digits, tested after lowercasing. For
        ' example, "15K0123" becomes "15k0123", group 2 is "k", and 情報 is checked.
        If (Regex.IsMatch(id, "^(\d\d)([a-z])\d\d\d\d$")) Then
            Dim spl As Match = Regex.Match(id, "^(\d\d)([a-z])\d\d\d\d$")
            Dim faculty As String = spl.Groups(2).Value
            ' This letter-to-box mapping must stay in step with calcfaculty, which sends the same
            ' letters back to the server.
            If faculty = "a" Then
                法.Checked = True
            ElseIf faculty = "b" Then
                文.Checked = True
            ElseIf faculty = "f" Then
                経営.Checked = True
            ElseIf faculty = "g" Then
                国文.Checked = True
            ElseIf faculty = "h" Then
                人環.Checked = True
            ElseIf faculty = "m" Then
                キャ.Checked = True
            ElseIf faculty = "z" Then
                GIS.Checked = True
            ElseIf faculty = "c" Then
                経済.Checked = True
            ElseIf faculty = "e" Then
                社会.Checked = True
            ElseIf faculty = "j" Then
                現福.Checked = True
            ElseIf faculty = "i" Then
                ス健.Checked = True
            ElseIf faculty = "k" Then
                情報.Checked = True
            ElseIf faculty = "x" Then
                理工.Checked = True
            ElseIf faculty = "y" Then
                生命.Checked = True
            ElseIf faculty = "n" Then
                デ工.Checked = True
            Else
                その他.Checked = True
            End If
        Else
            その他.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Concatenates one letter per checked faculty box, with "!" for その他. For example, 法 and 情報
    ''' checked gives "&amp;faculty=ak". With nothing checked it is "&amp;faculty=" with an empty
    ''' value.
    ''' </summary>
    Function calcfaculty() As String
        Dim result As String
        result = "&faculty="
        If (法.Checked) Then result += "a"
        If (文.Checked) Then result += "b"
        If (経営.Checked) Then result += "f"
        If (国文.Checked) Then result += "g"
        If (人環.Checked) Then result += "h"
        If (キャ.Checked) Then result += "m"
        If (GIS.Checked) Then result += "z"
        If (経済.Checked) Then result += "c"
        If (社会.Checked) Then result += "e"
        If (現福.Checked) Then result += "j"
        If (ス健.Checked) Then result += "i"
        If (情報.Checked) Then result += "k"
        If (理工.Checked) Then result += "x"
        If (生命.Checked) Then result += "y"
        If (デ工.Checked) Then result += "n"
        If (その他.Checked) Then result += "!"
        Return result
    End Function

    Function calcyear() As String
        ' Years outside the range 2000 to 2099 are reset to 2015 before sending. For example,
        ' "1999" becomes 2015, while "2016年" passes because Val reads 2016.
        If Val(入学年度.Text) < 2000 Or Val(入学年度.Text) >= 2100 Then
            入学年度.Text = 2015
        End If
        入学年度.Text = Val(入学年度.Text)

        ' yearcond comes from the first checked year radio button. If none is checked, it is sent
        ' empty.
        Dim result As String = "&year=" & Val(入学年度.Text) & "&yearcond="
        If (全ての年.Checked) Then
            result += "all"
        ElseIf (指定した年.Checked) Then
            result += "equal"
        ElseIf (指定した年以前.Checked) Then
            result += "before"
        ElseIf (指定した年以降.Checked) Then
            result += "after"
        End If
        Return result
    End Function

    ''' <summary>
    ''' Sends whether everything is shown, plus the top and around counts.
    ''' </summary>
    Function calcrange() As String
        Dim result As String
        If (全て表示.Checked) Then
            result = "&range=all"
        Else
            result = "&range=notall"
        End If

        ' Negative counts are clamped to 0, and the box is rewritten with its numeric value. For
        ' example, "-3" becomes "0" and "10件" becomes "10".
        If Val(上位.Text) < 0 Then 上位.Text = 0
        上位.Text = Val(上位.Text)
        If Val(前後.Text) < 0 Then 前後.Text = 0
        前後.Text = Val(前後.Text)

        result += "&top=" & Val(上位.Text)
        result += "&around=" & Val(前後.Text)


        Return result
    End Function

    ''' <summary>
    ''' Each checked box adds a bare flag. None checked returns an empty string, and all four add
    ''' all four flags.
    ''' </summary>
    Function calcsearchtype() As String
        Dim result As String = ""
        If (英単語順位.Checked) Then result += "&engrank"
        If (日本語順位.Checked) Then result += "&jprank"
        If (英単語履歴.Checked) Then result += "&englog"
        If (日本語履歴.Checked) Then result += "&jplog"
        Return result
    End Function

    Private Sub 入学年度_TextChanged(sender As Object, e As EventArgs) Handles 入学年度.TextChanged

    End Sub

    ''' <summary>
    ''' Derives the entrance year from the first two digits of the ID and switches to the exact-year
    ''' condition. For example, "15k0123" gives 2000 + "15", which is 2015. IDs that do not fit the
    ''' pattern select all years.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim id As String = Me.id.Text.ToLower()
        If (Regex.IsMatch(id, "^(\d\d)([a-z])\d\d\d\d$")) Then
            Dim spl As Match = Regex.Match(id, "^(\d\d)([a-z])\d\d\d\d$")
            Me.指定した年.Checked = True
            Me.入学年度.Text = 2000 + spl.Groups(1).Value
        Else
            Me.全ての年.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Stores the year-condition choice as four booleans. All four are cleared first, so at most
    ''' one is saved as true.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.y1 = False
        My.Settings.y2 = False
        My.Settings.y3 = False
        My.Settings.y4 = False
        If 全ての年.Checked Then
            My.Settings.y1 = True
        ElseIf 指定した年.Checked Then
            My.Settings.y2 = True
        ElseIf 指定した年以前.Checked Then
            My.Settings.y3 = True
        ElseIf 指定した年以降.Checked Then
            My.Settings.y4 = True
        End If
        ' Save is needed for the values to persist to the next run. Without it, the changes last
        ' only for this session.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Restores the saved year condition. If no flag is true, the radio state set in the designer
    ''' remains.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (My.Settings.y1 = True) Then
            全ての年.Checked = True
        End If
        If (My.Settings.y2 = True) Then
            指定した年.Checked = True
        End If
        If (My.Settings.y3 = True) Then
            指定した年以前.Checked = True
        End If
        If (My.Settings.y4 = True) Then
            指定した年以降.Checked = True
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Searches with whatever result types are currently checked.
        search()
    End Sub

    ''' <summary>
    ''' Buttons 8 to 11 each select exactly one result type and then search. This one selects 英単語順位.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        英単語順位.Checked = True
        日本語順位.Checked = False
        英単語履歴.Checked = False
        日本語履歴.Checked = False
        search()
    End Sub

    ''' <summary>
    ''' Selects only 日本語順位, then searches.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        英単語順位.Checked = False
        日本語順位.Checked = True
        英単語履歴.Checked = False
        日本語履歴.Checked = False
        search()
    End Sub

    ''' <summary>
    ''' Selects only 英単語履歴, then searches.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        英単語順位.Checked = False
        日本語順位.Checked = False
        英単語履歴.Checked = True
        日本語履歴.Checked = False
        search()
    End Sub

    ''' <summary>
    ''' Selects only 日本語履歴, then searches.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        英単語順位.Checked = False
        日本語順位.Checked = False
        英単語履歴.Checked = False
        日本語履歴.Checked = True
        search()
    End Sub

    Private Sub 新規登録_Click(sender As Object, e As EventArgs) Handles 新規登録.Click
        pno.Text = Val(pno.Text)
        Dim param As String = "id=" + Uri.EscapeDataString(id.Text)
        param += "&pno=" + Uri.EscapeDataString(pno.Text)
        param += "&hname=" + Uri.EscapeDataString(hname.Text)
        param += "&register"
        ' The request is only sent after the user answers Yes. Answering No leaves the normalized
        ' pno in the box but sends nothing.
        Dim result As DialogResult = MessageBox.Show("新しいアカウントを新規登録します。よろしいですか？" & vbCrLf & "なお、パスナンバーに整数でない数字を入力した場合は整数に変換されます。", "アカウント新規登録確認", MessageBoxButtons.YesNo)
        If (result = Windows.Forms.DialogResult.Yes) Then
            WebBrowser1.Navigate(host + param)
        End If
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

End Class
