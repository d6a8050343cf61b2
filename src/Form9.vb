' Lets the user pick which of Form1's list items and which of its six grid columns to include,
' shows the resulting text as a preview, and prints it or saves it as plain text or RTF. Anteprima
' builds that text and is called on load, on each caption checkbox change, on each list selection
' change or key release, and at BeginPrint; it rewrites the preview box and returns the same text.
' A print job runs BeginPrint, which copies that text into Testo and creates the font, then
' PrintPage once per page, consuming Testo, then EndPrint, which disposes the font. Closing the
' form hides it and hands control back to Form1.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing

Public Class Form9

    ''' <summary>
    ''' Text still to print: filled in full at BeginPrint, then each PrintPage cuts off what it
    ''' drew, so an empty value ends the job.
    ''' </summary>
    Private Testo As String

    ''' <summary>
    ''' Created at BeginPrint and disposed and cleared at EndPrint, so it only holds a usable font
    ''' during a print job.
    ''' </summary>
    Private NuovoFont As Font

    Private Sub Form9_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing goes through the same hand-back as EXIT_FORM, so Form1 is shown and re-enabled
        ' when this form is closed.
        Call EXIT_FORM()
    End Sub

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Row d of this list is later read as row d of Form1.DataGridView1, so items are copied in
        ' the same order. Only the first item starts checked; with an empty list nothing is added
        ' and no item is checked.
        If Form1.ListBox1.Items.Count > 0 Then
            For d As Integer = 0 To Form1.ListBox1.Items.Count - 1
                CheckedListBox1.Items.Add(Form1.ListBox1.Items(d))
            Next
            CheckedListBox1.SetItemChecked(0, True)
        End If
        ' Any other language falls back to English. Field captions are copied from Form1 labels so
        ' they match Form1's language.
        Select Case S_LINGUA
            Case L_EN
                Label1.Text = "Items to be printed."
                Me.Text = Form1.ToolStripButton6.Text
                CheckBox1.Text = Form1.Label1.Text
                CheckBox2.Text = Form1.Label2.Text
                CheckBox3.Text = Form1.Label3.Text
                CheckBox4.Text = Form1.Label4.Text
                CheckBox5.Text = Form1.Label5.Text
                CheckBox6.Text = Form1.Label6.Text
                CheckBox7.Text = "Select/deselect all"
                Button1.Text = "Print"
                Label2.Text = "Export:"
            Case L_IT
                Label1.Text = "Elementi da stampare."
                Me.Text = Form1.ToolStripButton6.Text
                CheckBox1.Text = Form1.Label1.Text
                CheckBox2.Text = Form1.Label2.Text
                CheckBox3.Text = Form1.Label3.Text
                CheckBox4.Text = Form1.Label4.Text
                CheckBox5.Text = Form1.Label5.Text
                CheckBox6.Text = Form1.Label6.Text
                CheckBox7.Text = "Seleziona/deseleziona tutto"
                Button1.Text = "Stampa"
                Label2.Text = "Esporta:"
            Case L_FR
                Label1.Text = "Éléments à imprimer."
                Me.Text = Form1.ToolStripButton6.Text
                CheckBox1.Text = Form1.Label1.Text
                CheckBox2.Text = Form1.Label2.Text
                CheckBox3.Text = Form1.Label3.Text
                CheckBox4.Text = Form1.Label4.Text
                CheckBox5.Text = Form1.Label5.Text
                CheckBox6.Text = Form1.Label6.Text
                CheckBox7.Text = "Sélectionner/désélectionner tous"
                Button1.Text = "Imprimer"
                Label2.Text = "Export:"
            Case L_ES
                Label1.Text = "Elementos que se imprimirán."
                Me.Text = Form1.ToolStripButton6.Text
                CheckBox1.Text = Form1.Label1.Text
                CheckBox2.Text = Form1.Label2.Text
                CheckBox3.Text = Form1.Label3.Text
                CheckBox4.Text = Form1.Label4.Text
                CheckBox5.Text = Form1.Label5.Text
                CheckBox6.Text = Form1.Label6.Text
                CheckBox7.Text = "Seleccionar/deseleccionar todo"
                Button1.Text = "Imprimir"
                Label2.Text = "Exportar:"
            Case L_PT
                Label1.Text = "Elementos a impressão."
                Me.Text = Form1.ToolStripButton6.Text
                CheckBox1.Text = Form1.Label1.Text
                CheckBox2.Text = Form1.Label2.Text
                CheckBox3.Text = Form1.Label3.Text
                CheckBox4.Text = Form1.Label4.Text
                CheckBox5.Text = Form1.Label5.Text
                CheckBox6.Text = Form1.Label6.Text
                CheckBox7.Text = "Selecionar/desmarcar todos"
                Button1.Text = "Imprimir"
                Label2.Text = "Export:"
            Case L_DE
                Label1.Text = "Elemente gedruckt werden soll."
                Me.Text = Form1.ToolStripButton6.Text
                CheckBox1.Text = Form1.Label1.Text
                CheckBox2.Text = Form1.Label2.Text
                CheckBox3.Text = Form1.Label3.Text
                CheckBox4.Text = Form1.Label4.Text
                CheckBox5.Text = Form1.Label5.Text
                CheckBox6.Text = Form1.Label6.Text
                CheckBox7.Text = "Auswahl/ausschluss aller"
                Button1.Text = "Drucken"
                Label2.Text = "Export:"
            Case Else
                Label1.Text = "Items to be printed."
                Me.Text = Form1.ToolStripButton6.Text
                CheckBox1.Text = Form1.Label1.Text
                CheckBox2.Text = Form1.Label2.Text
                CheckBox3.Text = Form1.Label3.Text
                CheckBox4.Text = Form1.Label4.Text
                CheckBox5.Text = Form1.Label5.Text
                CheckBox6.Text = Form1.Label6.Text
                CheckBox7.Text = "Select/deselect all"
                Button1.Text = "Print"
                Label2.Text = "Export:"
        End Select
        ' Setting a caption does not raise CheckedChanged, so the first preview is built by this
        ' explicit call.
        Anteprima()
    End Sub

    ''' <summary>
    ''' Hides this form rather than disposing it, then shows, enables and focuses Form1.
    ''' </summary>
    Public Sub EXIT_FORM()
        Me.Hide()
        Form1.Show()
        Form1.Enabled = True
        Form1.Focus()
    End Sub

    ''' <summary>
    ''' Runs before any page. It refreshes the text to the current checks into Testo, which
    ''' PrintPage prints page by page, and creates the font PrintPage needs, and EndPrint
    ''' disposes that font.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        Testo = Anteprima()
        NuovoFont = New Font("Arial", 11, FontStyle.Regular, GraphicsUnit.Point)
        ' Reapplied at every job on the shared CustomFormat. LineLimit keeps a partly fitting last
        ' line off the page, so the character count from MeasureString ends on a whole line.
        CustomFormat.LineAlignment = StringAlignment.Near
        CustomFormat.Alignment = StringAlignment.Near
        CustomFormat.FormatFlags = StringFormatFlags.LineLimit
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' Each job gets its own font from BeginPrint, so the one made for this job is released
        ' here.
        NuovoFont.Dispose()
        NuovoFont = Nothing
    End Sub

    ''' <summary>
    ''' Created once with the form; BeginPrint sets its alignment and flags before PrintPage uses
    ''' it.
    ''' </summary>
    Private CustomFormat As New StringFormat

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles PrintDocument1.PrintPage
        ' The whole lines of Testo that fit inside the page margins are drawn, wrapping at the
        ' margin width and starting top-left; the rest goes on the next page. The page is
        ' measured and drawn in points (the margins come in hundredths of an inch), as only in
        ' points does Mono's measure agree with what it draws.
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' MarginBounds is in hundredths of an inch and a point is 1/72 inch, so each value times
        ' 0.72 gives points: a 100 margin becomes 72 points and a 650 width becomes 468 points.
        Dim Margini As New RectangleF(e.MarginBounds.X * 0.72, e.MarginBounds.Y * 0.72, e.MarginBounds.Width * 0.72, e.MarginBounds.Height * 0.72)
        Dim Caratteri, Righe As Integer
        ' Caratteri receives how many characters of Testo fit the rectangle with this font and
        ' format.
        e.Graphics.MeasureString(Testo, NuovoFont, Margini.Size, CustomFormat, Caratteri, Righe)
        e.Graphics.DrawString(Testo, NuovoFont, Brushes.Black, Margini, CustomFormat)
        ' Mid is 1-based, so Caratteri + 1 is the first character not drawn: with 500 characters
        ' of which 320 fit, Mid(Testo, 321) keeps the last 180 for the next page.
        Testo = Mid(Testo, Caratteri + 1)
        ' Another PrintPage call follows only while text remains.
        e.HasMorePages = Testo <> ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only whole-document printing is offered, since each job prints Testo from its start and
        ' PrintPage handles no page range.
        With PrintDialog1
            .AllowSelection = False
            .AllowSomePages = False
            .Document = PrintDocument1
        End With
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Print raises BeginPrint, then PrintPage per page, then EndPrint; cancelling the
            ' dialog prints nothing.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Returns the preview text as an untyped Object, which BeginPrint converts to String. With no
    ''' list items it returns Nothing and leaves TextBox1 as it was. With items A and B checked and
    ''' only CheckBox1 and CheckBox2 ticked, the text is the title, a dash line, A's columns 0 and
    ''' 1, a dash line, then B's columns 0 and 1 and a dash line.
    ''' </summary>
    Public Function Anteprima()
        If CheckedListBox1.Items.Count > 0 Then
            ' The box is hidden and disabled and PictureBox2 shown while the text is rebuilt;
            ' DoEvents lets that swap paint before the loop starts.
            TextBox1.Visible = False
            TextBox1.Enabled = False
            PictureBox2.Visible = True
            Application.DoEvents()
            TextBox1.Text = "EASY LOGIN SAVER" + Form1.CR
            Dim Elem As String = ""
            TextBox1.Text += "----------------------------" + Form1.CR
            ProgressBar1.Value = 0
            ' The bar runs from 0 to the last index and is set to d after every row, whether
            ' checked or not.
            ProgressBar1.Maximum = Form1.ListBox1.Items.Count - 1
            For d As Integer = 0 To CheckedListBox1.Items.Count - 1
                Application.DoEvents()
                If CheckedListBox1.GetItemCheckState(d) = Windows.Forms.CheckState.Checked Then
                    ' Row d of the grid is taken as the list item at index d; columns 0 to 5 map
                    ' to CheckBox1 to CheckBox6, and an empty cell adds no line.
                    If CheckBox1.Checked Then
                        Elem = Form1.DataGridView1.Item(0, d).Value.ToString
                        If Elem <> "" Then TextBox1.Text += Elem + Form1.CR
                    End If
                    If CheckBox2.Checked Then
                        Elem = Form1.DataGridView1.Item(1, d).Value.ToString
                        If Elem <> "" Then TextBox1.Text += Elem + Form1.CR
                    End If
                    If CheckBox3.Checked Then
                        Elem = Form1.DataGridView1.Item(2, d).Value.ToString
                        If Elem <> "" Then TextBox1.Text += Elem + Form1.CR
                    End If
                    If CheckBox4.Checked Then
                        Elem = Form1.DataGridView1.Item(3, d).Value.ToString
                        If Elem <> "" Then TextBox1.Text += Elem + Form1.CR
                    End If
                    If CheckBox5.Checked Then
                        Elem = Form1.DataGridView1.Item(4, d).Value.ToString
                        If Elem <> "" Then TextBox1.Text += Elem + Form1.CR
                    End If
                    If CheckBox6.Checked Then
                        Elem = Form1.DataGridView1.Item(5, d).Value.ToString
                        If Elem <> "" Then TextBox1.Text += Elem + Form1.CR
                    End If
                    ' Each checked item ends with a dash line, even when all its fields are empty
                    ' or no column is ticked.
                    TextBox1.Text += "----------------------------" + Form1.CR
                End If
                ProgressBar1.Value = d
            Next
            ' The returned text is the whole box content, title included, so the printout matches
            ' the preview.
            Anteprima = TextBox1.Text
            PictureBox2.Visible = False
            TextBox1.Visible = True
            TextBox1.Enabled = True
        End If
    End Function

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Anteprima()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Anteprima()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Anteprima()
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Anteprima()
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Anteprima()
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Anteprima()
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If Form1.ListBox1.Items.Count > 0 Then
            Cursor = Cursors.WaitCursor
            ProgressBar1.Value = 0
            ProgressBar1.Maximum = Form1.ListBox1.Items.Count - 1
            ' The list and Panel1 stay disabled during the loop, as DoEvents would otherwise let
            ' the user change checks mid-update.
            CheckedListBox1.Enabled = False
            Panel1.Enabled = False
            ' sender is CheckBox7, read late-bound; its new state is applied to every item.
            If sender.checked Then
                For d As Integer = 0 To Form1.ListBox1.Items.Count - 1
                    CheckedListBox1.SetItemChecked(d, True)
                    ProgressBar1.Value = d
                    Application.DoEvents()
                Next
            Else
                For f As Integer = 0 To Form1.ListBox1.Items.Count - 1
                    CheckedListBox1.SetItemChecked(f, False)
                    ProgressBar1.Value = f
                    Application.DoEvents()
                Next
            End If
            ' SetItemChecked changes no selection, so the loops refreshed nothing; this one
            ' rebuild covers all the changed items.
            Call Anteprima()
            CheckedListBox1.Enabled = True
            Panel1.Enabled = True
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' With CheckOnClick, a click both selects the item and toggles its check, and the preview is
    ''' refreshed here. The Space key toggles the check of the selected item with no selection
    ''' change, so the preview is refreshed when the key is released too.
    ''' </summary>
    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged, CheckedListBox1.KeyUp
        Anteprima()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The dialog is shared by both export buttons, so the name is cleared before each export.
        SaveFileDialog1.FileName = ""
        Try
            SaveFileDialog1.Filter = "Text Files | *.txt"
            SaveFileDialog1.DefaultExt = "txt"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' PlainText writes only the preview text, without formatting.
                TextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            End If
        Catch
            ' Any failure, from the dialog or from writing the file, is shown with Err.Description
            ' and nothing further is done.
            MessageBox.Show(Err.Description, "Easy Login Saver", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveFileDialog1.FileName = ""
        Try
            SaveFileDialog1.Filter = "Word Files | *.doc"
            SaveFileDialog1.DefaultExt = "doc"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' RichText writes RTF content even though the file is given a .doc extension.
                TextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
            End If
        Catch
            MessageBox.Show(Err.Description, "Easy Login Saver", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
