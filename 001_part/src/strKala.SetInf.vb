' Loads one Kala row, joined with its GorohK name, for the item under the grid's current row, and
' copies its columns into the form's controls and into the fMonth1 to fMonth12 fields. Tab
' switches set the visibility of pnlVahed2 and, in Show status, disable the form. details turns
' the picture box image and the chAct checkbox back into values stored in the class fields
' arrImage and log.
Imports Class_Library.Functions
Partial Public Class strKala
    Inherits clsForm

    Private Sub SetInf()
        ' Clearing comes first, so if no row is found and the method exits early, the form stays
        ' empty instead of showing the previous item.
        ClearForm()
        adKalaInf.SelectCommand.CommandText = "SELECT GorohK.GK_Name, Kala.*  FROM Kala INNER JOIN GorohK ON Kala.K_Goroh = GorohK.GK_Code Where K_Code = @K_Code"
        adKalaInf.SelectCommand.Parameters.Clear()
        ' The key is read from dvKala at the grid's current row number, so the view's row order
        ' must match the grid's rows.
        adKalaInf.SelectCommand.Parameters.AddWithValue("@K_Code", dvKala.Item(grdKala.CurrentCell.RowNumber)("K_Code"))
        ' The dataset is emptied before Fill, so Rows(0) is the row just fetched and not an older
        ' one.
        dsKalaInf.Clear()
        adKalaInf.Fill(dsKalaInf)
        With dsKalaInf.Tables(0)
            If .Rows.Count = 0 Then Exit Sub
            With .Rows(0)
                txtDarsad.Text = .Item("K_Darsad").ToString
                txtPorsant.Text = .Item("K_Porsant").ToString
                cmbGrp.Text = .Item("K_Goroh").ToString
                txtCode.Text = .Item("K_Code").ToString
                txtName.Text = .Item("K_Name").ToString
                txtMali.Text = .Item("K_Mali").ToString
                cmbVahed.Text = .Item("K_Vahed").ToString
                cmbVahed2.Text = .Item("K_VahedKoli").ToString
                txtZarib.Text = .Item("K_zarib").ToString
                cmbArz.Text = .Item("K_Arz").ToString
                txtArzMab.Text = .Item("K_ArzMab").ToString
                txtMin.Text = .Item("K_MinF").ToString
                txtMax.Text = .Item("K_MaxF").ToString
                txtVazn.Text = .Item("K_Vazn").ToString
                ' A DBNull value gives "" from ToString and maps to 0. IIf evaluates both branches
                ' before choosing, so a null column yields 0 and a value of 5 yields 5.
                fMonth1 = IIf(.Item("K_FMonth1").ToString = "", 0, .Item("K_FMonth1"))
                fMonth2 = IIf(.Item("K_FMonth2").ToString = "", 0, .Item("K_FMonth2"))
                fMonth3 = IIf(.Item("K_FMonth3").ToString = "", 0, .Item("K_FMonth3"))
                fMonth4 = IIf(.Item("K_FMonth4").ToString = "", 0, .Item("K_FMonth4"))
                fMonth5 = IIf(.Item("K_FMonth5").ToString = "", 0, .Item("K_FMonth5"))
                fMonth6 = IIf(.Item("K_FMonth6").ToString = "", 0, .Item("K_FMonth6"))
                fMonth7 = IIf(.Item("K_FMonth7").ToString = "", 0, .Item("K_FMonth7"))
                fMonth8 = IIf(.Item("K_FMonth8").ToString = "", 0, .Item("K_FMonth8"))
                fMonth9 = IIf(.Item("K_FMonth9").ToString = "", 0, .Item("K_FMonth9"))
                fMonth10 = IIf(.Item("K_FMonth10").ToString = "", 0, .Item("K_FMonth10"))
                fMonth11 = IIf(.Item("K_FMonth11").ToString = "", 0, .Item("K_FMonth11"))
                fMonth12 = IIf(.Item("K_FMonth12").ToString = "", 0, .Item("K_FMonth12"))

                txtBarcode.Text = .Item("K_Barcode").ToString
                BarCodeCtrl1.BarCode = txtBarcode.Text
                ' A null flag is skipped, which leaves the checkbox as ClearForm set it.
                If .Item("K_AvarezIs").ToString <> "" Then chkAvarez.Checked = .Item("K_AvarezIs")
                If .Item("K_MaliatIs").ToString <> "" Then chkMaliat.Checked = .Item("K_MaliatIs")
                txtAvarez.Text = .Item("K_Avarez").ToString
                txtMaliat.Text = .Item("K_Maliat").ToString
                ' The handler is called directly with Nothing arguments so that controls depending
                ' on chkMaliat follow the loaded value.
                chkMaliat_CheckedChanged(Nothing, Nothing)
                ' Null amounts leave the textbox cleared; other amounts are formatted through
                ' Float2Money.
                If Not .Item("K_ForoshM") Is DBNull.Value Then txtForoshM.Text = Float2Money(.Item("K_ForoshM"))
                If Not .Item("K_ForoshH") Is DBNull.Value Then txtForoshH.Text = Float2Money(.Item("K_ForoshH"))
                If Not .Item("K_Omde") Is DBNull.Value Then txtOmde.Text = Float2Money(.Item("K_Omde"))
                If Not .Item("K_ForoshN") Is DBNull.Value Then txtForoshN.Text = Float2Money(.Item("K_ForoshN"))
                If Not .Item("K_ForoshMd") Is DBNull.Value Then txtForoshMd.Text = Float2Money(.Item("K_ForoshMd"))
                If Not .Item("K_ForoshMsrf") Is DBNull.Value Then txtForoshMsrf.Text = Float2Money(.Item("K_ForoshMsrf"))
                txtNameL.Text = LTrim(.Item("K_NameL").ToString)
                ' The stored flag is inverted: a true K_Log leaves chAct unchecked. details
                ' reverses this mapping when it sets log.
                If Not .Item("K_Log") Is DBNull.Value Then chAct.Checked = Not (.Item("K_Log"))
                If Not .Item("K_IsBarcode") Is DBNull.Value Then chkBarcode.Checked = Not (.Item("K_IsBarcode"))
                txtFani.Text = LTrim(.Item("K_Fani").ToString)
                txtFani2.Text = LTrim(.Item("K_Fani2").ToString)
                txtSharh.Text = LTrim(.Item("K_Sharh").ToString)

                If Not .Item("K_Pic") Is DBNull.Value Then
                    txtPic.Image = SetPic(.Item("K_Pic"))
                    txtPic.SizeMode = PictureBoxSizeMode.StretchImage
                    txtPic.BorderStyle = BorderStyle.Fixed3D
                Else
                    txtPic.Image = Nothing
                End If
            End With
            ' The Leave handlers run only after a row has been loaded, so anything they derive
            ' from cmbArz and cmbGrp uses the loaded text.
            cmbArz_Leave(Nothing, Nothing)
            cmbGrp_Leave(Nothing, Nothing)
        End With
    End Sub

    Private Sub tabpage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabpage.SelectedIndexChanged
        If الماس.clsGeneralModule.KindVahed.K_Vahed = 2 Then
            pnlVahed2.Visible = True
        Else
            pnlVahed2.Visible = False
        End If

        If tabpage.SelectedIndex = 1 Then
            ' And does not short-circuit, so dsKala.Tables(0) must exist even when dvKala is
            ' empty.
            If status = Type.Show And dsKala.Tables(0).Rows.Count > 0 And dvKala.Count > 0 Then
                EnabledForm(False)
            ElseIf status = Type.New Then
            End If
        ElseIf tabpage.SelectedIndex = 0 Then
        End If
    End Sub

    Private Sub details()
        ms = New System.IO.MemoryStream
        ' When there is no image, nothing is written and arrImage becomes an empty array.
        If Not (txtPic.Image Is Nothing) Then
            txtPic.Image.Save(ms, txtPic.Image.RawFormat)
        End If
        arrImage = ms.ToArray
        ms.Close()
        ' A checked chAct gives 0 and an unchecked one gives 1, mirroring the inversion applied
        ' when the row is loaded.
        log = IIf(chAct.Checked, 0, 1)
    End Sub
End Class
