Imports System.Data.SqlClient

''' <summary>
''' پایه فرم های نمایش یک سند (فاکتور، سند حسابداری، برگه های نقد و بانک) که از بخش های دیگر
''' با شماره سند باز می شوند: سرآیند سند بالا و اقلام آن در جدول.
''' </summary>
Public Class clsDocView
    Inherits clsForm

    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents grdITM As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' LoadDocument replaces both tables with new instances on each call rather than refilling
    ''' these ones.
    ''' </summary>
    Protected dtHeader As New DataTable
    Protected dtITM As New DataTable

    Public Sub New()
        MyBase.New()
        Me.lblHeader = New System.Windows.Forms.Label
        Me.grdITM = New System.Windows.Forms.DataGridView
        Me.SuspendLayout()
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader.Height = 64
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New System.Windows.Forms.Padding(8)
        Me.lblHeader.BackColor = System.Drawing.Color.AliceBlue
        Me.grdITM.AllowUserToAddRows = False
        Me.grdITM.AllowUserToDeleteRows = False
        Me.grdITM.BackgroundColor = System.Drawing.Color.White
        Me.grdITM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdITM.Name = "grdITM"
        Me.grdITM.ReadOnly = True
        Me.grdITM.RowHeadersVisible = False
        Me.grdITM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ClientSize = New System.Drawing.Size(760, 480)
        ' The grid is added before the label so that the label takes the top edge during docking
        ' and the grid fills only the space left. Reversing the order would let the grid extend
        ' underneath the label.
        Me.Controls.Add(Me.grdITM)
        Me.Controls.Add(Me.lblHeader)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        ' KeyPreview lets the form's KeyDown handler see Escape even while the grid has focus.
        Me.KeyPreview = True
        ' This goes through the property setter, so the main toolbar is refreshed at this point.
        Me.btnPrintEnabled = False
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' سرآیند (یک سطر) و اقلام سند را با یک پارامتر می خواند.
    ''' </summary>
    Protected Sub LoadDocument(ByVal sqlHeader As String, ByVal sqlITM As String, ByVal ParamArray Params() As Object)
        ' Both queries get the same parameter list, so every name that either SQL statement uses
        ' must appear in it.
        dtHeader = Query(sqlHeader, Params)
        dtITM = Query(sqlITM, Params)
        grdITM.DataSource = dtITM
        Dim s As New System.Text.StringBuilder
        ' An unknown number leaves the grid with no rows and shows the not-found text in the
        ' header.
        If dtHeader.Rows.Count = 0 Then
            s.Append("!سند یافت نشد")
        Else
            For Each c As DataColumn In dtHeader.Columns
                ' Each header column becomes "name: value" followed by four spaces. For example, a
                ' row with A=12 and B=7 gives "A: 12    B: 7    ".
                s.Append(c.ColumnName).Append(": ").Append(dtHeader.Rows(0)(c).ToString.Trim).Append("    ")
            Next
        End If
        lblHeader.Text = s.ToString
    End Sub

    Private Shared Function Query(ByVal sql As String, ByVal Params() As Object) As DataTable
        ' The query runs on the shared DBYear connection. Fill opens a closed connection just for
        ' the call and leaves an already open one open.
        Dim da As New SqlDataAdapter(sql, DBYear)
        ' Params alternates name and value. With ("@No", 5, "@Kind", 1) the loop runs for i=0 and
        ' i=2. A trailing name with no value is skipped, and an empty array adds nothing.
        For i As Integer = 0 To Params.Length - 2 Step 2
            da.SelectCommand.Parameters.AddWithValue(Params(i), Params(i + 1))
        Next
        Dim dt As New DataTable
        da.Fill(dt)
        Return dt
    End Function

    Private Sub clsDocView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

End Class
