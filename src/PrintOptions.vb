Imports CrystalDecisions.Shared

''' <summary>
''' Holds the paper orientation and paper size for a report. ReportDocument creates one of these in
''' its constructor. Until set, each property holds the zero member of its enum.
''' </summary>
Public Class PrintOptions
    Public Property PaperOrientation() As CrystalDecisions.Shared.PaperOrientation
        Get
            Return _PaperOrientation
        End Get
        Set(ByVal value As CrystalDecisions.Shared.PaperOrientation)
            _PaperOrientation = value
        End Set
    End Property
    Private _PaperOrientation As CrystalDecisions.Shared.PaperOrientation
    Public Property PaperSize() As CrystalDecisions.Shared.PaperSize
        Get
            Return _PaperSize
        End Get
        Set(ByVal value As CrystalDecisions.Shared.PaperSize)
            _PaperSize = value
        End Set
    End Property
    Private _PaperSize As CrystalDecisions.Shared.PaperSize
End Class
