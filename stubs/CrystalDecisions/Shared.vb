' Stand-in for the Crystal Reports runtime (a report renderer that no registry serves): only the
' members that the project's code names, so that it builds and runs without the real engine.
Namespace CrystalDecisions.Shared
    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum PaperSize
        DefaultPaperSize = 0
        PaperLetter = 1
        PaperLegal = 5
        PaperA4 = 9
    End Enum

    Public Enum ExportFormatType
        NoFormat = 0
        PortableDocFormat = 5
    End Enum
End Namespace
