''' <summary>
''' Checks that opening the form fills the customer, job and company boxes from rows stored before
''' it loads.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub LoadShowsTheRowsOfTheDatabase()
        AddCustomerEmployeeAndJob()
        Open("TabPage1")

        Assert.Equal("C1", Find("CustomerIDTextBox").Text)
        Assert.Equal("1 High Street", Find("PickUpStreetTextBox").Text)
        Assert.Equal("TalviTix", Find("CompanyNameTextBox1").Text)
    End Sub
End Class
