Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the program does, driven through its own forms as Form1 and Form9 join them. The default
' form instances belong to the thread, so each test starts by disposing those it finds.
Public Class EasyLoginSaverTests

    ''' <summary>
    ''' The line the asserts expect after the preview's header and after each account shown in
    ''' Form9's preview.
    ''' </summary>
    Private Shared ReadOnly Sep As String = "----------------------------"

    Private Shared Function Form1() As Form1
        ' The property builds a new form when its field is Nothing, so a test that clears it gets
        ' a fresh window.
        Return EasyLoginSaver.My.MyProject.Forms.Form1
    End Function

    Private Shared Function Form9() As Form9
        Return EasyLoginSaver.My.MyProject.Forms.Form9
    End Function

    ' A new Form1, shown as the program shows it, so that it loads the saved accounts.
    Private Shared Sub ShowNewForm1()
        ' Setting a default instance to Nothing disposes it, so the next access to each form
        ' builds a new one and no checks, text or disabled state carry over from an earlier test.
        ' Show raises Load, which sets the language and runs LOAD_DATA.
        EasyLoginSaver.My.MyProject.Forms.Form9 = Nothing
        EasyLoginSaver.My.MyProject.Forms.Form1 = Nothing
        Form1.Show()
    End Sub

    ' A new Form1 on an empty program folder, with the given accounts typed in and added.
    Private Shared Sub StartWith(ParamArray accounts As String()())
        ' A new random folder holds no data file, so LOAD_DATA exits at once and the program
        ' starts with no accounts. The trailing "/" is needed because APP_PATH and DATA_FILE are
        ' joined by plain concatenation.
        APP_PATH = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "/"
        Directory.CreateDirectory(APP_PATH)
        ShowNewForm1()
        For Each account In accounts
            Form1.TextBox1.Text = account(0)
            Form1.TextBox2.Text = account(1)
            Form1.TextBox3.Text = account(2)
            Form1.TextBox4.Text = account(3)
            Form1.TextBox5.Text = account(4)
            Form1.TextBox6.Text = account(5)
            ' Each click adds the list line and grid row, clears the boxes and rewrites the whole
            ' file, so the file is saved after every account.
            Form1.ToolStripButton1.PerformClick()
        Next
    End Sub

    Private Shared Sub StartWithTwoAccounts()
        ' The second account leaves e-mail and notes empty, so the tests also cover empty fields.
        StartWith({"Mail", "mario", "pw1", "m@x.it", "mail.it", "note1"}, {"Bank", "rossi", "pw2", "", "bank.it", ""})
    End Sub

    Private Shared Function Lines(ParamArray text As String()) As String
        ' A line break follows every line, the last one too, as Form9 appends Form1.CR after each
        ' preview line: Lines("a", "b") gives "a" & vbCrLf & "b" & vbCrLf.
        Return String.Join(vbCrLf, text) & vbCrLf
    End Function

    <Fact>
    Public Sub Start_OpensTheMainWindowOnce()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EasyLoginSaver.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False}
        Dim first = Process.Start(info)
        Try
            ' WaitForExit returning False means the first instance is still running after five
            ' seconds.
            Assert.False(first.WaitForExit(5000))
            Dim second = Process.Start(info)
            ' The second instance must end by itself with exit code 0 while the first keeps
            ' running, so a second start opens no second main window.
            Assert.True(second.WaitForExit(20000))
            Assert.Equal(0, second.ExitCode)
            Assert.False(first.HasExited)
        Finally
            first.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AddAccount_ListLineAndGridRowInOrder()
        StartWithTwoAccounts()
        Assert.Equal({"Mail", "Bank"}, Form1.ListBox1.Items.Cast(Of String))
        Assert.Equal(2, Form1.DataGridView1.Rows.Count)
        ' Item takes the column first, then the row: column 2 of row 1 is the password of "Bank".
        Assert.Equal("pw2", Form1.DataGridView1.Item(2, 1).Value)
        Assert.Equal("", Form1.DataGridView1.Item(3, 1).Value)
        ' The text boxes are cleared after each add.
        Assert.Equal("", Form1.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Preview_FollowsAccountAndFieldChecks()
        StartWithTwoAccounts()
        Form1.ToolStripButton6.PerformClick()
        Assert.False(Form1.Enabled)
        Assert.Equal({"Mail", "Bank"}, Form9.CheckedListBox1.Items.Cast(Of String))
        ' By default the preview shows only the first account, with its name, user name and
        ' password.
        Assert.Equal(Lines("EASY LOGIN SAVER", Sep, "Mail", "mario", "pw1", Sep), Form9.TextBox1.Text)
        Form9.CheckedListBox1.SetItemChecked(1, True)
        Form9.CheckedListBox1.SelectedIndex = 1
        Form9.CheckBox4.Checked = True
        ' Checking "Bank" and turning on CheckBox4 adds the e-mail line. Bank's empty e-mail gives
        ' no line at all, so its block is "Bank", "rossi", "pw2".
        Assert.Equal(Lines("EASY LOGIN SAVER", Sep, "Mail", "mario", "pw1", "m@x.it", Sep, "Bank", "rossi", "pw2", Sep), Form9.TextBox1.Text)
        ' Space on the selected account unchecks it, as the keyboard does, with no selection change.
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' These Control methods are Protected, so they are reached by reflection. Both the key
        ' press and the key up are sent, so a handler on either event sees the keystroke.
        GetType(Control).GetMethod("OnKeyPress", flags).Invoke(Form9.CheckedListBox1, {New KeyPressEventArgs(" "c)})
        GetType(Control).GetMethod("OnKeyUp", flags).Invoke(Form9.CheckedListBox1, {New KeyEventArgs(Keys.Space)})
        Assert.Equal(Lines("EASY LOGIN SAVER", Sep, "Mail", "mario", "pw1", "m@x.it", Sep), Form9.TextBox1.Text)
        Form9.Close()
        ' Closing Form9 enables Form1 again.
        Assert.True(Form1.Enabled)
    End Sub

    <Fact>
    Public Sub SelectAll_ChecksAndUnchecksEveryAccount()
        StartWithTwoAccounts()
        Form1.ToolStripButton6.PerformClick()
        Form9.CheckBox7.Checked = True
        Assert.Equal(2, Form9.CheckedListBox1.CheckedItems.Count)
        Assert.Contains("rossi", Form9.TextBox1.Text)
        Form9.CheckBox7.Checked = False
        Assert.Equal(0, Form9.CheckedListBox1.CheckedItems.Count)
        ' With no account checked, the preview keeps only its header and one separator.
        Assert.Equal(Lines("EASY LOGIN SAVER", Sep), Form9.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub NoAccounts_EmptyListAndNothingFails()
        ' No account is added, so no data file is written and the grid stays empty.
        StartWith()
        Form1.ToolStripButton6.PerformClick()
        Form9.CheckBox7.Checked = True
        Form9.CheckBox4.Checked = True
        Assert.Empty(Form9.CheckedListBox1.Items)
        ' With no accounts the preview is fully empty, not even a header, unlike the case where no
        ' account is checked.
        Assert.Equal("", Form9.TextBox1.Text)
    End Sub

    ' Button3 and Button2 save TextBox1 this way once their SaveFileDialog returns OK.
    <Fact>
    Public Sub Export_TextAndRtf()
        StartWithTwoAccounts()
        Form1.ToolStripButton6.PerformClick()
        Dim txt = Path.GetTempFileName()
        Dim doc = Path.GetTempFileName()
        Form9.TextBox1.SaveFile(txt, RichTextBoxStreamType.PlainText)
        Form9.TextBox1.SaveFile(doc, RichTextBoxStreamType.RichText)
        ' ReadAllLines drops the final line break, so the plain text file gives exactly six lines.
        Assert.Equal({"EASY LOGIN SAVER", Sep, "Mail", "mario", "pw1", Sep}, File.ReadAllLines(txt))
        Dim rtf = File.ReadAllText(doc)
        Assert.StartsWith("{\rtf", rtf)
        Assert.Contains("mario", rtf)
    End Sub

    ' Needs cupsd with a default cups-pdf queue, which writes to ~/PDF. The checked accounts
    ' fill more than one page.
    <Fact>
    Public Sub Print_PreviewReachesThePdfQueue()
        ' Thirty extra accounts make 32, enough to need several pages.
        Dim more = Enumerable.Range(1, 30).Select(Function(i) New String() {"Acc" & i, "u" & i, "p" & i, "", "", ""})
        StartWith({New String() {"Mail", "mario", "pw1", "", "", ""}, New String() {"Bank", "rossi", "pw2", "", "", ""}}.Concat(more).ToArray())
        Form1.ToolStripButton6.PerformClick()
        Form9.CheckBox7.Checked = True
        ' Unchecking "Bank" means "rossi" must be missing from the printed output.
        Form9.CheckedListBox1.SetItemChecked(1, False)
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(folder)
        Dim before = Directory.GetFiles(folder, "*.pdf").Length
        Form9.PrintDocument1.Print()
        Dim deadline = Date.Now.AddSeconds(60)
        ' The loop polls every half second, for up to sixty seconds, until a new PDF appears in
        ' the folder.
        Do While Directory.GetFiles(folder, "*.pdf").Length = before And Date.Now < deadline
            Threading.Thread.Sleep(500)
        Loop
        ' The pause gives the queue time to finish writing the file before it is read.
        Threading.Thread.Sleep(1000)
        Dim pdf = Directory.GetFiles(folder, "*.pdf").OrderBy(Function(f) File.GetLastWriteTime(f)).Last()
        ' The "-" argument makes pdftotext write the text to standard output.
        Dim reader = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = reader.StandardOutput.ReadToEnd()
        Assert.Contains("EASY LOGIN SAVER", text)
        Assert.Contains("mario", text)
        Assert.DoesNotContain("rossi", text)
        ' The last account's three fields sit on consecutive lines, so breaking the output into
        ' pages lost nothing at the end.
        Assert.Contains("Acc30" & vbLf & "u30" & vbLf & "p30", text)
        ' pdftotext writes a form feed after each page, so more than three pieces means at least
        ' three pages.
        Assert.True(text.Split(vbFormFeed).Length > 3)
    End Sub

    <Fact>
    Public Sub Accounts_ComeBackEncryptedAfterARestart()
        ' The accented character checks that encryption handles text outside ASCII.
        Dim accounts = {New String() {"Mail", "mario", "pàss", "m@x.it", "mail.it", "note1"}, New String() {"Bank", "rossi", "pw2", "", "bank.it", ""}}
        StartWith(accounts)
        Dim saved = File.ReadAllText(APP_PATH & DATA_FILE)
        ' A new Form1 reads back the file the adds wrote, as at the next start of the program.
        ShowNewForm1()
        Assert.Equal({"Mail", "Bank"}, Form1.ListBox1.Items.Cast(Of String))
        Assert.Equal(2, DATA_NUMBER)
        For Each row As DataGridViewRow In Form1.DataGridView1.Rows
            ' Empty fields compare equal to "" because LOAD_DATA turns the vbNullChar that CRIPTA
            ' gives for them back into "".
            Assert.Equal(String.Join("|", accounts(row.Index)), String.Join("|", row.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
        Next
        ' Empty fields are skipped, since every string contains "".
        For Each field In accounts.SelectMany(Function(a) a).Where(Function(f) f <> "")
            Assert.DoesNotContain(field, saved)
        Next
    End Sub

    <Fact>
    Public Sub Language_FollowsTheUiCulture()
        ' The thread's language is restored in Finally, so later tests keep their own.
        Dim before = Threading.Thread.CurrentThread.CurrentUICulture
        Try
            ' "it-IT" has the two-letter name "it", which selects L_IT in Form1_Load.
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
            StartWith()
            Form1.ToolStripButton6.PerformClick()
            Assert.Equal("Nome utente", Form1.DataGridView1.Columns(1).HeaderText)
            Assert.Equal("Stampa", Form9.Text)
            Assert.Equal("Nome utente", Form9.CheckBox2.Text)
            Assert.Equal("Seleziona/deseleziona tutto", Form9.CheckBox7.Text)
            ' Japanese has no case of its own, so Form1_Load falls back to English. StartWith
            ' builds a new Form1, so Load runs again under the new culture.
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("ja-JP")
            StartWith()
            Form1.ToolStripButton6.PerformClick()
            Assert.Equal("Print", Form9.Text)
            Assert.Equal("User name", Form9.CheckBox2.Text)
            Assert.Equal("Select/deselect all", Form9.CheckBox7.Text)
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = before
        End Try
    End Sub

    ' The saved file is read back at the next start, which may run under another language.
    <Fact>
    Public Sub Cripta_RoundTripsUnderAnyLanguageAndHidesTheText()
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' This changes the formatting culture, not the UI language, to show that encryption
            ' does not depend on it.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
            Dim secret = CRIPTA("Mail pàss", "key")
            Assert.DoesNotContain("ail", secret)
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP")
            ' Text encrypted under one culture decrypts under another.
            Assert.Equal("Mail pàss", DECRIPTA(secret, "key"))
            Assert.Equal("Mail pàss", DECRIPTA(CRIPTA("Mail pàss", "key"), "key"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
        Dim empty = CRIPTA("", "")
        Assert.Equal("NULL", CRI_DE_MESSAGE)
        ' An empty input comes back as vbNullChar, which is why LOAD_DATA maps that value to "".
        Assert.Equal(vbNullChar, DECRIPTA(empty, ""))
    End Sub
End Class
