' Builds a regional-settings form that is shown as a child of mdiMain. On load it centres itself
' and fills the language and region lists from the .NET specific cultures. It then selects Korean
' defaults and reads an embedded settings text whose records restore those selections. Choosing a
' language sets vNative and refills the date, time and weekday pattern lists, and each pattern
' choice previews the current time in that culture. The records are also copied into pData1
' (format, location, administrative) and pData2 (keyboard and language) as key/record lines, and
' closing the form re-enables mdiMain.Timer1.
Imports System.Globalization

Public Class frmMain
    ''' <summary>
    ''' Culture whose DisplayName matched the comP1Country selection; the preview handlers format
    ''' with it, and it is Nothing until a match has been found.
    ''' </summary>
    Dim vNative As CultureInfo

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Turns the parent's Timer1 on whenever this form closes, the same step the load failure
        ' path takes.
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centres the form within mdiMain's size; e.g. widths 1000 and 600 give x = (1000 - 600) /
        ' 2 = 200, and Math.Round turns an odd difference such as 399 / 2 = 199.5 into 200.
        Dim StartPosition As New Drawing.Point(CInt(Math.Round((mdiMain.Width - Me.Width) / 2)), CInt(Math.Round((mdiMain.Height - Me.Height) / 2)))
        Dim bFlag As Boolean
        Me.MdiParent = mdiMain
        Me.Location = StartPosition

        ' The lists must be filled before the defaults below are chosen, since SelectedItem picks
        ' among items already in a list.
        Call subCountrySet()

        ''기본설정언어
        comP1Country.SelectedItem = "한국어 (대한민국)"
        ' The comP1Country selection just before fires comP1Country_SelectedIndexChanged, which
        ' sets vNative and fills the date, time and weekday lists before funOpenExamInfo sets
        ' indexes in them.
        comP2Country.SelectedItem = "대한민국"
        lblP4Location.Text = "한국어 (대한민국)"

        ''파일 가져오기
        bFlag = funOpenExamInfo()
        ' On a False result the user is told the data is invalid and setup stops with Timer1
        ' re-enabled, but the form itself is not closed here.
        If bFlag = False Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "오류")
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Fills comP1Country and frmTab4Change.comCountry with the sorted display names of all
    ''' specific cultures, and comP2Country with the sorted, de-duplicated display names of their
    ''' regions.
    ''' </summary>
    Private Sub subCountrySet()
        ''국가 설정
        Dim a As Integer
        Dim vCount As Integer
        Dim cultures() As CultureInfo
        Dim Regions(), RegionArray() As String
        Dim RInfo As RegionInfo

        comP1Country.Items.Clear()
        ' frmTab4Change's list is kept identical to comP1Country, so the change dialog offers the
        ' same language entries.
        frmTab4Change.comCountry.Items.Clear()

        ''언어 배열 선언
        cultures = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures)
        vCount = cultures.Length
        ReDim Regions(vCount - 1)
        ReDim RegionArray(vCount - 1)
        For a = 0 To vCount - 1
            Regions(a) = cultures(a).DisplayName
            ' RegionInfo is built from a specific culture's name, which is why only
            ' SpecificCultures are listed.
            RInfo = New RegionInfo(cultures(a).Name)
            ' Several cultures share one country, e.g. en-US and es-US both give the United States
            ' region, so this array holds repeats.
            RegionArray(a) = RInfo.DisplayName
        Next
        ''언어배열 정렬
        Array.Sort(Regions)
        ' Both lists get the same sorted order because each name is added to both in one pass.
        For a = 0 To vCount - 1
            comP1Country.Items.Add(Regions(a))
            frmTab4Change.comCountry.Items.Add(Regions(a))
        Next

        ''지역 선언
        comP2Country.Items.Clear()
        ' Sorting before Distinct keeps the result sorted, since Distinct keeps each name at its
        ' first position; the length is re-read below because repeats were removed.
        Array.Sort(RegionArray)
        RegionArray = RegionArray.Distinct.ToArray
        ''지역 설정
        vCount = RegionArray.Length
        For a = 0 To vCount - 1
            comP2Country.Items.Add(RegionArray(a))
        Next

    End Sub

    ''' <summary>
    ''' Each CrLf-separated record is paired by position with a key in pQKey, its fields are split
    ''' on Chr(17), and the first field picks how the record is applied; the function returns True
    ''' whenever it runs to the end.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        Dim a, b, c, vData As Integer
        Dim vFlag As Boolean = False
        pData1 = ""
        pData2 = ""

        Dim vForm As String = ""
        ' Each record is a tag followed by Chr(17)-separated fields; the 형식 record carries a
        ' language name and five |-separated list indexes, while the keyboard records are only
        ' passed on through pData2.
        vForm = "형식" & Chr(17) & "한국어 (대한민국)" & Chr(17) & "0|0|0|0|0" & vbCrLf & _
                "위치" & Chr(17) & "대한민국" & vbCrLf & _
                "관리자옵션" & Chr(17) & "한국어 (대한민국)" & vbCrLf & _
                "키보드및언어" & Chr(17) & "입력도구모음" & Chr(17) & "0|1|0|0|1|0" & vbCrLf & _
                "키보드및언어" & Chr(17) & "고급키설정" & Chr(17) & "1|0" & vbCrLf & _
                "키보드및언어" & Chr(17) & "일반" & Chr(17) & "1" & Chr(17) & "한국어 (대한민국)" & Chr(17) & "키보드" & Chr(17) & "Microsoft Office IME 2007" & Chr(17) & "(없음)" & Chr(17) & "1|0|0|1|0" & vbCrLf & _
                "키보드및언어" & Chr(17) & "일반" & Chr(17) & "0" & Chr(17) & "한국어 (대한민국)" & Chr(17) & "키보드" & Chr(17) & "Microsoft 입력기" & Chr(17) & "(없음)" & Chr(17) & "1|0|0|1|0" & vbCrLf & _
                "키보드및언어" & Chr(17) & "일반" & Chr(17) & "0" & Chr(17) & "영어 (미국)" & Chr(17) & "키보드" & Chr(17) & "US" & Chr(17) & "(없음)" & Chr(17)


        If Not (vForm = "") Then
            ''정보에서 배열에 옮기기
            pQKey = Split("0" & vbCrLf & "1" & vbCrLf & "2" & vbCrLf & "3" & vbCrLf & _
                          "4" & vbCrLf & "5" & vbCrLf & "6" & vbCrLf & "7", vbCrLf)
            pQValue = Split(vForm, vbCrLf)
        End If
        ' pQValue(a) is read for every non-empty pQKey(a), so the text needs at least as many
        ' records as there are keys; here eight keys match eight records.
        vData = pQKey.Length
        If vData > 0 Then
            For a = 0 To vData - 1
                If Not (pQKey(a) = "") Then
                    Dim sFixed() As String
                    Dim sFixed1() As String
                    sFixed = Split(pQValue(a), Chr(17))
                    If sFixed(0) = "형식" Then
                        ' The 형식 record needs at least three fields; the third holds one list
                        ' index per format combo, e.g. 0|0|0|0|0 selects the first pattern in
                        ' each.
                        sFixed1 = Split(sFixed(2), "|")
                        ' Selecting the language before the indexes means they apply to that
                        ' language's pattern lists, which the selection handler fills.
                        comP1Country.SelectedItem = sFixed(1)
                        Dim com1 As ComboBox() = New ComboBox() {comP1Date1, comP1Date2, comP1Time1, comP1Time2, comP1Week}
                        c = com1.Length
                        For b = 0 To sFixed1.Length - 1
                            ' Values beyond the five combos are ignored; each value must be below
                            ' its combo's item count, and Val turns a non-numeric value into 0.
                            If (b >= c) Then Exit For
                            com1(b).SelectedIndex = CInt(Val(sFixed1(b)))
                        Next
                        ' pData1 gathers the 형식, 위치 and 관리자옵션 records as key, Chr(16), record,
                        ' Chr(18); pData2 gathers 키보드및언어 records the same way, and any other tag
                        ' is dropped.
                        pData1 = pData1 & pQKey(a) & Chr(16) & pQValue(a) & Chr(18)
                    ElseIf sFixed(0) = "위치" Then
                        comP2Country.SelectedItem = sFixed(1)
                        pData1 = pData1 & pQKey(a) & Chr(16) & pQValue(a) & Chr(18)
                    ElseIf sFixed(0) = "키보드및언어" Then
                        pData2 = pData2 & pQKey(a) & Chr(16) & pQValue(a) & Chr(18)
                    ElseIf sFixed(0) = "관리자옵션" Then
                        lblP4Location.Text = sFixed(1)
                        pData1 = pData1 & pQKey(a) & Chr(16) & pQValue(a) & Chr(18)
                    End If
                End If
            Next
        End If

        If Not (pData1 = "") Then
            ' Drops the final Chr(18) and turns the others into CrLf, e.g.
            ' 0+Chr(16)+A+Chr(18)+1+Chr(16)+B+Chr(18) becomes two lines, 0+Chr(16)+A and
            ' 1+Chr(16)+B.
            pData1 = Strings.Left(pData1, Len(pData1) - 1)
            pData1 = Replace(pData1, Chr(18), vbCrLf)
        End If
        If Not (pData2 = "") Then
            pData2 = Strings.Left(pData2, Len(pData2) - 1)
            pData2 = Replace(pData2, Chr(18), vbCrLf)
        End If

        vFlag = True
        Return vFlag
    End Function

    ''' <summary>
    ''' Finds the culture whose DisplayName equals the selected text by a linear scan, stores it in
    ''' vNative and fills the lists with its short date (d), long date (D), short time (t) and long
    ''' time (T) patterns and day names; with no match the lists stay empty.
    ''' </summary>
    Private Sub comP1Country_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comP1Country.SelectedIndexChanged
        Dim cultures() As CultureInfo
        Dim DateTimeInformation As DateTimeFormatInfo
        Dim DateTimeInfoList() As String
        Dim a, b, vCount As Integer

        comP1Date1.Items.Clear()
        comP1Date2.Items.Clear()
        comP1Time1.Items.Clear()
        comP1Time2.Items.Clear()
        comP1Week.Items.Clear()

        cultures = CultureInfo.GetCultures(CultureTypes.SpecificCultures)
        vCount = cultures.Length

        For a = 0 To vCount - 1
            If comP1Country.Items(comP1Country.SelectedIndex) = cultures(a).DisplayName Then
                ''언어 변수 선언
                vNative = cultures(a)
                ''정보에서 날짜 대입
                DateTimeInformation = cultures(a).DateTimeFormat
                DateTimeInfoList = DateTimeInformation.GetAllDateTimePatterns("d"c)
                For b = 0 To DateTimeInfoList.Length - 1
                    comP1Date1.Items.Add(DateTimeInfoList(b))
                Next
                DateTimeInfoList = DateTimeInformation.GetAllDateTimePatterns("D"c)
                For b = 0 To DateTimeInfoList.Length - 1
                    comP1Date2.Items.Add(DateTimeInfoList(b))
                Next
                ''정보에서 시간 대입
                DateTimeInfoList = DateTimeInformation.GetAllDateTimePatterns("t"c)
                For b = 0 To DateTimeInfoList.Length - 1
                    comP1Time1.Items.Add(DateTimeInfoList(b))
                Next
                DateTimeInfoList = DateTimeInformation.GetAllDateTimePatterns("T"c)
                For b = 0 To DateTimeInfoList.Length - 1
                    comP1Time2.Items.Add(DateTimeInfoList(b))
                Next
                ''정보에서 요일 대입
                DateTimeInfoList = DateTimeInformation.DayNames
                For b = 0 To DateTimeInfoList.Length - 1
                    comP1Week.Items.Add(DateTimeInfoList(b))
                Next
                ' Setting index 0 raises the four pattern handlers below, so their labels show a
                ' preview at once.
                comP1Date1.SelectedIndex = 0
                comP1Date2.SelectedIndex = 0
                comP1Time1.SelectedIndex = 0
                comP1Time2.SelectedIndex = 0
                comP1Week.SelectedIndex = 0
                Exit For
            End If
        Next

    End Sub

    Private Sub comP1Date1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comP1Date1.SelectedIndexChanged
        ' Formats the current time with the chosen pattern under vNative's conventions, so the
        ' same pattern can read differently for different languages.
        lblP1Date1.Text = DateTime.Now.ToString(CStr(comP1Date1.SelectedItem), vNative)
    End Sub

    Private Sub comP1Date2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comP1Date2.SelectedIndexChanged
        lblP1Date2.Text = DateTime.Now.ToString(CStr(comP1Date2.SelectedItem), vNative)
    End Sub

    Private Sub comP1Time1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comP1Time1.SelectedIndexChanged
        lblP1Time1.Text = DateTime.Now.ToString(CStr(comP1Time1.SelectedItem), vNative)
    End Sub

    Private Sub comP1Time2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comP1Time2.SelectedIndexChanged
        lblP1Time2.Text = DateTime.Now.ToString(CStr(comP1Time2.SelectedItem), vNative)
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Call subSaveTab(tabMain.SelectedIndex)
    End Sub

    ''' <summary>
    ''' vindex is the tab index; 0, 1 and 2 are the format, location and keyboard-and-language pages
    ''' in tab order, and any other value matches no case.
    ''' </summary>
    Private Sub subSaveTab(ByVal vindex As Object)

        ''Tab 컨트롤 순서에 따른 환경설정
        Select Case vindex
            Case 0
                ''형식

            Case 1
                ''위치

            Case 2
                ''키보드 및 언어

        End Select
    End Sub

    Private Sub btnP4Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP4Change.Click
        Dim result As DialogResult
        ' Modal with this form as owner; the dialog's comCountry list was filled by subCountrySet.
        result = frmTab4Change.ShowDialog(Me)
    End Sub

    Private Sub btnP3Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3Keyboard.Click
        Dim result As DialogResult
        result = frmTab3P1.ShowDialog(Me)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' OK and Cancel both just close the form, so either one passes through frmMain_FormClosing.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
