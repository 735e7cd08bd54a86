<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CboAssetType
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LueAssetType = New DevExpress.XtraEditors.LookUpEdit
        CType(Me.LueAssetType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LueAssetType
        '
        Me.LueAssetType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LueAssetType.Location = New System.Drawing.Point(0, 0)
        Me.LueAssetType.Name = "LueAssetType"
        Me.LueAssetType.Properties.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LueAssetType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetType.Properties.Appearance.Options.UseBackColor = True
        Me.LueAssetType.Properties.Appearance.Options.UseFont = True
        Me.LueAssetType.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetType.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LueAssetType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_DESC", "Name1", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueAssetType.Properties.DropDownRows = 10
        Me.LueAssetType.Properties.NullText = ""
        Me.LueAssetType.Properties.ShowFooter = False
        Me.LueAssetType.Properties.ShowHeader = False
        Me.LueAssetType.Properties.ShowLines = False
        Me.LueAssetType.Size = New System.Drawing.Size(621, 32)
        Me.LueAssetType.TabIndex = 0
        '
        'CboAssetType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LueAssetType)
        Me.Name = "CboAssetType"
        Me.Size = New System.Drawing.Size(621, 32)
        CType(Me.LueAssetType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LueAssetType As DevExpress.XtraEditors.LookUpEdit

End Class
