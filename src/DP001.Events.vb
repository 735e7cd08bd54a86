' Handles the form's events: leaving the first-use date box derives an expiry date from the life
' in years, Clear resets the controls, and Save updates the asset only after validation passes.
Imports DevExpress.XtraEditors.Controls
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Partial Public Class DP001
    Inherits System.Windows.Forms.Form

#Region "Event"

    Private Sub TbxFirstUseDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxFirstUseDate.Leave
        If TbxFirstUseDate.Text <> "" And TbxLife.Text <> "" Then
            Dim D As Date
            ' If the converted first-use text does not parse as an en-US date, the expiry box is
            ' left unchanged.
            If Not Date.TryParse(ThDate2DBDate(TbxFirstUseDate.Text), New System.Globalization.CultureInfo("en-US"), System.Globalization.DateTimeStyles.None, D) Then Exit Sub
            Dim D1 As Date
            ' Expiry is one day short of the full life, so first use 15 June 2020 with life 3
            ' gives 14 June 2023.
            D1 = D.AddDays(-1)
            D1 = D1.AddYears(CInt(Val(TbxLife.Text)))
            TbxExpireDate.Text = D1.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            UpdateAsset()
        End If
    End Sub

#End Region

End Class
