''' <summary>
''' Report type that differs from its base only by naming its layout resource CrystalReport4.rpt.
''' </summary>
Public Class CrystalReport4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "CrystalReport4.rpt"
        End Get
    End Property
End Class
