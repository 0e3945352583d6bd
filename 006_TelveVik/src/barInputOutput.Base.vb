Imports System.Data.SqlClient 'Imported System.Data.SqlClient namespace
Imports System.Drawing.Printing

Partial Public Class barInputOutput
    Inherits clsForm
End Class
