Public Class Form1

    ' The line break that Form9 appends after each line of its preview.
    Public CR As String = vbCrLf

    ''' <summary>
    ''' Adds what the six text boxes hold as a new account: its name as a line of ListBox1 and its
    ''' six fields as a row of DataGridView1, so list and grid keep the same order.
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
    End Sub

    ''' <summary>
    ''' Opens the print dialog. Form1 stays disabled until Form9.EXIT_FORM enables it again.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Me.Enabled = False
        Form9.Show()
    End Sub
End Class
