''' <summary>
''' Report type that differs from its base only by naming its layout resource CrystalReport1.rpt.
''' </summary>
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "CrystalReport1.rpt"
        End Get
    End Property
End Class
