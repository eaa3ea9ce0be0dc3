''' <summary>
''' Holds values shared across forms, including pEdit, which picks the record dialog's mode, and two
''' functions that escape and unescape text as HTML entities.
''' </summary>
Module modName
    Public pQKey() As String
    Public pQValue() As String
    Public vdgView As Data.DataView
    Public pidx As Integer
    Public pName As String
    Public pTab As Integer
    Public pEdit As Integer

    Public Function TagCheck(ByVal strT As String) As String
        If strT = "" Then
            TagCheck = ""
        Else
            ' The ampersand must be replaced first. Otherwise the later entities would be escaped
            ' again, e.g. "<" would end as "&amp;lt;".
            strT = Replace(strT, "&", "&amp;")
            strT = Replace(strT, "'", "&#39;")
            strT = Replace(strT, ",", "&#44;")
            strT = Replace(strT, """", "&#34;")
            ' Script tags are stripped before < and > are escaped, because afterwards they would
            ' no longer match.
            strT = Replace(strT, "<script>", "")
            strT = Replace(strT, "</script>", "")
            strT = Replace(strT, "<", "&lt;")
            strT = Replace(strT, ">", "&gt;")

            TagCheck = strT
        End If
    End Function


    Public Function DeTagCheck(ByVal strT As String) As String
        If strT = "" Then
            DeTagCheck = ""
        Else
            strT = Replace(strT, "&#39;", "'")
            strT = Replace(strT, "&#44;", ",")
            ' "&#46;" is also turned back into ".", though TagCheck never produces it.
            strT = Replace(strT, "&#46;", ".")
            strT = Replace(strT, "&#34;", """")
            strT = Replace(strT, "&lt;", "<")
            strT = Replace(strT, "&gt;", ">")
            ' "&amp;" is decoded last so that "&amp;lt;" yields "&lt;" rather than "<", which
            ' keeps this the inverse of TagCheck's escaping.
            strT = Replace(strT, "&amp;", "&")
            DeTagCheck = strT
        End If
    End Function

End Module
