<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptReplay
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PartialOdometer = New DevExpress.XtraReports.UI.XRLabel()
        Me.Odometer = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ignition = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReadUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReadDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReceivedDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtEvent = New DevExpress.XtraReports.UI.XRLabel()
        Me.Satellites = New DevExpress.XtraReports.UI.XRLabel()
        Me.Altitude = New DevExpress.XtraReports.UI.XRLabel()
        Me.Speed = New DevExpress.XtraReports.UI.XRLabel()
        Me.Heading = New DevExpress.XtraReports.UI.XRLabel()
        Me.Longitude = New DevExpress.XtraReports.UI.XRLabel()
        Me.Latitude = New DevExpress.XtraReports.UI.XRLabel()
        Me.Address = New DevExpress.XtraReports.UI.XRLabel()
        Me.Status = New DevExpress.XtraReports.UI.XRLabel()
        Me.Parameters = New DevExpress.XtraReports.UI.XRLabel()
        Me.Severity = New DevExpress.XtraReports.UI.XRLabel()
        Me.GPSDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.MsgID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Separator2 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfoDate = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfoNumbers = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.Label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtUnidade = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCriterio = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Separator1 = New DevExpress.XtraReports.UI.XRLine()
        Me.picMap = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.DsHelios = New ValleVik.DSHelios()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.DsHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel7, Me.PartialOdometer, Me.Odometer, Me.Ignition, Me.ReadUser, Me.ReadDate, Me.ReceivedDate, Me.txtEvent, Me.Satellites, Me.Altitude, Me.Speed, Me.Heading, Me.Longitude, Me.Latitude, Me.Address, Me.Status, Me.Parameters, Me.Severity, Me.GPSDate, Me.MsgID, Me.Separator2})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 191.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.NwkStatus")})
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(2201.0!, 106.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(254.0!, 40.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Quality")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1905.0!, 106.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(254.0!, 40.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'PartialOdometer
        '
        Me.PartialOdometer.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Odometer2", "{0:#.00}")})
        Me.PartialOdometer.Dpi = 254.0!
        Me.PartialOdometer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartialOdometer.LocationFloat = New DevExpress.Utils.PointFloat(1656.0!, 110.0!)
        Me.PartialOdometer.Name = "PartialOdometer"
        Me.PartialOdometer.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.PartialOdometer.SizeF = New System.Drawing.SizeF(223.0!, 40.0!)
        Me.PartialOdometer.Text = "PartialOdometer"
        Me.PartialOdometer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Odometer
        '
        Me.Odometer.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Odometer", "{0:#.00}")})
        Me.Odometer.Dpi = 254.0!
        Me.Odometer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer.LocationFloat = New DevExpress.Utils.PointFloat(1423.0!, 110.0!)
        Me.Odometer.Name = "Odometer"
        Me.Odometer.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Odometer.SizeF = New System.Drawing.SizeF(223.0!, 40.0!)
        Me.Odometer.Text = "Odometer"
        Me.Odometer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Ignition
        '
        Me.Ignition.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Ignition")})
        Me.Ignition.Dpi = 254.0!
        Me.Ignition.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ignition.LocationFloat = New DevExpress.Utils.PointFloat(2471.0!, 60.0!)
        Me.Ignition.Name = "Ignition"
        Me.Ignition.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Ignition.SizeF = New System.Drawing.SizeF(135.0!, 41.0!)
        Me.Ignition.Text = "Ignition"
        Me.Ignition.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReadUser
        '
        Me.ReadUser.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.ReadUser")})
        Me.ReadUser.Dpi = 254.0!
        Me.ReadUser.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadUser.LocationFloat = New DevExpress.Utils.PointFloat(1175.0!, 10.0!)
        Me.ReadUser.Name = "ReadUser"
        Me.ReadUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ReadUser.SizeF = New System.Drawing.SizeF(239.0!, 41.0!)
        Me.ReadUser.Text = "ReadUser"
        Me.ReadUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReadDate
        '
        Me.ReadDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.ReadDate", "{0:dd/MM/yyyy HH:mm:ss}")})
        Me.ReadDate.Dpi = 254.0!
        Me.ReadDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadDate.LocationFloat = New DevExpress.Utils.PointFloat(863.0!, 10.0!)
        Me.ReadDate.Name = "ReadDate"
        Me.ReadDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ReadDate.SizeF = New System.Drawing.SizeF(307.0!, 41.0!)
        Me.ReadDate.Text = "ReadDate"
        Me.ReadDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReceivedDate
        '
        Me.ReceivedDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.ReceivedDate", "{0:dd/MM/yyyy HH:mm:ss}")})
        Me.ReceivedDate.Dpi = 254.0!
        Me.ReceivedDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivedDate.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 10.0!)
        Me.ReceivedDate.Name = "ReceivedDate"
        Me.ReceivedDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ReceivedDate.SizeF = New System.Drawing.SizeF(307.0!, 41.0!)
        Me.ReceivedDate.Text = "ReceivedDate"
        Me.ReceivedDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtEvent
        '
        Me.txtEvent.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Event_")})
        Me.txtEvent.Dpi = 254.0!
        Me.txtEvent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEvent.LocationFloat = New DevExpress.Utils.PointFloat(1423.0!, 10.0!)
        Me.txtEvent.Name = "txtEvent"
        Me.txtEvent.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtEvent.SizeF = New System.Drawing.SizeF(475.0!, 41.0!)
        Me.txtEvent.Text = "txtEvent"
        Me.txtEvent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Satellites
        '
        Me.Satellites.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Satellites")})
        Me.Satellites.Dpi = 254.0!
        Me.Satellites.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Satellites.LocationFloat = New DevExpress.Utils.PointFloat(2350.0!, 60.0!)
        Me.Satellites.Name = "Satellites"
        Me.Satellites.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Satellites.SizeF = New System.Drawing.SizeF(109.0!, 41.0!)
        Me.Satellites.Text = "Satellites"
        Me.Satellites.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Altitude
        '
        Me.Altitude.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Altitude")})
        Me.Altitude.Dpi = 254.0!
        Me.Altitude.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Altitude.LocationFloat = New DevExpress.Utils.PointFloat(2201.0!, 60.0!)
        Me.Altitude.Name = "Altitude"
        Me.Altitude.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Altitude.SizeF = New System.Drawing.SizeF(135.0!, 41.0!)
        Me.Altitude.Text = "Altitude"
        Me.Altitude.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Speed
        '
        Me.Speed.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Speed")})
        Me.Speed.Dpi = 254.0!
        Me.Speed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Speed.LocationFloat = New DevExpress.Utils.PointFloat(2053.0!, 60.0!)
        Me.Speed.Name = "Speed"
        Me.Speed.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Speed.SizeF = New System.Drawing.SizeF(140.0!, 41.0!)
        Me.Speed.Text = "Speed"
        Me.Speed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Heading
        '
        Me.Heading.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Heading")})
        Me.Heading.Dpi = 254.0!
        Me.Heading.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heading.LocationFloat = New DevExpress.Utils.PointFloat(1905.0!, 60.0!)
        Me.Heading.Name = "Heading"
        Me.Heading.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Heading.SizeF = New System.Drawing.SizeF(135.0!, 41.0!)
        Me.Heading.Text = "Heading"
        Me.Heading.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Longitude
        '
        Me.Longitude.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Longitude")})
        Me.Longitude.Dpi = 254.0!
        Me.Longitude.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Longitude.LocationFloat = New DevExpress.Utils.PointFloat(1656.0!, 60.0!)
        Me.Longitude.Name = "Longitude"
        Me.Longitude.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Longitude.SizeF = New System.Drawing.SizeF(221.0!, 41.0!)
        Me.Longitude.Text = "Longitude"
        Me.Longitude.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Latitude
        '
        Me.Latitude.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Latitude")})
        Me.Latitude.Dpi = 254.0!
        Me.Latitude.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Latitude.LocationFloat = New DevExpress.Utils.PointFloat(1423.0!, 60.0!)
        Me.Latitude.Name = "Latitude"
        Me.Latitude.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Latitude.SizeF = New System.Drawing.SizeF(221.0!, 41.0!)
        Me.Latitude.Text = "Latitude"
        Me.Latitude.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Address
        '
        Me.Address.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Address")})
        Me.Address.Dpi = 254.0!
        Me.Address.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.Address.Name = "Address"
        Me.Address.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Address.SizeF = New System.Drawing.SizeF(1418.0!, 42.0!)
        Me.Address.Text = "Address"
        Me.Address.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Status
        '
        Me.Status.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.MsgStatus")})
        Me.Status.Dpi = 254.0!
        Me.Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.LocationFloat = New DevExpress.Utils.PointFloat(2148.0!, 10.0!)
        Me.Status.Name = "Status"
        Me.Status.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Status.SizeF = New System.Drawing.SizeF(254.0!, 41.0!)
        Me.Status.Text = "Status"
        Me.Status.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Parameters
        '
        Me.Parameters.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Parameters")})
        Me.Parameters.Dpi = 254.0!
        Me.Parameters.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Parameters.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.0!)
        Me.Parameters.Name = "Parameters"
        Me.Parameters.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Parameters.SizeF = New System.Drawing.SizeF(1418.0!, 40.0!)
        Me.Parameters.Text = "Parameters"
        Me.Parameters.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Severity
        '
        Me.Severity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.Severity")})
        Me.Severity.Dpi = 254.0!
        Me.Severity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Severity.LocationFloat = New DevExpress.Utils.PointFloat(1905.0!, 10.0!)
        Me.Severity.Name = "Severity"
        Me.Severity.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Severity.SizeF = New System.Drawing.SizeF(239.0!, 41.0!)
        Me.Severity.Text = "Severity"
        Me.Severity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GPSDate
        '
        Me.GPSDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.GPSDate", "{0:dd/MM/yyyy HH:mm:ss}")})
        Me.GPSDate.Dpi = 254.0!
        Me.GPSDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPSDate.LocationFloat = New DevExpress.Utils.PointFloat(234.0!, 10.0!)
        Me.GPSDate.Name = "GPSDate"
        Me.GPSDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.GPSDate.SizeF = New System.Drawing.SizeF(307.0!, 41.0!)
        Me.GPSDate.Text = "GPSDate"
        Me.GPSDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'MsgID
        '
        Me.MsgID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Events.MsgID")})
        Me.MsgID.Dpi = 254.0!
        Me.MsgID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgID.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.MsgID.Name = "MsgID"
        Me.MsgID.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.MsgID.SizeF = New System.Drawing.SizeF(196.0!, 39.0!)
        Me.MsgID.Text = "MsgID"
        Me.MsgID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Separator2
        '
        Me.Separator2.BackColor = System.Drawing.Color.Transparent
        Me.Separator2.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Separator2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Separator2.BorderWidth = 1.0!
        Me.Separator2.Dpi = 254.0!
        Me.Separator2.ForeColor = System.Drawing.Color.Black
        Me.Separator2.LineWidth = 3
        Me.Separator2.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 159.0!)
        Me.Separator2.Name = "Separator2"
        Me.Separator2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Separator2.SizeF = New System.Drawing.SizeF(2624.0!, 5.0!)
        Me.Separator2.Tag = Nothing
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 291.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.BorderColor = System.Drawing.Color.DimGray
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPanel1.BorderWidth = 2.0!
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrPageInfoDate, Me.XrPageInfoNumbers, Me.Label1, Me.Label13, Me.Label2, Me.Label14, Me.Label11, Me.txtUnidade, Me.Label12, Me.txtCriterio, Me.Label6, Me.Label7, Me.Label10, Me.Label9, Me.Label3, Me.Label4, Me.Label5, Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel5, Me.XrLabel6, Me.XrLabel9, Me.XrLabel10, Me.XrLabel4})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(5.000018!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(2659.354!, 278.3124!)
        Me.XrPanel1.StylePriority.UseBorderColor = False
        Me.XrPanel1.StylePriority.UseBorders = False
        Me.XrPanel1.StylePriority.UseBorderWidth = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.BorderColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTitle.BorderWidth = 1.0!
        Me.lblTitle.CanGrow = False
        Me.lblTitle.Dpi = 254.0!
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(25.00001!, 14.41667!)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.NavigateUrl = Nothing
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1245.0!, 56.0!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseForeColor = False
        Me.lblTitle.Tag = Nothing
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfoDate
        '
        Me.XrPageInfoDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfoDate.Dpi = 254.0!
        Me.XrPageInfoDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrPageInfoDate.Format = "{0:dd/MM/yyyy HH:mm:ss}"
        Me.XrPageInfoDate.LocationFloat = New DevExpress.Utils.PointFloat(2148.0!, 14.41667!)
        Me.XrPageInfoDate.Name = "XrPageInfoDate"
        Me.XrPageInfoDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoDate.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfoDate.SizeF = New System.Drawing.SizeF(476.0!, 42.0!)
        Me.XrPageInfoDate.StylePriority.UseBorders = False
        Me.XrPageInfoDate.StylePriority.UseForeColor = False
        Me.XrPageInfoDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfoNumbers
        '
        Me.XrPageInfoNumbers.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfoNumbers.Dpi = 254.0!
        Me.XrPageInfoNumbers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoNumbers.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrPageInfoNumbers.LocationFloat = New DevExpress.Utils.PointFloat(2394.0!, 56.41669!)
        Me.XrPageInfoNumbers.Name = "XrPageInfoNumbers"
        Me.XrPageInfoNumbers.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoNumbers.SizeF = New System.Drawing.SizeF(229.9998!, 45.0!)
        Me.XrPageInfoNumbers.StylePriority.UseBorders = False
        Me.XrPageInfoNumbers.StylePriority.UseForeColor = False
        Me.XrPageInfoNumbers.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label1.BorderWidth = 1.0!
        Me.Label1.CanGrow = False
        Me.Label1.Dpi = 254.0!
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.LocationFloat = New DevExpress.Utils.PointFloat(25.00001!, 83.5415!)
        Me.Label1.Multiline = True
        Me.Label1.Name = "Label1"
        Me.Label1.NavigateUrl = Nothing
        Me.Label1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label1.SizeF = New System.Drawing.SizeF(165.0!, 36.0!)
        Me.Label1.StylePriority.UseForeColor = False
        Me.Label1.Tag = Nothing
        Me.Label1.Text = "MsgID"
        Me.Label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label13.BorderWidth = 1.0!
        Me.Label13.CanGrow = False
        Me.Label13.Dpi = 254.0!
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.LocationFloat = New DevExpress.Utils.PointFloat(2216.0!, 123.5416!)
        Me.Label13.Multiline = True
        Me.Label13.Name = "Label13"
        Me.Label13.NavigateUrl = Nothing
        Me.Label13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label13.SizeF = New System.Drawing.SizeF(147.0!, 35.99998!)
        Me.Label13.StylePriority.UseForeColor = False
        Me.Label13.Tag = Nothing
        Me.Label13.Text = "Altitude"
        Me.Label13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label2.BorderWidth = 1.0!
        Me.Label2.CanGrow = False
        Me.Label2.Dpi = 254.0!
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.LocationFloat = New DevExpress.Utils.PointFloat(248.0!, 83.54157!)
        Me.Label2.Multiline = True
        Me.Label2.Name = "Label2"
        Me.Label2.NavigateUrl = Nothing
        Me.Label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label2.SizeF = New System.Drawing.SizeF(239.0!, 36.0!)
        Me.Label2.StylePriority.UseForeColor = False
        Me.Label2.Tag = Nothing
        Me.Label2.Text = "Data GPS"
        Me.Label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label14.BorderWidth = 1.0!
        Me.Label14.CanGrow = False
        Me.Label14.Dpi = 254.0!
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.LocationFloat = New DevExpress.Utils.PointFloat(2364.0!, 123.5416!)
        Me.Label14.Multiline = True
        Me.Label14.Name = "Label14"
        Me.Label14.NavigateUrl = Nothing
        Me.Label14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label14.SizeF = New System.Drawing.SizeF(127.0!, 36.0!)
        Me.Label14.StylePriority.UseForeColor = False
        Me.Label14.Tag = Nothing
        Me.Label14.Text = "GPS"
        Me.Label14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label11.BorderWidth = 1.0!
        Me.Label11.CanGrow = False
        Me.Label11.Dpi = 254.0!
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.LocationFloat = New DevExpress.Utils.PointFloat(1919.0!, 123.5416!)
        Me.Label11.Multiline = True
        Me.Label11.Name = "Label11"
        Me.Label11.NavigateUrl = Nothing
        Me.Label11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label11.SizeF = New System.Drawing.SizeF(135.0!, 36.0!)
        Me.Label11.StylePriority.UseForeColor = False
        Me.Label11.Tag = Nothing
        Me.Label11.Text = "Direção"
        Me.Label11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtUnidade
        '
        Me.txtUnidade.BackColor = System.Drawing.Color.Transparent
        Me.txtUnidade.BorderColor = System.Drawing.SystemColors.ControlText
        Me.txtUnidade.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtUnidade.BorderWidth = 1.0!
        Me.txtUnidade.Dpi = 254.0!
        Me.txtUnidade.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnidade.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtUnidade.LocationFloat = New DevExpress.Utils.PointFloat(25.00001!, 211.2499!)
        Me.txtUnidade.Multiline = True
        Me.txtUnidade.Name = "txtUnidade"
        Me.txtUnidade.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtUnidade.SizeF = New System.Drawing.SizeF(546.0001!, 50.00003!)
        Me.txtUnidade.StylePriority.UseFont = False
        Me.txtUnidade.StylePriority.UseForeColor = False
        Me.txtUnidade.Tag = Nothing
        Me.txtUnidade.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label12.BorderWidth = 1.0!
        Me.Label12.CanGrow = False
        Me.Label12.Dpi = 254.0!
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.LocationFloat = New DevExpress.Utils.PointFloat(2067.0!, 123.5416!)
        Me.Label12.Multiline = True
        Me.Label12.Name = "Label12"
        Me.Label12.NavigateUrl = Nothing
        Me.Label12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label12.SizeF = New System.Drawing.SizeF(149.0!, 37.0!)
        Me.Label12.StylePriority.UseForeColor = False
        Me.Label12.Tag = Nothing
        Me.Label12.Text = "Velocidade"
        Me.Label12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtCriterio
        '
        Me.txtCriterio.BackColor = System.Drawing.Color.Transparent
        Me.txtCriterio.BorderColor = System.Drawing.SystemColors.ControlText
        Me.txtCriterio.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtCriterio.BorderWidth = 1.0!
        Me.txtCriterio.Dpi = 254.0!
        Me.txtCriterio.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCriterio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCriterio.LocationFloat = New DevExpress.Utils.PointFloat(575.9998!, 211.2499!)
        Me.txtCriterio.Multiline = True
        Me.txtCriterio.Name = "txtCriterio"
        Me.txtCriterio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtCriterio.SizeF = New System.Drawing.SizeF(1641.0!, 50.0!)
        Me.txtCriterio.StylePriority.UseFont = False
        Me.txtCriterio.StylePriority.UseForeColor = False
        Me.txtCriterio.Tag = Nothing
        Me.txtCriterio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label6.BorderWidth = 1.0!
        Me.Label6.CanGrow = False
        Me.Label6.Dpi = 254.0!
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.LocationFloat = New DevExpress.Utils.PointFloat(2162.0!, 83.5415!)
        Me.Label6.Multiline = True
        Me.Label6.Name = "Label6"
        Me.Label6.NavigateUrl = Nothing
        Me.Label6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label6.SizeF = New System.Drawing.SizeF(220.4167!, 36.0!)
        Me.Label6.StylePriority.UseForeColor = False
        Me.Label6.Tag = Nothing
        Me.Label6.Text = "Status"
        Me.Label6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label7.BorderWidth = 1.0!
        Me.Label7.CanGrow = False
        Me.Label7.Dpi = 254.0!
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.LocationFloat = New DevExpress.Utils.PointFloat(25.00001!, 123.5416!)
        Me.Label7.Multiline = True
        Me.Label7.Name = "Label7"
        Me.Label7.NavigateUrl = Nothing
        Me.Label7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label7.SizeF = New System.Drawing.SizeF(316.0!, 35.0!)
        Me.Label7.StylePriority.UseForeColor = False
        Me.Label7.Tag = Nothing
        Me.Label7.Text = "Local - Endereço"
        Me.Label7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label10.BorderWidth = 1.0!
        Me.Label10.CanGrow = False
        Me.Label10.Dpi = 254.0!
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.LocationFloat = New DevExpress.Utils.PointFloat(1670.0!, 123.5416!)
        Me.Label10.Multiline = True
        Me.Label10.Name = "Label10"
        Me.Label10.NavigateUrl = Nothing
        Me.Label10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label10.SizeF = New System.Drawing.SizeF(208.0!, 36.0!)
        Me.Label10.StylePriority.UseForeColor = False
        Me.Label10.Tag = Nothing
        Me.Label10.Text = "Longitude"
        Me.Label10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label9.BorderWidth = 1.0!
        Me.Label9.CanGrow = False
        Me.Label9.Dpi = 254.0!
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.LocationFloat = New DevExpress.Utils.PointFloat(1437.0!, 123.5416!)
        Me.Label9.Multiline = True
        Me.Label9.Name = "Label9"
        Me.Label9.NavigateUrl = Nothing
        Me.Label9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label9.SizeF = New System.Drawing.SizeF(216.0!, 36.0!)
        Me.Label9.StylePriority.UseForeColor = False
        Me.Label9.Tag = Nothing
        Me.Label9.Text = "Latitude"
        Me.Label9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label3.BorderWidth = 1.0!
        Me.Label3.CanGrow = False
        Me.Label3.Dpi = 254.0!
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.LocationFloat = New DevExpress.Utils.PointFloat(1919.0!, 83.54157!)
        Me.Label3.Multiline = True
        Me.Label3.Name = "Label3"
        Me.Label3.NavigateUrl = Nothing
        Me.Label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label3.SizeF = New System.Drawing.SizeF(238.0!, 36.0!)
        Me.Label3.StylePriority.UseForeColor = False
        Me.Label3.Tag = Nothing
        Me.Label3.Text = "Gravidade"
        Me.Label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label4.BorderWidth = 1.0!
        Me.Label4.CanGrow = False
        Me.Label4.Dpi = 254.0!
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.LocationFloat = New DevExpress.Utils.PointFloat(1437.0!, 83.54157!)
        Me.Label4.Multiline = True
        Me.Label4.Name = "Label4"
        Me.Label4.NavigateUrl = Nothing
        Me.Label4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label4.SizeF = New System.Drawing.SizeF(440.9999!, 35.99998!)
        Me.Label4.StylePriority.UseForeColor = False
        Me.Label4.Tag = Nothing
        Me.Label4.Text = "Evento"
        Me.Label4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Label5.BorderWidth = 1.0!
        Me.Label5.CanGrow = False
        Me.Label5.Dpi = 254.0!
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.LocationFloat = New DevExpress.Utils.PointFloat(25.00001!, 163.5415!)
        Me.Label5.Multiline = True
        Me.Label5.Name = "Label5"
        Me.Label5.NavigateUrl = Nothing
        Me.Label5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Label5.SizeF = New System.Drawing.SizeF(317.0!, 37.0!)
        Me.Label5.StylePriority.UseForeColor = False
        Me.Label5.Tag = Nothing
        Me.Label5.Text = "Parâmetros"
        Me.Label5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel1.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.BorderWidth = 1.0!
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(564.0001!, 83.54157!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.NavigateUrl = Nothing
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(239.0!, 36.0!)
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.Tag = Nothing
        Me.XrLabel1.Text = "Data Recebido"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel2.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 1.0!
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(877.0!, 83.54157!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.NavigateUrl = Nothing
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(239.0!, 36.0!)
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.Tag = Nothing
        Me.XrLabel2.Text = "Data Lido"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel3.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.BorderWidth = 1.0!
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1189.0!, 83.54157!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.NavigateUrl = Nothing
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(239.0!, 36.0!)
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.Tag = Nothing
        Me.XrLabel3.Text = "Lido Por"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel5.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.BorderWidth = 1.0!
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1437.0!, 163.5415!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.NavigateUrl = Nothing
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(217.0!, 37.0!)
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.Tag = Nothing
        Me.XrLabel5.Text = "Odometro"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel6.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.BorderWidth = 1.0!
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1670.0!, 163.5415!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.NavigateUrl = Nothing
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(208.0001!, 37.0!)
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.Tag = Nothing
        Me.XrLabel6.Text = "Odometro2"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel9.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.BorderWidth = 1.0!
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1919.0!, 163.5415!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.NavigateUrl = Nothing
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(295.9999!, 37.0!)
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.Tag = Nothing
        Me.XrLabel9.Text = "Qualidade"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel10.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.BorderWidth = 1.0!
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(2215.0!, 163.5415!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.NavigateUrl = Nothing
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(307.0!, 37.0!)
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.Tag = Nothing
        Me.XrLabel10.Text = "GPRS"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel4.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.BorderWidth = 1.0!
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(2491.0!, 122.5415!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.NavigateUrl = Nothing
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(127.0!, 36.0!)
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.Tag = Nothing
        Me.XrLabel4.Text = "Ignição"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.XrLine1})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 69.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrLabel15.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(2323.0!, 16.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(304.0!, 53.0!)
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.BackColor = System.Drawing.Color.Transparent
        Me.XrLine1.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.ForeColor = System.Drawing.Color.Gray
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2625.0!, 13.0!)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Separator1, Me.picMap})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 1085.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Separator1
        '
        Me.Separator1.BackColor = System.Drawing.Color.Transparent
        Me.Separator1.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Separator1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Separator1.BorderWidth = 1.0!
        Me.Separator1.Dpi = 254.0!
        Me.Separator1.ForeColor = System.Drawing.Color.Black
        Me.Separator1.LineWidth = 3
        Me.Separator1.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1069.0!)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Separator1.SizeF = New System.Drawing.SizeF(2624.0!, 5.0!)
        Me.Separator1.Tag = Nothing
        '
        'picMap
        '
        Me.picMap.BackColor = System.Drawing.Color.Transparent
        Me.picMap.BorderColor = System.Drawing.SystemColors.ControlText
        Me.picMap.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.picMap.BorderWidth = 1.0!
        Me.picMap.Dpi = 254.0!
        Me.picMap.LocationFloat = New DevExpress.Utils.PointFloat(5.000018!, 10.99997!)
        Me.picMap.Name = "picMap"
        Me.picMap.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.picMap.SizeF = New System.Drawing.SizeF(2659.354!, 1039.0!)
        Me.picMap.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.picMap.Tag = Nothing
        '
        'ReportHeader
        '
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ReportHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DsHelios
        '
        Me.DsHelios.DataSetName = "DSHelios"
        Me.DsHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DsHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 150.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 150.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RptReplay
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.ReportHeader, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "Events"
        Me.DataSource = Me.DsHelios
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 150, 150)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.2"
        CType(Me.DsHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtUnidade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCriterio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfoDate As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents picMap As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtEvent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Satellites As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Altitude As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Speed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Heading As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Longitude As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Latitude As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Status As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Parameters As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Severity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GPSDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MsgID As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReceivedDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReadDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReadUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ignition As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Odometer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PartialOdometer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Address As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Separator2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Separator1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents DsHelios As ValleVik.DSHelios
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrPageInfoNumbers As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents Label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Label5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
End Class
