' Stand-in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms), a report
' renderer that cannot be had here: a plain control with the properties the designer sets. It
' renders nothing.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control

        Public Property ActiveViewIndex As Integer
        Public Property BorderStyle As System.Windows.Forms.BorderStyle
        Public Property DisplayGroupTree As Boolean
        Public Property DisplayStatusBar As Boolean
        Public Property DisplayToolbar As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
    End Class

End Namespace
