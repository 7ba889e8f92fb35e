''' <summary>
''' Checks that preferences boxes stay locked until Button15 is clicked, that Button14 stores
''' address and payment terms in CompanyInfo and locks them again, and that a reopened form shows
''' the saved address.
''' </summary>
Public Class PreferencesTests
    Inherits FormTest

    <Fact>
    Public Sub ModifyAndSaveStoreTheInvoiceHeader()
        Open("TabPage6")
        Assert.False(Find("AddressTextBox1").Enabled)

        Click("Button15")
        Type("AddressTextBox1", "1 Station Road")
        Type("PaymentTermsTextBox", "30 days")
        Click("Button14")

        Assert.Equal({"Record Saved Successfully"}, Messages)
        Assert.Equal("1 Station Road|30 days", Execute("SELECT Address || '|' || PaymentTerms FROM CompanyInfo"))
        Assert.False(Find("PaymentTermsTextBox").Enabled)
        Form.Dispose()
        Open("TabPage6")
        Assert.Equal("1 Station Road", Find("AddressTextBox1").Text)
    End Sub
End Class
