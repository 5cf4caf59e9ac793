Imports Janus.Windows.GridEX
Imports System.Data.SqlClient
Imports AutoUpdate

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

End Class
