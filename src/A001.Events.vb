' Event handlers for an asset entry form. Clicking a grid row either copies that row into the
' input boxes, or, when the row belongs to another department, switches the department lookup and
' reloads the grid and detail first. Leaving the first-use date or life box recomputes the expiry
' date, and leaving the life box also recomputes the yearly rate. Leaving the employee or location
' lookup fetches the matching name through the shared Sqlconn, which each handler opens and closes
' itself. The save, delete and clear buttons run their action and then rebind the asset group,
' department, employee and location lookups.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class A001
    Inherits System.Windows.Forms.Form

    ' NAME: VBASSET
    ' AUDIT CODE: A001
    ' SUBSYSTEM :  ASSET
    ' VERSION : 1

    Private Sub BandedGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BandedGridView1.Click
        ' Clicks only act when the grid has focus and its Tag is neither LOADING nor FINDING, so
        ' clicks during those phases leave the inputs untouched.
        If GridControl1.IsFocused = True And GridControl1.Tag <> "LOADING" And GridControl1.Tag <> "FINDING" Then
            If DataTable1.Rows.Count > 0 Then
                ' A department mismatch is handled by setting LueDepartCode, then LoadTable, then
                ' LoadDetail. The asset code is read before LoadTable so it comes from the row
                ' that was clicked.
                If LueDepartCode.EditValue <> BandedGridView1.GetFocusedRowCellValue("DEPARTMENT_ID").ToString Then
                    ' Case: เปลี่ยนแผนก
                    Dim AssetCode As String = BandedGridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                    LueDepartCode.EditValue = BandedGridView1.GetFocusedRowCellValue("DEPARTMENT_ID").ToString
                    LoadTable()
                    LoadDetail(AssetCode)
                Else
                    ClearInputBox()
                    TbxDesc.Text = ""
                    ' Case: คลิกเลือกแถว
                    TbxAssetCode.Text = BandedGridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                    TbxACCode.Text = BandedGridView1.GetFocusedRowCellValue("AC_CODE").ToString
                    TbxPurchaseCode.Text = BandedGridView1.GetFocusedRowCellValue("PURCHASE_CODE").ToString
                    TbxDesc.Text = BandedGridView1.GetFocusedRowCellValue("DESCRIPTION").ToString
                    TbxModel.Text = BandedGridView1.GetFocusedRowCellValue("MODEL").ToString
                    TbxQty.Text = BandedGridView1.GetFocusedRowCellValue("QTY").ToString
                    TbxPrice.Text = BandedGridView1.GetFocusedRowCellValue("PRICE").ToString
                    TbxREF.Text = BandedGridView1.GetFocusedRowCellValue("REF").ToString
                    TbxBuyDate.Text = BandedGridView1.GetFocusedRowCellValue("BUY_DATE").ToString
                    TbxFirstUseDate.Text = BandedGridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
                    TbxLife.Text = BandedGridView1.GetFocusedRowCellValue("LIFE").ToString
                    TbxRATE.Text = BandedGridView1.GetFocusedRowCellValue("RATE").ToString
                    TbxExpireDate.Text = BandedGridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
                    TbxEndDate.Text = BandedGridView1.GetFocusedRowCellValue("END_DATE").ToString
                    TbxRemark.Text = BandedGridView1.GetFocusedRowCellValue("REMARK").ToString
                    LueLocationID.EditValue = BandedGridView1.GetFocusedRowCellValue("LOCATION_ID").ToString
                    TbxLocation.Text = BandedGridView1.GetFocusedRowCellValue("LOCATION").ToString
                    ' Both flags are stored as "*" when set, and any other value unticks the box.
                    CbxIsReportDisplay.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
                    CbxDestroyed.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("DESTROY_FLAG").ToString = "*", True, False)
                    tbxDestroyNo.Text = BandedGridView1.GetFocusedRowCellValue("DESTROY_NO").ToString
                    ' The image is loaded by the asset code that was just written into
                    ' TbxAssetCode.
                    LoadImage(TbxAssetCode.Text)
                    LueEmpCode.EditValue = BandedGridView1.GetFocusedRowCellValue("EMP_CODE").ToString
                    TbxEmpName.Text = BandedGridView1.GetFocusedRowCellValue("EMP_NAME").ToString
                End If
                ' This runs in both branches and reads ASSET_GROUP from whichever row has focus at
                ' this point.
                LoadLastAssetNoFromTable(BandedGridView1.GetFocusedRowCellValue("ASSET_GROUP").ToString)
            End If
        End If
    End Sub

    Private Sub TbxFirstUseDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxFirstUseDate.Leave
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" Then
            Dim tmpDate As Date
            Dim tmpDate2 As Date

            Try
                ' The text goes through ThDate2DBDate and is parsed with en-US rules. An
                ' unparsable date leaves the expiry box as it was.
                tmpDate = DateTime.Parse(ThDate2DBDate(TbxFirstUseDate.Text), New CultureInfo("en-us"))
            Catch ex As FormatException
                Exit Sub
            End Try
            ' Expiry is the day before the life-th anniversary. For example, a start of 1 Jan 2020
            ' with life 5 gives 31 Dec 2019 and then 31 Dec 2024.
            tmpDate2 = tmpDate.AddDays(-1)
            tmpDate2 = tmpDate2.AddYears(Val(TbxLife.Text))

            TbxExpireDate.Text = tmpDate2.ToString("dd/MM/yyyy", New CultureInfo("en-us"))
        End If
    End Sub

    Private Sub TbxLife_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLife.Leave
        ' A blank, zero or non-numeric life becomes 1. This keeps the division below from using
        ' zero.
        If Val(TbxLife.Text) = 0 Then
            TbxLife.Text = "1"
        End If
        Dim tmpDate As Date
        ' TryParse is used here so that a bad date only skips the expiry update, and the rate is
        ' still recomputed.
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" AndAlso DateTime.TryParse(ThDate2DBDate(TbxFirstUseDate.Text), New CultureInfo("en-us"), DateTimeStyles.None, tmpDate) Then
            Dim tmpDate2 As Date

            tmpDate2 = tmpDate.AddDays(-1)
            tmpDate2 = tmpDate2.AddYears(Val(TbxLife.Text))

            TbxExpireDate.Text = tmpDate2.ToString("dd/MM/yyyy", New CultureInfo("en-us"))
        End If
        If TbxLife.Text <> "" Then
            ' The rate is 100 divided by life, in N format. A life of 5 gives 20.00 and a life of
            ' 3 gives 33.33.
            TbxRATE.Text = Val(100 / Val(TbxLife.Text)).ToString("N")
        Else
            TbxRATE.Text = ""
        End If
    End Sub

    Private Sub LueEmpCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueEmpCode.Leave
        ' An empty code clears the name and skips the query. A code with no match leaves the
        ' previous name in place.
        If LueEmpCode.Text = "" Then
            TbxEmpName.Text = ""
            Exit Sub
        End If
        Try
            ' Sqlconn is shared across handlers. It is closed in Finally so the next handler can
            ' open it again, and any error is shown in a message box.
            Sqlconn.Open()
            Dim Command As SqlCommand = Sqlconn.CreateCommand
            Command.CommandText = " SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE PCODE = @PCODE "
            Command.Parameters.AddWithValue("@PCODE", LueEmpCode.Text)
            Dim Reader As SqlDataReader = Command.ExecuteReader
            If Reader.Read Then
                TbxEmpName.Text = Reader("PNAME").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    Private Sub LueLocationID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueLocationID.Leave
        ' Same pattern as the employee lookup: empty clears the location name, and a code with no
        ' match keeps the old one.
        If LueLocationID.Text = "" Then
            TbxLocation.Text = ""
            Exit Sub
        End If
        Try
            Sqlconn.Open()
            Dim Command As SqlCommand = Sqlconn.CreateCommand
            Command.CommandText = " select LOCATION_ID, LOCATION_NAME from AS_ASSET_LOCATION where LOCATION_ID = @LOCATION_ID "
            Command.Parameters.AddWithValue("@LOCATION_ID", LueLocationID.Text)

            Dim Reader As SqlDataReader = Command.ExecuteReader
            If Reader.Read Then
                TbxLocation.Text = Reader("LOCATION_NAME").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is saved unless ValidateSave passes. After saving, the four lookup lists are
        ' bound again.
        If ValidateSave() Then
            SaveAsset()
            BindAssetGroup()
            BindDepartment()
            BindEmployee()
            BindLocation()
        End If
    End Sub

    Private Sub TbxEmpName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxEmpName.KeyDown
        ' Enter in the employee name box saves the same way as BtnSave, but it does not rebind the
        ' lookup lists.
        If e.KeyCode = Keys.Enter Then
            If ValidateSave() Then
                SaveAsset()
            End If
        End If
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' The dialog asks the user to confirm the delete, and only OK goes on to DeleteAsset and
        ' the rebinds.
        If MessageBox.Show("ต้องการลบข้อมูลนี้ใช่หรือไม่?", "ยืนยันการลบข้อมูล", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
            DeleteAsset()
            BindAssetGroup()
            BindDepartment()
            BindEmployee()
            BindLocation()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' ClearControl resets the form, and then the lookup lists are bound again.
        ClearControl()
        BindAssetGroup()
        BindDepartment()
        BindEmployee()
        BindLocation()
    End Sub

    Private Sub BtnLoadRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadRef.Click
        ' Only reloads the four lookup lists and leaves the inputs and the grid unchanged.
        BindAssetGroup()
        BindDepartment()
        BindEmployee()
        BindLocation()
    End Sub

End Class
