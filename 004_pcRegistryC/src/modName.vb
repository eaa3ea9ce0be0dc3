' The registry editor's own globals; VB joins this part with 002's Module modName.
Partial Module modName
    Public pRow As Integer              ' 수정할 값의 lvEx 위치
    Public pFindText As String = ""     ' 찾을 내용
    Public pFOption(3) As Integer       ' 찾기 대상: 0 키, 1 값, 2 데이터, 3 전체 문자열만 일치 (1 = 선택)
End Module
