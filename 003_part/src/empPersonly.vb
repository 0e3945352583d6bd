' Declares the Windows Forms designer fields of the empPersonly form, a clsForm subclass, holding
' its page name, component container, a data-binding manager and a few private values.
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports Component_Library
Imports الماس

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class empPersonly
    Inherits clsForm

    Public pageName As tpName

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer




    ''' <summary>
    ''' A CurrencyManager tracks the current position in a data-bound list for controls bound to it.
    ''' </summary>
    Private cmP As CurrencyManager
    Private i As Int32
    Private ws As Boolean

    Private lastCodeK As String
    Private LastCodeM As String


End Class
