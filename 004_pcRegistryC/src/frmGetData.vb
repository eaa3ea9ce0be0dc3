''' <summary>
''' Lets the user pick a text export of registry keys, list the key names that pass a filter, and
''' save that list to a new text file that then opens in Notepad. btnGet_Click picks the file and
''' calls OpenList, which reads it line by line and keeps each key name that funCheck accepts in
''' lstSoce. btnStart_Click later writes lstSoce's items to the output file. The two buttons are
''' disabled during each long step, and Application.DoEvents keeps the counter labels repainting.
''' </summary>
Public Class frmGetData

    Private Sub frmGetData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGet.Click
        Dim tDlg As New OpenFileDialog()
        Dim tFilename As String

        tDlg.Filter = "레지스트리 파일(*.txt)|*.txt"
        tDlg.Title = "파일 열기"
        tDlg.Multiselect = False
        tDlg.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)

        ' The dialog's result is ignored; a cancelled dialog is detected only by FileName still
        ' being empty.
        tDlg.ShowDialog()
        tFilename = tDlg.FileName
        If tFilename = "" Then
            Exit Sub
        Else
            lblDir.Text = tFilename
            ' Both counters are reset so numbers from an earlier file are not shown with the new
            ' one.
            lblCount2.Text = "0"
            lblCount.Text = "0"
            btnStart.Enabled = False

            OpenList(tFilename)
            btnStart.Enabled = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the list, then adds every accepted key name, updating lblCount with the running
    ''' total.
    ''' </summary>
    Private Sub OpenList(ByVal vFilename As String)
        Dim fp As IO.TextReader
        Dim tStr() As String
        Dim tStrT As String
        Dim vCount As Integer


        lstSoce.Items.Clear()
        tStrT = ""
        fp = New IO.StreamReader(vFilename)
        vCount = 0
        Do While True
            ' ReadLine returns Nothing only at end of file, which ends the loop; empty lines are
            ' skipped.
            tStrT = fp.ReadLine()
            If tStrT Is Nothing Then
                Exit Do
            End If

            If tStrT = "" Then
            Else
                ' Only lines holding the key-name marker are parsed; the name is the text after
                ' the first colon, trimmed.
                If InStr(tStrT, "키 이름") > 0 Then
                    tStr = Split(tStrT, ":")
                    tStr(1) = Trim(tStr(1))
                    If funCheck(tStr(1)) = True Then
                        lstSoce.Items.Add(Trim(tStr(1)))
                        vCount += 1
                        lblCount.Text = CStr(vCount)
                        Application.DoEvents()
                    End If
                End If
            End If

        Loop

        fp.Close()
        fp = Nothing
    End Sub

    ''' <summary>
    ''' Returns True only for a non-empty name that contains none of the listed substrings. InStr
    ''' returns 0 when a substring is absent, so "&lt; 1" means "not found". For example,
    ''' "HKEY_LOCAL_MACHINE\SOFTWARE\Classes\x" contains "\Classes\" and is rejected.
    ''' </summary>
    Private Function funCheck(ByVal vStr As String) As Boolean
        funCheck = False

        If vStr = "" Then
            Exit Function
        End If

        ' InStr here compares case-sensitively by default, and And evaluates every test rather
        ' than stopping at the first match.
        If InStr(vStr, "{") < 1 And _
         InStr(vStr, "\Classes\") < 1 And _
         InStr(vStr, "\.NETFramework\") < 1 And _
         InStr(vStr, "\Fusion\") < 1 And _
         InStr(vStr, "\Components\") < 1 And _
         InStr(vStr, "\Winners\") < 1 And _
         InStr(vStr, "\MSSQLServer") < 1 And _
         InStr(vStr, "\Component Based Servicing\") < 1 And _
         InStr(vStr, "\UserData\") < 1 And _
         InStr(vStr, "\VisualStudio") < 1 And _
         InStr(vStr, "\Wow6432Node\") < 1 And _
         InStr(vStr, "\S-1-5-") < 1 And _
         InStr(vStr, "\PowerSettings\") < 1 And _
         InStr(vStr, "\CriticalDevice") < 1 And _
         InStr(vStr, "\Cryptography\") < 1 And _
         InStr(vStr, "\HostDLLs\") < 1 And _
         InStr(vStr, "\X509") < 1 And _
         InStr(vStr, "\SQL") < 1 And _
         InStr(vStr, "\PowerPoint") < 1 And _
         InStr(vStr, "\Photoshop") < 1 And _
         InStr(vStr, "\Microsoft.") < 1 And _
         InStr(vStr, "\Installer\") < 1 And _
         InStr(vStr, "\Excel.") < 1 And _
         InStr(vStr, "\Word.") < 1 And _
         InStr(vStr, "\GomPlayer") < 1 And _
         InStr(vStr, "\Google") < 1 And _
         InStr(vStr, "\Hwp.") < 1 And _
         InStr(vStr, "\Hwt.") < 1 And _
         InStr(vStr, "\Shell\") < 1 And _
         InStr(vStr, "\Media") < 1 And _
         InStr(vStr, "\Msxml2.") < 1 And _
         InStr(vStr, "\Naver") < 1 And _
         InStr(vStr, "\Adobe") < 1 And _
         InStr(vStr, "\Daum") < 1 And _
         InStr(vStr, "\DT Soft") < 1 And _
         InStr(vStr, "\ESTsoft") < 1 And _
         InStr(vStr, "\HNC") < 1 And _
         InStr(vStr, "\Office") < 1 Then

            funCheck = True
        Else
            funCheck = False
        End If

    End Function

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Dim i As Integer
        Dim vCount As Integer
        Dim vMsg As String
        Dim tStr As String = ""
        Dim vSumCnt As Integer
        Dim fp As IO.TextWriter

        btnStart.Enabled = False
        btnGet.Enabled = False

        vCount = 0
        tStr = ""
        vSumCnt = lstSoce.Items.Count

        ' Every item is counted in lblCount2, but blank items are left out of the output text;
        ' each kept name ends with CRLF.
        For i = 0 To vSumCnt - 1
            If Trim(CStr(lstSoce.Items(i))) = "" Then
            Else
                tStr &= Trim(CStr(lstSoce.Items(i))) & vbCrLf
            End If
            vCount += 1
            lblCount2.Text = CStr(vCount)
            Application.DoEvents()
        Next

        ' With no names collected, no file is written and Notepad is not started.
        If tStr = "" Then
        Else
            vMsg = lblDir.Text
            ' Only the file name's extension is replaced. For example, "C:\a.TXT" becomes
            ' "C:\a_reg.txt".
            vMsg = IO.Path.Combine(IO.Path.GetDirectoryName(vMsg), IO.Path.GetFileNameWithoutExtension(vMsg) & "_reg.txt")
            ' False makes the writer overwrite any existing output file rather than append to it.
            fp = New IO.StreamWriter(vMsg, False)
            fp.WriteLine(tStr)
            fp.Flush()
            fp.Close()
            fp = Nothing
            Process.Start("notepad.exe", vMsg)
        End If


        btnStart.Enabled = True
        btnGet.Enabled = True
    End Sub
End Class
