''' <summary>
''' Report type that differs from its base only by naming its layout resource CrystalReport3.rpt.
''' </summary>
Public Class CrystalReport3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "CrystalReport3.rpt"
        End Get
    End Property
End Class
