' Fills a lookup editor with asset types read from AS_ASSET_TYPE and exposes the chosen type code
' through the AssetType property. InitControl must run before the list has any entries. After
' that, each change of the edit value to something other than Nothing is passed on to the host
' through SelectedIndexChanged as the type code.
Imports System.Data.SqlClient
Public Class CboAssetType
    Dim Sqlconn As New SqlConnection(GetAccountSqlConnString)
    Public Property AssetType() As String
        Get
            Return LueAssetType.EditValue
        End Get
        Set(ByVal value As String)
            LueAssetType.EditValue = value
        End Set
    End Property
    Public Event SelectedIndexChanged(ByVal AssetType As String)
    Public Sub InitControl()
        Try

            Dim Sqlda As New SqlDataAdapter
            Sqlda.SelectCommand = Sqlconn.CreateCommand
            Sqlda.SelectCommand.CommandText = _
                "select ASSET_TYPE, ASSET_TYPE+'. ' + DESC_THAI ASSET_DESC from AS_ASSET_TYPE " & _
                "order by ASSET_TYPE"
            Dim dt As New DataTable
            ' Fill opens the closed connection itself and closes it again afterwards, so the
            ' shared connection is never left open between calls.
            Sqlda.Fill(dt)
            LueAssetType.Properties.DataSource = dt
            ' Each entry displays as "code. Thai description" but stores only the code, so
            ' AssetType gets and sets plain codes.
            LueAssetType.Properties.DisplayMember = "ASSET_DESC"
            LueAssetType.Properties.ValueMember = "ASSET_TYPE"
            LueAssetType.EditValue = "1"
            ' Sizing the drop-down to the row count shows every type at once without scrolling.
            LueAssetType.Properties.DropDownRows = dt.Rows.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LueAssetType_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueAssetType.EditValueChanged
        ' Skipping Nothing means subscribers always receive a code, never an empty selection.
        If LueAssetType.EditValue IsNot Nothing Then
            RaiseEvent SelectedIndexChanged(LueAssetType.EditValue)
        End If
    End Sub
End Class
