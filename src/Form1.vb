Public Class Form1

    ' The line break that Form9 appends after each line of its preview.
    Public CR As String = vbCrLf

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The language follows the system's UI language; one the program lacks gives English.
        Select Case Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName
            Case "it"
                S_LINGUA = L_IT
            Case "fr"
                S_LINGUA = L_FR
            Case "es"
                S_LINGUA = L_ES
            Case "pt"
                S_LINGUA = L_PT
            Case "de"
                S_LINGUA = L_DE
            Case Else
                S_LINGUA = L_EN
        End Select
        Select Case S_LINGUA
            Case L_IT
                Label1.Text = "Nome"
                Label2.Text = "Nome utente"
                Label3.Text = "Password"
                Label4.Text = "E-mail"
                Label5.Text = "Sito web"
                Label6.Text = "Note"
                ToolStripButton1.Text = "Aggiungi"
                ToolStripButton6.Text = "Stampa"
            Case L_FR
                Label1.Text = "Nom"
                Label2.Text = "Nom d'utilisateur"
                Label3.Text = "Mot de passe"
                Label4.Text = "E-mail"
                Label5.Text = "Site web"
                Label6.Text = "Notes"
                ToolStripButton1.Text = "Ajouter"
                ToolStripButton6.Text = "Imprimer"
            Case L_ES
                Label1.Text = "Nombre"
                Label2.Text = "Nombre de usuario"
                Label3.Text = "Contraseña"
                Label4.Text = "Correo electrónico"
                Label5.Text = "Sitio web"
                Label6.Text = "Notas"
                ToolStripButton1.Text = "Añadir"
                ToolStripButton6.Text = "Imprimir"
            Case L_PT
                Label1.Text = "Nome"
                Label2.Text = "Nome de usuário"
                Label3.Text = "Senha"
                Label4.Text = "E-mail"
                Label5.Text = "Site"
                Label6.Text = "Notas"
                ToolStripButton1.Text = "Adicionar"
                ToolStripButton6.Text = "Imprimir"
            Case L_DE
                Label1.Text = "Name"
                Label2.Text = "Benutzername"
                Label3.Text = "Passwort"
                Label4.Text = "E-Mail"
                Label5.Text = "Webseite"
                Label6.Text = "Notizen"
                ToolStripButton1.Text = "Hinzufügen"
                ToolStripButton6.Text = "Drucken"
            Case Else
                Label1.Text = "Name"
                Label2.Text = "User name"
                Label3.Text = "Password"
                Label4.Text = "E-mail"
                Label5.Text = "Web site"
                Label6.Text = "Notes"
                ToolStripButton1.Text = "Add"
                ToolStripButton6.Text = "Print"
        End Select
        DataGridView1.Columns(0).HeaderText = Label1.Text
        DataGridView1.Columns(1).HeaderText = Label2.Text
        DataGridView1.Columns(2).HeaderText = Label3.Text
        DataGridView1.Columns(3).HeaderText = Label4.Text
        DataGridView1.Columns(4).HeaderText = Label5.Text
        DataGridView1.Columns(5).HeaderText = Label6.Text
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
