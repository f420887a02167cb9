''' <summary>
''' Window that shows a report through CrystalReportViewer1; the caller sets its ReportSource and
''' shows the form.
''' </summary>
Public Class FormaDeImpresion

End Class
