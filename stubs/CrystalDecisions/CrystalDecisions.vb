' Stand-in for the Crystal Reports runtime, which is Windows-only and served by no registry here.
' It holds only the members that dallelix calls; the viewer shows which report is its source.
Namespace CrystalDecisions.[Shared]
    Public Enum PaperOrientation
        DefaultPaperOrientation
    End Enum

    Public Enum PaperSize
        DefaultPaperSize
    End Enum

    Public Enum PaperSource
        Upper
    End Enum

    Public Enum PrinterDuplex
        [Default]
    End Enum
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class PrintOptions
        Public Property PaperOrientation As CrystalDecisions.[Shared].PaperOrientation
        Public Property PaperSize As CrystalDecisions.[Shared].PaperSize
        Public Property PaperSource As CrystalDecisions.[Shared].PaperSource
        Public Property PrinterDuplex As CrystalDecisions.[Shared].PrinterDuplex
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property PrintOptions As New PrintOptions

        ''' <summary>Names the report's layout.</summary>
        Public Overridable ReadOnly Property ResourceName() As String
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>The stand-in loads no layout, so closing has nothing to release.</summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control

        Private source As Object

        Public Property ActiveViewIndex As Integer

        ''' <summary>The report in view; its layout name is drawn as text, and nothing while it is Nothing.</summary>
        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal Value As Object)
                source = Value
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                Text = If(report Is Nothing, "", report.ResourceName)
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Sub
    End Class
End Namespace
