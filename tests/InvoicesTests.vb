''' <summary>
''' Checks that the invoice preview, for a picked customer and date range, gives the viewer a file
''' ending CrystalReport4.rpt and a selection formula with the customer ID's apostrophe doubled and
''' both dates written day first.
''' </summary>
Public Class InvoicesTests
    Inherits FormTest

    <Fact>
    Public Sub PreviewHandsTheViewerTheCustomersDateRangeAndTheReportFile()
        Execute("INSERT INTO Customers (CustomerID) VALUES ('Adams')")
        Execute("INSERT INTO Customers (CustomerID) VALUES ('O''Brien')")
        Open("TabPage4")

        Pick("ComboBox5", "O'Brien")
        CType(Find("DateTimePicker1"), DateTimePicker).Value = New Date(2026, 12, 1)
        CType(Find("DateTimePicker2"), DateTimePicker).Value = New Date(2026, 12, 15)
        Click("Button13")

        Dim viewer = CType(Find("CrystalReportViewer1"), CrystalDecisions.Windows.Forms.CrystalReportViewer)
        Assert.Equal("{Job.CustomerID} = 'O''Brien' AND {Job.OrderDate} in  CDateTime('01/12/2026') to CDateTime('15/12/2026')", viewer.SelectionFormula)
        Assert.EndsWith("CrystalReport4.rpt", CStr(viewer.ReportSource))
        Assert.Contains(viewer.SelectionFormula, viewer.Text)
    End Sub
End Class
