' A device's properties dialog, one name per device kind that frmMain.subProperticeOpen routes to:
' each shows the selected device as frmPropA does.
Public Class frmPropB1 : Inherits frmPropA : End Class
Public Class frmPropB2 : Inherits frmPropA : End Class
Public Class frmPropB2a : Inherits frmPropA : End Class
Public Class frmPropB3 : Inherits frmPropA : End Class
Public Class frmPropB4 : Inherits frmPropA : End Class
Public Class frmPropB5 : Inherits frmPropA : End Class
Public Class frmPropB6 : Inherits frmPropA : End Class
Public Class frmPropB8 : Inherits frmPropA : End Class
Public Class frmPropB8a : Inherits frmPropA : End Class
Public Class frmPropB12 : Inherits frmPropA : End Class
Public Class frmPropB13 : Inherits frmPropA : End Class
Public Class frmPropB13a : Inherits frmPropA : End Class
Public Class frmPropB15 : Inherits frmPropA : End Class
Public Class frmPropB16 : Inherits frmPropA : End Class
