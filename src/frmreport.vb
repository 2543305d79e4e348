' Shows one of three report objects in a single Crystal Reports viewer, chosen by three buttons,
' and closes and disposes all three reports when the form closes.
Imports System.ComponentModel
Imports System.Resources

Public Class frmreport
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub btncloseReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncloseReport.Click
        Me.Close()
    End Sub

    Private Sub btnReport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport1.Click
        ' Each report button only reassigns the viewer's source, so no report object is created or
        ' released here.
        CrystalReportViewer1.ReportSource = crystalReport11
    End Sub
    Private Sub frmreport_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' This handler runs on every close, so all three reports are closed and then disposed
        ' whether or not a button ever showed them.
        crystalReport11.Close()
        crystalReport31.Close()
        crystalReport41.Close()
        crystalReport11.Dispose()
        crystalReport31.Dispose()
        crystalReport41.Dispose()
    End Sub

    Private Sub frmreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnReport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport2.Click
        CrystalReportViewer1.ReportSource = crystalReport31
    End Sub

    Private Sub btnreport3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreport3.Click
        CrystalReportViewer1.ReportSource = crystalReport41
    End Sub
End Class
