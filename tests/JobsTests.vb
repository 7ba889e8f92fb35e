''' <summary>
''' The Booking new Jobs tab.
''' </summary>
Public Class JobsTests
    Inherits FormTest

    ''' <summary>
    ''' Before each test: job 7 for C1 and E1, plus C2 and E2 with only their IDs, and the bookings
    ''' tab open.
    ''' </summary>
    Public Sub New()
        AddCustomerEmployeeAndJob()
        Execute("INSERT INTO Customers (CustomerID) VALUES ('C2')")
        Execute("INSERT INTO Employees (EmployeeID) VALUES ('E2')")
        Open("TabPage3")
    End Sub

    <Fact>
    Public Sub NewBookingsAreSavedWithTheNextOrderIdAndThePickedIds()
        Click("Button10")
        ' The only stored job is 7, so the new booking gets 8.
        Assert.Equal("8", Find("OrderIdTextBox").Text)
        Pick("ComboBox3", "C2")
        Pick("ComboBox4", "E2")
        Type("PickUpStreetTextBox", "2 Low Road")
        Type("SetDownStreetTextBox", "3 Mill Lane")
        CType(Find("OrderDateDateTimePicker"), DateTimePicker).Value = New Date(2026, 12, 3, 9, 30, 0)
        Type("ChargeTextBox", "20")
        Click("Button11")

        Assert.Equal({"Record Saved Successfully"}, Messages)
        ' strftime cuts the stored date to the minute, so the check does not depend on how seconds
        ' are stored.
        Assert.Equal("C2|E2|2 Low Road|3 Mill Lane|20|2026-12-03 09:30",
                     Execute("SELECT CustomerID || '|' || EmployeeID || '|' || PickUpStreet || '|' || SetDownStreet || '|' || Charge || '|' || strftime('%Y-%m-%d %H:%M', OrderDate) FROM Job WHERE OrderId = 8"))
        Click("Button10")
        Assert.Equal("9", Find("OrderIdTextBox").Text)
        Pick("ComboBox3", "C1")
        Pick("ComboBox4", "E1")
        Type("PickUpStreetTextBox", "4 Bank Street")
        Click("Button11")
        ' The seeded job is unchanged and both new bookings are stored in order.
        Assert.Equal("7:1 High Street,8:2 Low Road,9:4 Bank Street", Execute("SELECT group_concat(OrderId || ':' || PickUpStreet, ',') FROM Job"))
    End Sub

    <Fact>
    Public Sub FareAndDriverPayFollowTheChargesAndAreStored()
        Click("Button10")
        Pick("ComboBox3", "C2")
        Pick("ComboBox4", "E2")
        Type("ChargeTextBox", "20")
        Type("SalesTaxRateTextBox", "20")
        Type("CcChargesTextBox", "1.5")
        Type("DiscountTextBox", "10")
        Type("PayRateTextBox", "40")

        ' The expected figures fit a charge of 20 plus 20% tax (4), less a 10% discount (2), plus
        ' a card charge of 1.5; the driver's 40% of 20 is 8.
        Assert.Equal("£23.5", Find("TotalFareTextBox").Text)
        Assert.Equal("£8", Find("DriverPaidTextBox").Text)
        Click("Button11")
        ' The database holds the plain numbers, without the pound sign.
        Assert.Equal("23.5|8", Execute("SELECT TotalFare || '|' || DriverPaid FROM Job WHERE OrderId = 8"))
    End Sub

    <Fact>
    Public Sub BookingWithoutCustomerOrEmployeeIsRefusedAndNothingElseChanges()
        Click("Button10")
        Pick("ComboBox3", "C2")
        Type("PickUpStreetTextBox", "2 Low Road")
        Click("Button11")

        Assert.Equal({"Customer ID and Employee's ID can't be blank"}, Messages)
        ' The refused booking was not stored.
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM Job"))

        Click("Button10")
        Pick("ComboBox3", "C1")
        Pick("ComboBox4", "E2")
        Click("Button11")
        ' The next booking still gets 8, so the refused one used up no number.
        Assert.Equal("7,8", Execute("SELECT group_concat(OrderId) FROM Job"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheJobOnlyOnOk()
        Click("Button12")
        ' Cancel answers only message boxes shown from here on, i.e. those of the next click.
        Answer = DialogResult.Cancel
        Click("Button9")
        ' After Cancel the job is still stored.
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM Job"))

        Click("Button12")
        Answer = DialogResult.OK
        Click("Button9")
        ' After OK the job is gone.
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM Job"))
    End Sub
End Class
