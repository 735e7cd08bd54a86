' Handles the screen where an asset is recorded as destroyed or sold: it fills a grid and the
' detail boxes, keeps them in step with the department, asset group and asset type choices, and
' sends the save to a stored procedure. The destroy and sold buttons each run ValidateSave first,
' then call their save method. After a save succeeds, each save method reloads the grid, focuses
' the saved row and either advances the asset code or selects part of it, depending on CbxOption3.
' Grid clicks and leaving the code box fill the detail boxes, and leaving the first use date or
' life boxes recomputes the expire date and rate. FormMode picks the window title and header, and
' which main menu item is re-enabled on close.
Imports System.Data.SqlClient

Partial Public Class AS004
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks only that the asset code and end date are not empty, in that order; the first empty
    ''' box gets a message and focus, and False is returned. Text made only of spaces passes,
    ''' because nothing is trimmed here.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxAssetCode.Text = "" Then
            MsgBox("กรุณาระบุ รหัสทรัพย์สิน")
            TbxAssetCode.Focus()
            Return False
        End If

        If TbxEndDate.Text = "" Then
            MsgBox("กรุณาระบุ วันที่ขาย/ทำลาย")
            TbxEndDate.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub SaveDestroyAsset()
        ' Set to True only after the procedure ran and the success message was shown, so the
        ' reload and refocus below run only for a save that did not throw.
        Dim IsComplete As Boolean = False

        ' The connection is opened inside Try and closed in Finally, so it is closed whether the
        ' procedure succeeds or throws; any error is only shown in a message box.
        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[AS_AS004_DESTROY]"
            cmd.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text)
            cmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            ' The typed end date goes through ThDate2DBDate before ParamText, so the procedure
            ' gets the converted date form rather than the text as typed.
            cmd.Parameters.AddWithValue("@END_DATE", ParamText(ThDate2DBDate(TbxEndDate.Text)))
            cmd.Parameters.AddWithValue("@DESTROY_NO", ParamText(tbxDestroyNo.Text))
            cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อย")

            IsComplete = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try

        ' These steps sit outside the Try, so an error in LoadTable or the grid search is not
        ' caught by this handler.
        If IsComplete Then
            LoadTable()
            ' Looks up the saved code, trimmed, in the freshly loaded grid; the focused row moves
            ' only when the result is not -999999.
            Dim iRow As Integer = FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", TbxAssetCode.Text.Trim)
            If iRow <> -999999 Then
                BandedGridView1.FocusedRowHandle = iRow
            End If
            TbxAssetCode.Focus()

            If CbxOption3.Checked Then
                IncreaseAssetCode()
            Else
                ' Without auto-increment, characters 10 to 14 of the code are selected so that
                ' part can be typed over for the next asset.
                TbxAssetCode.Select(10, 5)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as SaveDestroyAsset, including the success flag, reload, refocus and
    ''' code handling, but calls AS_AS004_SOLD with the same five parameters.
    ''' </summary>
    Private Sub SaveSoldAsset()
        Dim IsComplete As Boolean = False

        Try
            Sqlconn.Open()
            Dim cmd As SqlCommand = Sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[AS_AS004_SOLD]"
            cmd.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text)
            cmd.Parameters.AddWithValue("@ASSET_TYPE", CboAssetType1.AssetType)
            cmd.Parameters.AddWithValue("@END_DATE", ParamText(ThDate2DBDate(TbxEndDate.Text)))
            cmd.Parameters.AddWithValue("@DESTROY_NO", ParamText(tbxDestroyNo.Text))
            cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อย")

            IsComplete = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try

        If IsComplete Then
            LoadTable()
            Dim iRow As Integer = FindGridRow(GridControl1, BandedGridView1, "ASSET_CODE", TbxAssetCode.Text.Trim)
            If iRow <> -999999 Then
                BandedGridView1.FocusedRowHandle = iRow
            End If
            TbxAssetCode.Focus()

            If CbxOption3.Checked Then
                IncreaseAssetCode()
            Else
                TbxAssetCode.Select(10, 5)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-enables the main menu item that matches FormMode; for any other mode no item is touched.
    ''' </summary>
    Private Sub AS004_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If FormMode = "AS004" Then
            My.Forms.MainMenu.mnuAS004.Enabled = True
        ElseIf FormMode = "AS005" Then
            My.Forms.MainMenu.mnuAS005.Enabled = True
        End If
    End Sub

    Private Sub AS004_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The asset type control is initialised before ClearControl and the binds, which read from
        ' it.
        CboAssetType1.InitControl()

        If FormMode = "AS004" Then
            Me.Text = "AS004"
            LblHeader.Text = "[AS004]  Destroy/Sold Fixed Asset Manager"
        ElseIf FormMode = "AS005" Then
            Me.Text = "AS005"
            LblHeader.Text = "[AS005]  Destroy/Sold Consumable Manager"
        End If

        ClearControl()

        ' Users whose account flag is not "*" and whose group is not "50" are locked to their own
        ' department: the lookup is set to UserDEP and made read-only before the grid first loads.
        If LoginAccountFlag <> "*" Then
            If LoginUserGroup <> "50" Then
                LueDepartCode.EditValue = UserDEP
                LueDepartCode.Properties.ReadOnly = True
            End If
        End If

        ' Mask, groups, departments and employees are bound before LoadTable, which fills the grid
        ' once the lookups are set.
        SetAssetCodeMask()
        BindAssetGroup()
        BindDepartment()
        BindEmployee()
        LoadTable()
    End Sub

    ''' <summary>
    ''' Changing the asset type clears the screen and rebinds the groups before reloading, since the
    ''' group list depends on the type.
    ''' </summary>
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        ClearControl()
        BindAssetGroup()
        LoadTable()
    End Sub

    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        ClearInputBox()
        SetAssetCodeMask()
        LoadAssetGroupImage()
        LoadTable()

        ' With CbxOption4 checked, a new group at once gets the next asset code.
        If CbxOption4.Checked Then
            IncreaseAssetCode()
        End If
    End Sub

    Private Sub LueDepartCode_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged
        ' Reacts only while the lookup has focus, so EditValue assignments made from the grid
        ' click or the code box do not clear the input boxes or the image.
        If LueDepartCode.Focused Then
            ClearInputBox()
            ImgAsset.Image = Nothing
            LoadTable()
        End If
    End Sub

    Private Sub TbxAssetCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxAssetCode.Leave
        If TbxAssetCode.Text.Trim <> "" Then
            ' The department is taken from the asset code first, so LoadTable lists that
            ' department before LoadDetail fills in the asset.
            LueDepartCode.EditValue = GetDepartment(TbxAssetCode.Text.Trim)
            LoadTable()
            LoadDetail(TbxAssetCode.Text.Trim)
        End If
    End Sub

    Private Sub TbxAssetCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxAssetCode.KeyDown
        ' With CbxOption5 checked, Ctrl+Right jumps from the code box straight to the employee
        ' name.
        If CbxOption5.Checked AndAlso (e.Control And e.KeyCode = Keys.Right) Then
            TbxEmpName.Focus()
        End If
    End Sub

    Private Sub BandedGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BandedGridView1.Click
        ' Clicks are ignored while the grid Tag is "LOADING" or "FINDING", so selection changes
        ' made while loading or searching do not refill the boxes.
        If GridControl1.IsFocused And GridControl1.Tag <> "LOADING" And GridControl1.Tag <> "FINDING" Then
            If DataTable1.Rows.Count > 0 Then
                ' When the clicked row is in another department, the lookup is switched and the
                ' grid reloaded for it, and LoadDetail shows the asset; the code is read before
                ' the reload because the reload changes the focused row.
                If LueDepartCode.EditValue <> BandedGridView1.GetFocusedRowCellValue("DEPARTMENT_ID").ToString Then
                    Dim SelectedAssetCode As String = BandedGridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                    LueDepartCode.EditValue = BandedGridView1.GetFocusedRowCellValue("DEPARTMENT_ID").ToString
                    LoadTable()
                    LoadDetail(SelectedAssetCode)
                    Exit Sub
                End If

                ClearInputBox()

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
                ' The flag columns hold "*" for set; any other value, empty included, leaves the
                ' box unchecked.
                CbxIsReportDisplay.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("DESTROY_FLAG").ToString = "*", True, False)
                CbxSold.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("SOLD_FLAG").ToString = "*", True, False)
                tbxDestroyNo.Text = BandedGridView1.GetFocusedRowCellValue("DESTROY_NO").ToString
                LoadImage(TbxAssetCode.Text)
                LueEmpCode.EditValue = BandedGridView1.GetFocusedRowCellValue("EMP_CODE").ToString
                TbxEmpName.Text = BandedGridView1.GetFocusedRowCellValue("EMP_NAME").ToString
            End If
        End If
    End Sub

    Private Sub TbxFirstUseDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxFirstUseDate.Leave
        ' The expire date is one day before the first use date plus Life whole years. For example,
        ' a first use of 15/03/2020 with life 3 gives 14/03/2023, written as dd/MM/yyyy.
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" Then
            Dim usedate As New DateTime
            usedate = DateTime.Parse(ThDate2DBDate(TbxFirstUseDate.Text), New System.Globalization.CultureInfo("en-US"))
            Dim expdate As DateTime
            expdate = usedate.AddDays(-1)
            expdate = expdate.AddYears(CInt(Val(TbxLife.Text)))
            TbxExpireDate.Text = expdate.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        End If
    End Sub

    Private Sub TbxLife_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLife.Leave
        ' A life of zero, or text Val reads as zero, becomes 1, so the rate below is never a
        ' division by zero; a life of 1 gives a rate of 100.
        If Val(TbxLife.Text) = 0 Then
            TbxLife.Text = "1"
        End If
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" Then
            Dim usedate As New DateTime
            usedate = DateTime.Parse(ThDate2DBDate(TbxFirstUseDate.Text), New System.Globalization.CultureInfo("en-US"))
            Dim expdate As DateTime
            expdate = usedate.AddDays(-1)
            expdate = expdate.AddYears(CInt(Val(TbxLife.Text)))
            TbxExpireDate.Text = expdate.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        End If

        If TbxLife.Text <> "" Then
            ' The rate is 100 divided by the life, formatted with "N"; a life of 4 gives 25, shown
            ' with the culture's default decimals.
            TbxRATE.Text = Val(100 / Val(TbxLife.Text)).ToString("N")
        Else
            TbxRATE.Text = ""
        End If

    End Sub

    Private Sub LueEmpCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueEmpCode.Leave
        If LueEmpCode.Text = "" Then
            TbxEmpName.Text = ""
        Else
            Try
                Sqlconn.Open()
                Dim cmd As SqlCommand = Sqlconn.CreateCommand
                ' Looks up the employee name for the typed code; if no row matches, TbxEmpName
                ' keeps whatever it held before.
                cmd.CommandText = " SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE PCODE = @PCODE "
                cmd.Parameters.AddWithValue("@PCODE", LueEmpCode.Text)
                Dim dataReader As SqlDataReader = cmd.ExecuteReader()

                If dataReader.Read Then
                    TbxEmpName.Text = dataReader("PNAME").ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDestroy.Click
        If ValidateSave() Then
            SaveDestroyAsset()
        End If
    End Sub

    Private Sub BtnSold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSold.Click
        If ValidateSave() Then
            SaveSoldAsset()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    ''' <summary>
    ''' Destroyed and Sold are kept mutually exclusive: checking one clears the other, and
    ''' unchecking one leaves the other alone.
    ''' </summary>
    Private Sub CbxDestroyed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxDestroyed.CheckedChanged
        If CbxDestroyed.Checked Then
            CbxSold.Checked = False
        End If
    End Sub

    Private Sub CbxSold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxSold.CheckedChanged
        If CbxSold.Checked Then
            CbxDestroyed.Checked = False
        End If
    End Sub
End Class
