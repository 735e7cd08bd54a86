''' <summary>
''' One asset label per row of "datatable1" in DataSet1, filled by ASR04. XrLabel8 (the asset code)
''' is boxed or not as ASR04 sets it.
''' </summary>
Public Class AssetLabel
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds one Tahoma 8 label bound to a datatable1 column; InitializeComponent passes Tops 50
    ''' apart, so each 50-high label ends where the next one starts.
    ''' </summary>
    Private Function BoundLabel(ByVal Name As String, ByVal Field As String, ByVal Top As Integer) As DevExpress.XtraReports.UI.XRLabel
        Dim Lbl As New DevExpress.XtraReports.UI.XRLabel
        Lbl.Name = Name
        ' At 254 dpi, one unit is a tenth of a millimetre, so the 760 by 50 size is 76 mm by 5 mm.
        Lbl.Dpi = 254.0!
        Lbl.Location = New System.Drawing.Point(20, Top)
        Lbl.Size = New System.Drawing.Size(760, 50)
        Lbl.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Lbl.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "datatable1." & Field, "")})
        Return Lbl
    End Function

    Private Sub InitializeComponent()
        Me.DataSet1 = New System.Data.DataSet
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel8 = BoundLabel("XrLabel8", "ASSET_CODE", 10)
        Me.Detail.Name = "Detail"
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 500
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, _
            BoundLabel("XrLabel1", "AC_CODE", 60), BoundLabel("XrLabel2", "DESCRIPTION", 110), _
            BoundLabel("XrLabel3", "MODEL", 160), BoundLabel("XrLabel4", "BEGIN_DATE", 210), _
            BoundLabel("XrLabel5", "DEPARTMENT_NAME", 260), BoundLabel("XrLabel6", "LOCATION_ID", 310), _
            BoundLabel("XrLabel7", "EMP_CODE", 360), BoundLabel("XrLabel9", "EMP_NAME", 410), _
            BoundLabel("XrLabel10", "REF", 460)})
        Me.DataSet1.DataSetName = "DataSet1"
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.DataSource = Me.DataSet1
        Me.Dpi = 254.0!
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DataSet1 As System.Data.DataSet
End Class
