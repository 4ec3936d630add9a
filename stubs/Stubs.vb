' Stand-ins for DevExpress's LayoutControl and the host program's data classes.
Namespace Global.DevExpress.XtraLayout
    Public Class LayoutControl : End Class
End Namespace

Namespace Global.myPractice.Data
    Public Class UOWBPA : End Class
    Public Class ClientHistory : End Class
    Public Class Client : End Class
    Public Class Consultation : End Class
End Namespace
