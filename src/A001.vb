' Designer half of a Windows form that declares its editor controls, builds one SqlConnection per
' form instance from the account connection string, and holds a public mode string.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class A001
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LueLocationID As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SearchAssetGroup1 As BraroVio.SearchAssetGroup
    Friend WithEvents CboAssetType1 As BraroVio.CboAssetType
    Friend WithEvents BtnLoadRef As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageBox1 As BraroVio.ImageBox

    ''' <summary>
    ''' Field initializers run before the constructor body, so this connection object exists before
    ''' InitializeComponent.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)

    ''' <summary>
    ''' Empty by default; any code holding the form can set it.
    ''' </summary>
    Public FormMode As String = ""

    ''' <summary>
    ''' InitializeComponent builds the WithEvents controls, so they are Nothing until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
