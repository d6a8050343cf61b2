Imports EasyLoginSaver.CRI_DE
Module COMMON
    Public MAX_INDEX_RESULTS As Integer
    Public S_LINGUA As Byte
    Public RISULTATI(65535) As Integer
    Public FORM_PASSWORD As Boolean = True

    Public APP_PATH As String = Application.StartupPath & "\"

    Public S_PASSWORD As String = ""     'password
    Public S_CODE = "NONE"               'code password
    Public S_INTESTAZIONE As String = "" 'Title
    Public S_BANNER As Byte = 1          'if 0 Banner OFF else banner ON
    Public S_AUTO_BACKUP As Byte = 1     'if 0 Backup OFF else backup ON
    Public DATA_NUMBER As Integer = 0 'Indicates the number of registrations
    Public Const DATA_FILE As String = "ARCHIVE.ELS" 'The saved accounts, in APP_PATH
    Public Const L_EN As Integer = 0
    Public Const L_IT As Integer = 1
    Public Const L_FR As Integer = 2
    Public Const L_ES As Integer = 3
    Public Const L_PT As Integer = 4
    Public Const L_DE As Integer = 5
    Public RICORDA As String
    Public CONTATORE_BANNER As Long = 0

    Public Sub CLOSE_FILE()
        Dim I As Integer
        For I = 0 To 255
            FileClose(I)
        Next I
    End Sub

    Public Sub SLEEP(ByVal milliseconds As Integer)
        Threading.Thread.Sleep(milliseconds)
    End Sub
End Module
