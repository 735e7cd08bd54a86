' Drives a data-entry form for asset records. It reads and writes its controls and delegates the
' work to helper methods of the same partial class. Loading the form, or changing the asset type,
' group or department, clears inputs, rebuilds lookups and reloads the grid through LoadTable.
' Clicking a grid row or moving to another one copies that row's cells into the edit controls,
' loads the matching image, then calls CheckDepreLock. Leaving the life or first-use-date boxes
' recomputes the expire date, and leaving the life box also recomputes the rate. Saving runs
' UpdateAsset only after ValidateSave passes.
Imports DevExpress.XtraEditors
Imports BraroVio.DAO
Imports BraroVio.ValueObject
Imports BraroVio.Constant

Partial Public Class DP003
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The combo is initialised before anything else. The group and department lookups are bound
    ''' before LoadTable fills the grid, so the first load sees the selectors already set up.
    ''' </summary>
    Private Sub DP003_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CboAssetType1.InitControl()
        ClearControl()
        SetAssetCodeMask()
        BindAssetGroup()
        BindDepartment()

        LoadTable()
    End Sub

    ''' <summary>
    ''' Unlike the group and department handlers, this one calls ClearControl rather than
    ''' ClearInputBox. It also rebinds the group list for the newly chosen type before the grid
    ''' reloads.
    ''' </summary>
    Private Sub CboAssetType1_SelectedIndexChanged(ByVal AssetType As String) Handles CboAssetType1.SelectedIndexChanged
        ClearControl()
        BindAssetGroup()
        LoadTable()
    End Sub

    ''' <summary>
    ''' The asset code mask is reapplied on every group change, and the grid is then reloaded for
    ''' the new selection.
    ''' </summary>
    Private Sub LueAssetGroup_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueAssetGroup.EditValueChanged
        ClearInputBox()
        SetAssetCodeMask()
        LoadTable()
    End Sub

    ''' <summary>
    ''' Mirrors the group handler, so a department change also resets the inputs, the mask and the
    ''' grid.
    ''' </summary>
    Private Sub LueDepartCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueDepartCode.EditValueChanged
        ClearInputBox()
        SetAssetCodeMask()
        LoadTable()
    End Sub


    ''' <summary>
    ''' Nothing is loaded when the box holds only spaces. LoadDetail receives the trimmed code,
    ''' while LoadImage receives the text as typed.
    ''' </summary>
    Private Sub TbxAssetCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxAssetCode.Leave
        If TbxAssetCode.Text.Trim <> "" Then
            LoadDetail(TbxAssetCode.Text.Trim())
            LoadImage(TbxAssetCode.Text)
        End If
    End Sub

    ''' <summary>
    ''' The GridControl1.IsFocused guard means rows focused while the grid lacks focus leave the
    ''' inputs untouched. The row-count guard skips an empty table.
    ''' </summary>
    Private Sub BandedGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BandedGridView1.Click
        If GridControl1.IsFocused = True Then
            If DataTable1.Rows.Count > 0 Then
                ClearInputBox()
                ' Each cell is read from the focused row by column name, and ToString turns a
                ' DBNull cell into an empty string.
                TbxAssetCode.Text = BandedGridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                TbxACCode.Text = BandedGridView1.GetFocusedRowCellValue("AC_CODE").ToString
                TbxDesc.Text = BandedGridView1.GetFocusedRowCellValue("DESCRIPTION").ToString
                TbxModel.Text = BandedGridView1.GetFocusedRowCellValue("MODEL").ToString
                ' Val turns an empty cell into 0, so numeric editors get a number rather than
                ' text.
                TbxPrice.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("PRICE").ToString)
                TbxFirstUseDate.Text = BandedGridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
                TbxEndDate.Text = BandedGridView1.GetFocusedRowCellValue("END_DATE").ToString
                TbxLife.Text = BandedGridView1.GetFocusedRowCellValue("LIFE").ToString
                tbxRATE.Text = BandedGridView1.GetFocusedRowCellValue("RATE").ToString
                TbxExpireDate.Text = BandedGridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
                ' Only the exact value "*" checks a box; any other value, including an empty one,
                ' leaves it unchecked.
                CbxIsReportDisplay.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("DESTROY_FLAG").ToString = "*", True, False)
                CbxSold.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("SOLD_FLAG").ToString = "*", True, False)

                LoadImage(TbxAssetCode.Text)

                TbxSTATUS.Text = BandedGridView1.GetFocusedRowCellValue("STATUS").ToString
                TbxSTATUS_DESC.Text = BandedGridView1.GetFocusedRowCellValue("STATUS_DESC").ToString
                TbxDEPRE_DATE.Text = BandedGridView1.GetFocusedRowCellValue("DEPRE_DATE").ToString
                TbxAC_DEPRE.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("SUM_AC_DEPRE").ToString)
                TbxDP1.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP1").ToString)
                TbxDP2.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP2").ToString)
                TbxDP3.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP3").ToString)
                TbxDP4.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP4").ToString)
                TbxDP5.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP5").ToString)
                TbxDP6.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP6").ToString)
                TbxDP7.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP7").ToString)
                TbxDP8.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP8").ToString)
                TbxDP9.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP9").ToString)
                TbxDP10.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP10").ToString)
                TbxDP11.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP11").ToString)
                TbxDP12.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP12").ToString)

                ' Runs after every field is filled, so it sees the values of the newly selected
                ' row.
                CheckDepreLock()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same body as the Click handler, so moving between rows with the keyboard fills the form the
    ''' same way as clicking.
    ''' </summary>
    Private Sub BandedGridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles BandedGridView1.FocusedRowChanged
        If GridControl1.IsFocused = True Then
            If DataTable1.Rows.Count > 0 Then
                ClearInputBox()
                TbxAssetCode.Text = BandedGridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                TbxACCode.Text = BandedGridView1.GetFocusedRowCellValue("AC_CODE").ToString
                TbxDesc.Text = BandedGridView1.GetFocusedRowCellValue("DESCRIPTION").ToString
                TbxModel.Text = BandedGridView1.GetFocusedRowCellValue("MODEL").ToString
                TbxPrice.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("PRICE").ToString)
                TbxFirstUseDate.Text = BandedGridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
                TbxEndDate.Text = BandedGridView1.GetFocusedRowCellValue("END_DATE").ToString
                TbxLife.Text = BandedGridView1.GetFocusedRowCellValue("LIFE").ToString
                tbxRATE.Text = BandedGridView1.GetFocusedRowCellValue("RATE").ToString
                TbxExpireDate.Text = BandedGridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
                CbxIsReportDisplay.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("DESTROY_FLAG").ToString = "*", True, False)
                CbxSold.Checked = IIf(BandedGridView1.GetFocusedRowCellValue("SOLD_FLAG").ToString = "*", True, False)

                LoadImage(TbxAssetCode.Text)

                TbxSTATUS.Text = BandedGridView1.GetFocusedRowCellValue("STATUS").ToString
                TbxSTATUS_DESC.Text = BandedGridView1.GetFocusedRowCellValue("STATUS_DESC").ToString
                TbxDEPRE_DATE.Text = BandedGridView1.GetFocusedRowCellValue("DEPRE_DATE").ToString
                TbxAC_DEPRE.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("SUM_AC_DEPRE").ToString)
                TbxDP1.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP1").ToString)
                TbxDP2.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP2").ToString)
                TbxDP3.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP3").ToString)
                TbxDP4.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP4").ToString)
                TbxDP5.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP5").ToString)
                TbxDP6.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP6").ToString)
                TbxDP7.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP7").ToString)
                TbxDP8.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP8").ToString)
                TbxDP9.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP9").ToString)
                TbxDP10.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP10").ToString)
                TbxDP11.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP11").ToString)
                TbxDP12.EditValue = Val(BandedGridView1.GetFocusedRowCellValue("DP12").ToString)

                CheckDepreLock()

            End If
        End If
    End Sub

    ''' <summary>
    ''' A life that Val reads as 0, whether blank, zero or non-numeric, is replaced with "1". This
    ''' keeps the rate division below from dividing by zero.
    ''' </summary>
    Private Sub TbxLife_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxLife.Leave

        If Val(TbxLife.Text) = 0 Then
            TbxLife.Text = "1"
        End If
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" Then
            ' The first-use text goes through DateFunction.ThDate2DBDate and is then parsed with
            ' en-US rules.
            Dim Dt As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(TbxFirstUseDate.Text), New Globalization.CultureInfo("en-US"))
            ' The expire date is the start minus one day plus the life in whole years. With a life
            ' of 5, a start on the 1st of a month gives the last day of the previous month five
            ' years later.
            Dim Dt1 As DateTime = Dt.AddDays(-1)
            ' CInt rounds a fractional life, for example 2.5 becomes 2 years here, while the rate
            ' below still divides by 2.5.
            Dt1 = Dt1.AddYears(CInt(Val(TbxLife.Text)))
            TbxExpireDate.Text = Dt1.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US"))
        End If

        If TbxLife.Text <> "" Then
            ' The rate is 100 divided by the life, formatted with "N" (two decimals by default). A
            ' life of 4 gives 25.00 and a life of 3 gives 33.33.
            tbxRATE.Text = Val(100 / Val(TbxLife.Text)).ToString("N")
        Else
            tbxRATE.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Same expire-date calculation as in TbxLife_Leave, but without forcing a zero life to 1. A
    ''' life of "0" therefore gives the first-use date minus one day.
    ''' </summary>
    Private Sub TbxFirstUseDate_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxFirstUseDate.Leave
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" Then
            Dim Dt As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(TbxFirstUseDate.Text), New Globalization.CultureInfo("en-US"))
            Dim Dt1 As DateTime = Dt.AddDays(-1)
            Dt1 = Dt1.AddYears(CInt(Val(TbxLife.Text)))
            TbxExpireDate.Text = Dt1.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US"))
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    ''' <summary>
    ''' UpdateAsset runs only when ValidateSave returns True.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            UpdateAsset()
        End If
    End Sub

    ''' <summary>
    ''' Checking Destroyed clears Sold. That fires CbxSold_CheckedChanged with Checked False, which
    ''' does nothing, so the two handlers do not loop.
    ''' </summary>
    Private Sub CbxDestroyed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxDestroyed.CheckedChanged
        If CbxDestroyed.Checked = True Then
            CbxSold.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of the Destroyed handler, so at most one of the two boxes is checked. Unchecking
    ''' either box leaves the other as it is.
    ''' </summary>
    Private Sub CbxSold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxSold.CheckedChanged
        If CbxSold.Checked = True Then
            CbxDestroyed.Checked = False
        End If
    End Sub


End Class
