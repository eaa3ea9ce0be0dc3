' QWORD 값 편집: frmEdit3 이 값의 종류(REG_QWORD)로 64비트를 다룬다.
Public Class frmEdit4
    Inherits frmEdit3
End Class
