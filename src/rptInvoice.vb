' Telerik report class whose constructor sets up its components through InitializeComponent.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptInvoice
	Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
