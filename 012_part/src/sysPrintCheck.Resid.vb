' Prints a check receipt through a Crystal report and lets the user pick the font used on the
' print panel. SetPrintResid copies the form's rc values and the check number into named report
' parameters and opens the report in a viewer window. It then ends the report-loading state
' tracked by indxRpt, on success and on error alike. The font handler keeps fontName, fontSize and
' fontStyle as shared form state and applies them to the panel's controls.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Class_Library.Functions
Imports System.Threading

Partial Public Class sysPrintCheck
    Inherits System.Windows.Forms.Form

    Private Sub SetPrintResid()
        Try
            Dim rpt As New rptSysResidCheck
            ' One ParameterValues and one discrete value are reused for every parameter. Clearing
            ' after each ApplyCurrentValues call leaves the collection holding only the next
            ' single value.
            Dim pVal As New ParameterValues
            Dim disVal As New ParameterDiscreteValue
            Dim newFrm As الماس.sysViewReport
            disVal.Value = rcDate
            pVal.Add(disVal)
            rpt.DataDefinition.ParameterFields("pvDateNum").ApplyCurrentValues(pVal)
            pVal.Clear()
            disVal.Value = rcMab
            pVal.Add(disVal)
            rpt.DataDefinition.ParameterFields("pvMab").ApplyCurrentValues(pVal)
            pVal.Clear()
            disVal.Value = rcBabat
            pVal.Add(disVal)
            rpt.DataDefinition.ParameterFields("pvbabat").ApplyCurrentValues(pVal)
            pVal.Clear()
            disVal.Value = rcBank
            pVal.Add(disVal)
            rpt.DataDefinition.ParameterFields("pvbank").ApplyCurrentValues(pVal)
            pVal.Clear()
            ' The amount-in-words parameter is filled only when rcMab has text. An empty amount
            ' gives an empty string instead of being converted.
            If rcMab <> "" Then
                disVal.Value = Num2Str(CStr(Money2Int(rcMab)))
            Else
                disVal.Value = ""
            End If
            pVal.Add(disVal)
            rpt.DataDefinition.ParameterFields("pvStrMab").ApplyCurrentValues(pVal)
            pVal.Clear()
            disVal.Value = txtCheck.Text
            pVal.Add(disVal)
            rpt.DataDefinition.ParameterFields("NoCheck").ApplyCurrentValues(pVal)
            pVal.Clear()
            disVal.Value = rcHsb
            pVal.Add(disVal)
            rpt.DataDefinition.ParameterFields("NoHsb").ApplyCurrentValues(pVal)
            pVal.Clear()
            newFrm = New الماس.sysViewReport("")
            newFrm.CrView.ReportSource = rpt
            newFrm.Text = "رسيد چك"
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            newFrm.Show()
            newFrm = Nothing
        Catch ex As Exception
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        ' Runs after both paths and releases the newThread reference.
        newThread = Nothing
    End Sub

    Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click
        FontDialog1.Font = New Font(fontName, fontSize, fontStyle)
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            fontName = FontDialog1.Font.Name
            fontSize = FontDialog1.Font.Size
            fontStyle = FontDialog1.Font.Style
            txtFont.Text = fontName & ";" & Str(fontSize) & "; " & fontStyle.ToString
            Dim newControl As Object
            For Each newControl In pnlPrint.Controls
                ' Every control in pnlPrint except lblEng receives the chosen font.
                If newControl.Name.ToString <> "lblEng" Then
                    newControl.font = New System.Drawing.Font(fontName, fontSize, fontStyle)
                End If
            Next
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtDate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDate.Load

    End Sub
End Class
