Partial Class frmreport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnReport1 As System.Windows.Forms.Button
    Friend WithEvents btncloseReport As System.Windows.Forms.Button
    Friend WithEvents crystalReport11 As dallelix.CrystalReport1
    Friend WithEvents crystalReport31 As dallelix.CrystalReport3
    Friend WithEvents btnReport2 As System.Windows.Forms.Button
    Friend WithEvents crystalReport41 As dallelix.CrystalReport4
    Friend WithEvents btnreport3 As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmreport))
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.btnReport1 = New System.Windows.Forms.Button()
        Me.btncloseReport = New System.Windows.Forms.Button()
        Me.crystalReport11 = New dallelix.CrystalReport1()
        Me.crystalReport31 = New dallelix.CrystalReport3()
        Me.btnReport2 = New System.Windows.Forms.Button()
        Me.crystalReport41 = New dallelix.CrystalReport4()
        Me.btnreport3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Nothing
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(792, 496)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'btnReport1
        '
        Me.btnReport1.Location = New System.Drawing.Point(48, 504)
        Me.btnReport1.Name = "btnReport1"
        Me.btnReport1.Size = New System.Drawing.Size(104, 56)
        Me.btnReport1.TabIndex = 1
        Me.btnReport1.Text = "Address Labels (avery 5164)"
        '
        'btncloseReport
        '
        Me.btncloseReport.Location = New System.Drawing.Point(712, 520)
        Me.btncloseReport.Name = "btncloseReport"
        Me.btncloseReport.Size = New System.Drawing.Size(75, 40)
        Me.btncloseReport.TabIndex = 6
        Me.btncloseReport.Text = "&Close"
        '
        'crystalReport11
        '
        Me.crystalReport11.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.DefaultPaperOrientation
        Me.crystalReport11.PrintOptions.PaperSize = CrystalDecisions.[Shared].PaperSize.DefaultPaperSize
        Me.crystalReport11.PrintOptions.PaperSource = CrystalDecisions.[Shared].PaperSource.Upper
        Me.crystalReport11.PrintOptions.PrinterDuplex = CrystalDecisions.[Shared].PrinterDuplex.Default
        '
        'crystalReport31
        '
        Me.crystalReport31.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.DefaultPaperOrientation
        Me.crystalReport31.PrintOptions.PaperSize = CrystalDecisions.[Shared].PaperSize.DefaultPaperSize
        Me.crystalReport31.PrintOptions.PaperSource = CrystalDecisions.[Shared].PaperSource.Upper
        Me.crystalReport31.PrintOptions.PrinterDuplex = CrystalDecisions.[Shared].PrinterDuplex.Default
        '
        'btnReport2
        '
        Me.btnReport2.Location = New System.Drawing.Point(168, 504)
        Me.btnReport2.Name = "btnReport2"
        Me.btnReport2.Size = New System.Drawing.Size(104, 56)
        Me.btnReport2.TabIndex = 7
        Me.btnReport2.Text = "Address Labels         (Avery 5160)"
        '
        'crystalReport41
        '
        Me.crystalReport41.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.DefaultPaperOrientation
        Me.crystalReport41.PrintOptions.PaperSize = CrystalDecisions.[Shared].PaperSize.DefaultPaperSize
        Me.crystalReport41.PrintOptions.PaperSource = CrystalDecisions.[Shared].PaperSource.Upper
        Me.crystalReport41.PrintOptions.PrinterDuplex = CrystalDecisions.[Shared].PrinterDuplex.Default
        '
        'btnreport3
        '
        Me.btnreport3.Location = New System.Drawing.Point(288, 504)
        Me.btnreport3.Name = "btnreport3"
        Me.btnreport3.Size = New System.Drawing.Size(104, 56)
        Me.btnreport3.TabIndex = 8
        Me.btnreport3.Text = "Custom Report"
        '
        'frmreport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.btnreport3)
        Me.Controls.Add(Me.btnReport2)
        Me.Controls.Add(Me.btncloseReport)
        Me.Controls.Add(Me.btnReport1)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmreport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalleLix"
        Me.ResumeLayout(False)

    End Sub

End Class
