' Adds a button handler to the FrmZoombie form that sends a reload request for the current session
' to MClass.NewTaskOut.
Imports DevExpress.XtraNavBar
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports Google.KML
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Docking2010

Partial Public Class FrmZoombie
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs)

        ' With session ID 42 the text is "RELOAD|42|UNITS|ST210".
        Call MClass.NewTaskOut("RELOAD|" & SClass.SessionID & "|UNITS|ST210")

    End Sub
End Class
