Imports System.Data.SqlClient
Imports belralia.componentkit
Imports belralia.globalkit

Namespace mctl.central.videosearch
Partial Public Class ucVideoSearch
    Inherits System.Windows.Forms.UserControl

End Class
End Namespace
