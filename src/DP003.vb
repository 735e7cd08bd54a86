Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DP003
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because every WithEvents
    ''' field below stays Nothing until it assigns them. Code added to this constructor belongs
    ''' after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then, so the container is only disposed on an explicit Dispose.
            ' The container stays Nothing when the designer placed no components that need one,
            ' which is why it is tested before use.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Calling the base Dispose inside Finally means the form releases its window handle
            ' and controls even if disposing the container throws first.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CbxDestroyed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CbxSold As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextEdit24 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEndDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colDEPARTMENT_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is the only control whose type is not from the framework or DevExpress. It resolves
    ''' through the BraroVio namespace or the imports at the top of the file.
    ''' </summary>
    Friend WithEvents CboAssetType1 As CboAssetType

    ''' <summary>
    ''' Field initializers run before the body of New, so this connection object exists before
    ''' InitializeComponent builds any control. The connection string is read once per form
    ''' instance, so a configuration change made after the form is created is not seen by it.
    ''' Creating a SqlConnection does not open it, so no database round trip happens here. If
    ''' GetAccountSqlConnString throws, the exception leaves New and the form is never built. A
    ''' class-level Dim is Private, so only this class uses this connection. It is not placed in the
    ''' components container, and the Dispose override shown here does not dispose it.
    ''' </summary>
    Dim Sqlconn As New SqlConnection(CStr(Configuration.GetAccountSqlConnString()))
End Class
