''' <summary>
''' Lets the user pick a DNS record type from a list, shows a help text for the selected type, and
''' opens the matching entry dialog on OK. On load, two pipe-delimited strings are split into
''' parallel arrays: one of display names filling the list box and one of descriptions read by list
''' position. Selecting a list row copies the description at the same index into the help box. OK
''' dispatches on the exact display text to one of four modal dialogs and then relabels the cancel
''' button.
''' </summary>
Public Class frmNewRecord

    Private Sub frmNewRecord_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' Display names, one per list row, in the same order as the list box items.
    ''' </summary>
    Dim vMS() As String
    ''' <summary>
    ''' Descriptions parallel to vMS, so vSS(i) belongs to list row i; both arrays are filled only
    ''' in the Load handler.
    ''' </summary>
    Dim vSS() As String
    Private Sub frmNewRecord_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vMi As Integer
        Dim vSi As Integer
        Dim vMSTXT As String = ""
        Dim vSSTXT As String = ""
        ' Each name ends with "|" except the last, so Split yields exactly one element per name; a
        ' trailing "|" would add an empty list row.
        vMSTXT = "AFSDB(AFS 데이터베이스)|"
        vMSTXT &= "ATMA(ATM 주소)|"
        vMSTXT &= "DHCID|"
        vMSTXT &= "DNAME(도메인 별칭)|"
        vMSTXT &= "HINFO(호스트정보)|"
        vMSTXT &= "ISDN|"
        vMSTXT &= "MB(사서함)|"
        vMSTXT &= "MG(메일 그룹)|"
        vMSTXT &= "MINFO(사서함 정보)|"
        vMSTXT &= "MR(이름이 바뀐 사서함)|"
        vMSTXT &= "MX(메일 교환기)|"
        vMSTXT &= "NAPTR(Naming Authority Poiner)|"
        vMSTXT &= "PTR(포인터)|"
        vMSTXT &= "RP(책임자)|"
        vMSTXT &= "RT(통과 경로)|"
        vMSTXT &= "SIG(서명)|"
        vMSTXT &= "TXT(텍스트)|"
        vMSTXT &= "WKS(잘 알려진 서비스)|"
        vMSTXT &= "X 25|"
        vMSTXT &= "공개 키(KEY)|"
        vMSTXT &= "다음 도메인(NXT)|"
        vMSTXT &= "별칭(CNAME)|"
        vMSTXT &= "서비스(SRV)|"
        vMSTXT &= "호스트(A 또는 AAAA)"
        ' Must stay in the same order and count as the names above (24 each); e.g. index 10 is MX
        ' in both strings, so selecting the MX row shows the MX description.
        vSSTXT = "AFSDB(Andrew File System Database) 서버 레코드. AFS 볼륨 위치(셀 데이터베이스) 서버 또는 DCE(Distributed Computing Environment)에서 인증한 이름 서버 등의 표준 서버 하위 유형 중 하나의 위치를 나타냅니다. 또한 AFSDB 리소스 레코드 형식을 사용하는 다른 사용자 정의 서버 하위 유형을 지원합니다. (RFC 1183)|"
        vSSTXT &= "ATMA(ATM 주소) 레코드. DNS 도메인 이름을 ATM 주소에 매핑합니다.|"
        vSSTXT &= "DHCID 레코드. 이 RR은 DHCP 클라이언트 및 서버 간에 발생할 수 있는 FQDN(정규화된 도메인 이름) 충돌을 해결하는 데 사용합니다. |"
        vSSTXT &= "DNAME(도메인 별칭) 레코드. 이 영역에 사용된 다른 리소스 레코드 형식에 이미 지정한 이름에 대한 대체 또는 별칭 DNS 도메인 이름을 표시합니다.|"
        vSSTXT &= "HINFO(호스트 정보) 레코드. 특정 DNS 호스트 이름에 매핑하기 위한 CPU 및 운영 체제 유형에 대한 RFC-1700 예약된 문자열 값을 나타냅니다. 동일한 CPU와 OS 유형을 가진 컴퓨터 간에 통신을 할 때 특수 프로시저를 사용할 수 있는 응용 프로그램 프로토콜(예: FTP)에서 이 정보를 사용할 수 있습니다. (RFC 1035)|"
        vSSTXT &= "ISDN(Integrated Services Digital Network) 레코드. DNS 도메인 이름을 ISDN 전화 번호에 매핑합니다. 이 레코드와 함께 사용되는 ISDN 전화 번호는 CCITT E.163/E.164 국제 전화 번호 표준을 따릅니다. (RFC 1183)|"
        vSSTXT &= "MB(사서함) 레코드. 지정한 도메인 사서함 이름을 이 사서함을 호스팅하는 호스트에 매핑합니다. (RFC 1035)|"
        vSSTXT &= "MG(메일 그룹) 레코드. 현재 영역의 MB(사서함) 레코드로 각각 지정되어 있는 도메인 사서함을 이 레코드에서 이름으로 식별되는 도메인 메일 그룹의 구성원으로 추가합니다. (RFC 1035)|"
        vSSTXT &= "MINFO(사서함 정보) 또는 메일 목록 정보 레코드. 연결할 도메인 사서함 이름을 지정합니다. 이 연결은 이 레코드에 지정한 메일 목록 또는 사서함을 유지합니다. 또한 이 레코드에 지정한 메일 목록 또는 사서함과 연관된 오류 메시지를 수신하는 사서함도 지정합니다. (RFC 1035)|"
        vSSTXT &= "MR(이름이 바뀐 사서함) 레코드. 도메인 사서함의 이름을 영역의 기존 사서함이나 MB 형식의 레코드에 지정된 이름에서 올바른 새 이름으로 바꿉니다. MR 레코드는 다른 사서함으로 옮겨간 사용자에 대한 전달 항목으로 주로 사용됩니다. MR 레코드가 사용되면 추가 섹션 처리가 발생하지 않습니다. (RFC 1035)|"
        vSSTXT &= "MX(메일 교환기) 레코드. 지정한 DNS 도메인 이름용 메일 교환기로 사용되는 지정된 메일 교환 호스트에 메시지 라우팅을 제공합니다. 여러 메일 호스트가 지정되는 메시지 라우팅에서 호스트 우선 순위를 가리키기 위해 MX 레코드에서 16비트 정수를 사용합니다. 이 레코드 종류에 지정된 각 메일 교환 호스트에 대응하는 호스트 주소(A) 유형 레코드가 필요합니다. (RFC 1035)|"
        vSSTXT &= "NAPTR(Naming Authority Pointer) 레코드. 기존 문자열에 적용할 경우 새 도메인 레이블 또는 URI(Uniform Resource Identifier)가 만들어지도록 정규식에 기초한 다시 쓰기 규칙을 지정합니다. 리소스 레코드의 플래그 필드 값에 따라 최종 도메인 레이블 또는 URI는 이름 조회를 위임하기 위해 이후에 NAPTR(Naming Authority Pointer) 리소스 레코드를 쿼리하는 데 사용되거나 이 시스템이 사용되는 전체 프로세스의 출력(예: URI 확인을 위한 확인 서버, ENUM 형식 e.164 번호를 URI로 매핑하기 위한 서비스 URI))으로 사용될 수 있습니다.|"
        vSSTXT &= "PTR(포인터) 레코드. 도메인 네임스페이스에 있는 위치를 가리킵니다. PTR 레코드는 일반적으로 주소-이름 간 매핑의 역방향 조회를 수행하는 특별 도메인에서 사용됩니다. 각 레코드는 도메인 네임스페이스에 있는 일부 다른 위치를 가리키는 단순 데이터를 제공합니다(대개 정방향 조회 영역). PTR 레코드가 사용되면 추가 섹션 처리가 수반되거나 발생하지 않습니다. (RFC 1035)|"
        vSSTXT &= "RP(책임자) 레코드. 책임자의 도메인 사서함 이름을 지정하고 이 이름을 TXT(텍스트) 리소스 레코드가 존재하는 도메인 이름에 매핑합니다. RP 레코드가 DNS 쿼리에 사용되는 경우 RP 레코드 종류를 사용하여 매핑된 텍스트(TXT) 레코드 정보를 검색하기 위해 후속 쿼리가 필요할 수 있습니다. (RFC 1183)|"
        vSSTXT &= "RT(통과 경로) 레코드. 직접적인 WAN(Wide Area Network) 주소가 자체에 없는 내부 호스트에 중간 통과 경로 바인딩을 제공합니다. 이 레코드는 두 개의 필수 필드(각 중간 경로에 대한 기본 설정을 나타내는 16비트 정수 및 영역의 A, X25 또는 ISDN 레코드의 다른 곳에 나타나는 경우 통과 경로 호스트에 대한 DNS 도메인 이름)를 나타내기 위해 MX 레코드 종류와 같은 데이터 형식을 사용합니다. (RFC 1183)|"
        vSSTXT &= "암호화 SIG(서명) 레코드. 특정 종류, 클래스 및 이름의 리소스 레코드 집합을 인증하고 시간 간격 및 서명자의 DNS 도메인 이름에 바인딩합니다. 인증 및 바인딩은 암호화 기술 및 서명자의 개인 키를 사용하여 수행됩니다. 대개 서명자는 리소스 레코드를 처음 만든 영역의 소유자입니다.|"
        vSSTXT &= "TXT(텍스트) 레코드. 특정 DNS 도메인 이름과 연결된 설명 텍스트로 사용되는 문자열을 보관합니다. 이 레코드 종류를 가진 데이터로 사용되는 실제 설명 텍스트의 의미는 이 레코드가 있는 DNS 도메인에 종속적입니다. (RFC 1035)|"
        vSSTXT &= "WKS(잘 알려진 서비스) 레코드. 특정 IP 주소의 특정 프로토콜에서 지원하는 잘 알려진 TCP/IP 서비스에 대해 설명합니다. WKS 레코드는 TCP/IP 서버에 대한 TCP 및 UDP 사용 가능 정보를 제공합니다. 서버가 잘 알려진 서비스에 대해 TCP 및 UDP를 모두 지원하거나 서비스를 지원하는 여러 IP 주소를 가지고 있으면 여러 WKS 레코드가 사용됩니다. (RFC 1035)|"
        vSSTXT &= "X.25 (X25) 레코드. 원래 공개 X.25 네트워크에 있는 각 서비스 지점을 식별하는 데 사용되는 X.121 주소처럼 PSDN(공개 전환된 데이터 네트워크) 주소에 DNS 도메인 이름을 매핑합니다. (RFC 1183)|"
        vSSTXT &= "공개 키(KEY) 레코드. DNS 도메인 이름과 관련된 공개 키를 저장합니다. 이 공개 키는 영역이나 사용자 또는 호스트나 다른 End Entity의 소유일 수 있습니다. KEY 리소스 레코드는 SIG 리소스 레코드로 인증됩니다. 영역 수준 키가 KEY를 서명해야 합니다.|"
        vSSTXT &= "NXT(다음) 레코드. NXT 리소스 레코드는 영역의 모든 소유자 이름으로 체인을 만들어서 해당 영역에 이름이 존재하지 않음을 나타냅니다. 또한 기존 이름에 대해 존재하는 리소스 레코드 종류도 나타냅니다.|"
        vSSTXT &= "별칭 레코드. 이 영역에 사용된 다른 리소스 레코드 형식에 이미 지정한 이름에 대한 대체 또는 별칭 DNS 도메인 이름을 표시합니다. 이 레코드는 정식 이름(CNAME) 레코드 종류로도 알려져 있습니다. (RFC 1035)|"
        vSSTXT &= "서비스(SRV) 레코드. 관리자가 단일 DNS 도메인에 대해 여러 서버를 사용하고, TCP/IP 서비스를 한 호스트에서 관리와 함께 다른 호스트로 쉽게 이동하고, 일부 서비스 공급자 호스트를 서비스의 주 서버로 지정하고 다른 호스트를 백업 호스트로 지정할 수 있도록 합니다. SRV-type 쿼리를 사용하는 DNS 클라이언트가 특정 TCP/IP 서비스와 특정 DNS 도메인에 매핑된 프로토콜을 요청하고 사용할 수 있는 모든 서버의 이름을 받습니다. (RFC 2052)|"
        vSSTXT &= "호스트 주소(A 또는 AAAA) 레코드. DNS 도메인 이름을 32비트 IP 버전 4 주소(RFC 1035) 또는 128비트 IP 버전 6 주소(RFC 1886)에 매핑합니다. "

        ' The descriptions must be split before SelectedIndex is set below, because setting it
        ' fires the handler that reads vSS.
        vMS = Split(vMSTXT, "|")
        vSS = Split(vSSTXT, "|")
        ' The loop uses the name count only, so vSS needs at least as many elements or selecting a
        ' later row throws an index error.
        vMi = vMS.Length
        ' Clearing first means a repeated Load rebuilds the list instead of appending duplicates.
        lstRecord.Items.Clear()
        For vSi = 0 To vMi - 1
            lstRecord.Items.Add(vMS(vSi))
        Next
        ' Assigning index 0 raises SelectedIndexChanged, which fills txtHelp with the first
        ' description (AFSDB) before the form is shown.
        lstRecord.SelectedIndex = 0

    End Sub

    Private Sub lstRecord_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRecord.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, which would be out of range for vSS.
        If lstRecord.SelectedIndex < 0 Then Exit Sub
        ' The list row index doubles as the array index, relying on the alignment set up in Load.
        txtHelp.Text = vSS(lstRecord.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Closing is the only exit path; OK leaves the form open so more records can be added.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Without a selection there is nothing to dispatch.
        If lstRecord.SelectedIndex < 0 Then Exit Sub

        ' The chosen item's text is the dispatch key, so these names must match the strings added
        ' in Load character for character.
        Dim vSel As String = CStr(lstRecord.Items(lstRecord.SelectedIndex))

        ' Only four of the 24 listed types have an entry dialog; each opens modally with this form
        ' as owner and blocks until closed.
        Select Case vSel
            Case "호스트(A 또는 AAAA)"
                My.Forms.frmNewHost2.ShowDialog(Me)
            Case "별칭(CNAME)"
                My.Forms.frmNewCname.ShowDialog(Me)
            Case "HINFO(호스트정보)"
                My.Forms.frmNewHinfo.ShowDialog(Me)
            Case "MX(메일 교환기)"
                My.Forms.frmNewMX.ShowDialog(Me)
            ' Any other type shows a notice and exits early, so the cancel button keeps its
            ' caption.
            Case Else
                MsgBox("다른 레코드를 선택하세요.", MsgBoxStyle.Information, "DNS")
                Exit Sub
        End Select
        ' After any of the four dialogs returns, the cancel button's caption changes, even if the
        ' dialog was closed without adding a record.
        btnCancel.Text = "완료"
    End Sub
End Class
