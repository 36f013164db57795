Imports System.Data.SqlClient
Imports System.IO.Compression
Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

End Class
