' Stand-in for Crystal Reports' report viewer, a report renderer that can't be had here: a plain
' control with the properties that Impresion's designer sets, so that the form opens. It shows
' no report.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
    End Class

End Namespace
