''' <summary>
''' Checks the report form through its public controls: launching the program's entry point shows it
''' with its own icon, each of the three buttons puts a distinct report in the viewer, and the close
''' button disposes the form and each report.
''' </summary>
Public Class frmreportTests
    <Fact>
    Public Sub StartOpensReportWindowWithItsIcon()
        Dim shown As Form = Nothing
        ' Runs once the message loop goes idle; closing the first open form ends the loop so the
        ' Invoke below returns, and the Nothing check keeps it to one close.
        Dim closeFirstForm As EventHandler =
            Sub()
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeFirstForm
        Try
            GetType(frmreport).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            ' Done in Finally so the shared Idle handler cannot fire during later tests even if
            ' startup throws.
            RemoveHandler Application.Idle, closeFirstForm
        End Try
        Assert.IsType(Of frmreport)(shown)
        ' The form's own blank icon, not the default one, whose centre is opaque.
        Assert.Equal(0, shown.Icon.ToBitmap().GetPixel(8, 8).A)
    End Sub

    <Fact>
    Public Sub EachButtonPutsItsOwnReportInTheViewer()
        Using form As New frmreport()
            form.Show()
            Assert.Null(form.CrystalReportViewer1.ReportSource)
            form.btnReport1.PerformClick()
            Assert.Same(form.crystalReport11, form.CrystalReportViewer1.ReportSource)
            form.btnReport2.PerformClick()
            Assert.Same(form.crystalReport31, form.CrystalReportViewer1.ReportSource)
            form.btnreport3.PerformClick()
            Assert.Same(form.crystalReport41, form.CrystalReportViewer1.ReportSource)
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesWindowAndDisposesAllThreeReports()
        Dim form As New frmreport()
        Dim reports() As Object = {form.crystalReport11, form.crystalReport31, form.crystalReport41}
        Dim disposed As New List(Of Object)
        For Each report As System.ComponentModel.Component In reports
            AddHandler report.Disposed, Sub(sender, e) disposed.Add(sender)
        Next
        form.Show()
        form.btncloseReport.PerformClick()
        Assert.True(form.IsDisposed)
        ' Compares element by element, so the reports must be disposed in the order 11, 31, 41.
        Assert.Equal(reports, disposed)
    End Sub
End Class
