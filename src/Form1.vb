Public Class Form1

    ' The line break that Form9 appends after each line of its preview.
    Public CR As String = vbCrLf

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LOAD_DATA()
    End Sub

    ''' <summary>
    ''' Reads the saved accounts back into ListBox1 and DataGridView1, in their order. The file holds
    ''' DATA_NUMBER, then the six fields of each account, each encrypted with CRIPTA. No file means
    ''' no accounts.
    ''' </summary>
    Private Sub LOAD_DATA()
        If Not IO.File.Exists(APP_PATH & DATA_FILE) Then Exit Sub
        Dim F(5) As String
        CLOSE_FILE()
        FileOpen(1, APP_PATH & DATA_FILE, OpenMode.Input)
        DATA_NUMBER = CInt(LineInput(1))
        For I As Integer = 1 To DATA_NUMBER
            For J As Integer = 0 To 5
                F(J) = DECRIPTA(LineInput(1), S_PASSWORD)
                ' CRIPTA encrypts an empty field as vbNullChar.
                If F(J) = vbNullChar Then F(J) = ""
            Next J
            ListBox1.Items.Add(F(0))
            DataGridView1.Rows.Add(F)
        Next I
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Writes all accounts of DataGridView1 to the file that LOAD_DATA reads.
    ''' </summary>
    Private Sub SAVE_DATA()
        DATA_NUMBER = DataGridView1.Rows.Count
        CLOSE_FILE()
        FileOpen(1, APP_PATH & DATA_FILE, OpenMode.Output)
        PrintLine(1, CStr(DATA_NUMBER))
        For I As Integer = 0 To DATA_NUMBER - 1
            For J As Integer = 0 To 5
                PrintLine(1, CRIPTA(DataGridView1.Item(J, I).Value, S_PASSWORD))
            Next J
        Next I
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Adds what the six text boxes hold as a new account: its name as a line of ListBox1 and its
    ''' six fields as a row of DataGridView1, so list and grid keep the same order, and saves them all.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ListBox1.Items.Add(TextBox1.Text)
        DataGridView1.Rows.Add(TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text)
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        Call SAVE_DATA()
    End Sub

    ''' <summary>
    ''' Opens the print dialog. Form1 stays disabled until Form9.EXIT_FORM enables it again.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Me.Enabled = False
        Form9.Show()
    End Sub
End Class
