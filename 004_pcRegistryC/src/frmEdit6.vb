' REG_EXPAND_SZ 및 그 밖의 값 편집: 문자열 편집(frmEdit1)과 같다.
Public Class frmEdit6
    Inherits frmEdit1
End Class
