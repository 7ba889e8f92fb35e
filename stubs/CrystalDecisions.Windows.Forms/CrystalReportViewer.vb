' Stand-in for the report viewer control of SAP Crystal Reports, a Windows renderer that is not
' part of this program. It renders no report: it shows, as text, the report file it was given and
' the selection formula that would filter it.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private _selectionFormula As String = ""
        Private _reportSource As Object

        Public Sub New()
            Me.Multiline = True
            Me.ReadOnly = True
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property DisplayGroupTree As Boolean

        Public Property ViewTimeSelectionFormula As String = ""

        Public Property SelectionFormula As String
            Get
                Return _selectionFormula
            End Get
            Set(ByVal value As String)
                _selectionFormula = value
                ShowReport()
            End Set
        End Property

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                ShowReport()
            End Set
        End Property

        Private Sub ShowReport()
            Me.Text = "Report: " & System.Convert.ToString(_reportSource) & System.Environment.NewLine & "Selection formula: " & _selectionFormula
        End Sub
    End Class
End Namespace
