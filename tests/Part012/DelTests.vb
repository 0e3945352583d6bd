Imports System.Data.SqlClient

''' <summary>J1223: sysDel purges the chosen data of the open year after two confirmations, all or nothing.</summary>
Public Class DelTests
    Inherits Part012Test

    ''' <summary>
    ''' Database name of the test year; Purge points the form at it and Seed writes into it, so the
    ''' session's own year data is left as it is.
    ''' </summary>
    Private Const Target As String = "FentedorACC14041"

    ''' <summary>Runs the form on year 1404 (a year made for the tests), then goes back to the session's year.</summary>
    Private Shared Sub Purge(ByVal ParamArray boxes() As String)
        UI.Run(Sub()
                   ' The session's connection is kept so the Finally block can put DBYear back
                   ' even if opening or clicking throws; without that, later tests would run on
                   ' Target.
                   Dim year As SqlConnection = الماس.clsGeneralModule.DBYear
                   ' The connection string is ConnString with the database name appended to it.
                   Dim other As New SqlConnection(الماس.clsGeneralModule.ConnString & Target)
                   other.Open()
                   الماس.clsGeneralModule.DBYear = other
                   ' The Try starts right after the swap, so the restore of DBYear and the Close
                   ' of the extra connection both run once the form could have used Target.
                   Try
                       Dim f As Form = Open(Menu("sysDel"))
                       ' Each name is a check box or radio button on the form, and Check throws if
                       ' it is missing; all boxes are ticked before btnOK, so one click purges the
                       ' whole selection.
                       For Each b As String In boxes
                           Check(f, b, True)
                       Next
                       Click(f, "btnOK")
                       f.Close()
                   Finally
                       الماس.clsGeneralModule.DBYear = year
                       other.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>Makes year 1404 if it is missing, then runs sql in it.</summary>
    Private Shared Sub Seed(ByVal sql As String)
        ' A count of 0 means the database does not exist yet, so sys_CreateDB runs only on the
        ' first call; later calls just run sql.
        If CInt(Db.Scalar("FentedorMain", "Select Count(*) From master..sysdatabases Where name = @p0", Target)) = 0 Then
            Db.Execute("FentedorMain", "Exec sys_CreateDB @p0", Target)
        End If
        Db.Execute(Target, sql)
    End Sub

    <Fact>
    Public Sub ChequesAndInstalmentsArePurgedAndAPurgeThatBreaksAReferenceIsUndone()
        ' One Moshtari with one Ghest row and two [Check] rows, with C_Kind 1 and 6, are seeded;
        ' the deletes first clear what an earlier run left.
        Seed("Delete From Ghest; Delete From [Check]; Delete From Moshtari Where M_Code = 940001; " & _
                   "Insert Into Moshtari (M_Code, M_Name) Values (940001, N'شخص حذف'); " & _
                   "Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab) Values (940001, 1, '1404/02/01', 100); " & _
                   "Insert Into [Check] (C_Check, C_Mab, C_Kind) Values (9401, 100, 1); Insert Into [Check] (C_Check, C_Mab, C_Kind) Values (9402, 200, 6)")
        ' persons with instalments: nothing is deleted
        Purge("chCheck", "chPrsn")
        ' Both [Check] rows survive: purging Moshtari 940001 breaks on its Ghest row, and the
        ' cheques chosen in the same run are rolled back with it.
        Assert.Equal(2, CInt(Db.Scalar(Target, "Select Count(*) From [Check]")))
        Assert.Equal(1, CInt(Db.Scalar(Target, "Select Count(*) From Moshtari Where M_Code = 940001")))
        ' Reset, so that Dialogs.Last below can only be a message raised by the second purge.
        Dialogs.Reset()
        Purge("chCheck", "chGhest")
        Assert.Equal(". اطلاعات انتخاب شده حذف گردید ", Dialogs.Last)
        Assert.Equal(0, CInt(Db.Scalar(Target, "Select Count(*) From [Check]")))
        Assert.Equal(0, CInt(Db.Scalar(Target, "Select Count(*) From Ghest")))
        ' The Moshtari row stays because chPrsn is not ticked this time, while Ghest and [Check]
        ' are emptied.
        Assert.Equal(1, CInt(Db.Scalar(Target, "Select Count(*) From Moshtari Where M_Code = 940001")))
    End Sub

    <Fact>
    Public Sub ProduceMarketLoadsArePurgedWithTheGoodsTheyPointTo()
        ' One Bar1 row points at Anbar 94, Moshtari 940001 and Kala 940001; each of these rows is
        ' deleted first, so a rerun starts from the same data.
        Seed("Delete From Bar1; Delete From Kala Where K_Code = 940001; Delete From GorohK Where GK_Code = 94; " & _
                   "Delete From Anbar Where A_Code = 94; Delete From Ghest; Delete From Moshtari Where M_Code = 940001; " & _
                   "Insert Into Moshtari (M_Code, M_Name) Values (940001, N'فروشنده حذف'); " & _
                   "Insert Into Anbar (A_Code, A_Name) Values (94, N'انبار حذف'); Insert Into GorohK (GK_Code, GK_Name) Values (94, N'گروه حذف'); " & _
                   "Insert Into Kala (K_Code, K_Goroh, K_Name) Values (940001, 94, N'کالای حذف'); " & _
                   "Insert Into Bar1 (B_No, B_Date, B_Anbar, B_Prsn, B_Kala) Values (1, '1404/02/01', 94, 940001, 940001)")
        Dialogs.Reset()
        Purge("chMidanbar", "chKala")
        Assert.Equal(". اطلاعات انتخاب شده حذف گردید ", Dialogs.Last)
        Assert.Equal(0, CInt(Db.Scalar(Target, "Select Count(*) From Bar1")))
        ' Kala 940001 is gone in the same purge as the Bar1 row that points at it, because
        ' chMidanbar and chKala are both ticked.
        Assert.Equal(0, CInt(Db.Scalar(Target, "Select Count(*) From Kala Where K_Code = 940001")))
    End Sub

End Class
