Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Partial Public Class SysRptDetails
    Inherits System.Windows.Forms.Form

End Class
