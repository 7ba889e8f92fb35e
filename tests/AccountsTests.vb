''' <summary>
''' The Customers Account and Employees Account tabs: the same buttons and rules over two tables.
''' </summary>
Public Class AccountsTests
    Inherits FormTest

    ''' <summary>
    ''' Each Account names one tab's controls, columns and messages; every theory runs once per row,
    ''' first for customers, then for employees.
    ''' </summary>
    Public Shared ReadOnly Property Tabs As TheoryData(Of Account)
        Get
            Return New TheoryData(Of Account) From {
                New Account With {.Tab = "TabPage1", .NewButton = "Button6", .SaveButton = "Button7", .EditButton = "Button8", .DeleteButton = "Button5", .Picker = "ComboBox2",
                    .IdBox = "CustomerIDTextBox", .NameBox = "CompanyNameTextBox", .Table = "Customers", .Existing = "C1", .IdColumn = "CustomerID", .NameColumn = "CompanyName",
                    .Blank = "Customer ID Can't be Blank", .Duplicate = "Customer ID already exists", .HasJobs = "Can't delete this record. This customer has related jobs"},
                New Account With {.Tab = "TabPage2", .NewButton = "Button3", .SaveButton = "Button2", .EditButton = "Button1", .DeleteButton = "Button4", .Picker = "ComboBox1",
                    .IdBox = "EmployeeIDTextBox", .NameBox = "FirstNameTextBox", .Table = "Employees", .Existing = "E1", .IdColumn = "EmployeeID", .NameColumn = "FirstName",
                    .Blank = "Employee's ID Can't be Blank", .Duplicate = "Employee's ID already exists", .HasJobs = "Can't delete this record. This employee has related jobs"}}
        End Get
    End Property

    Private Function Count(ByVal a As Account) As Long
        ' The table name is joined into the SQL as it stands; SQLite's COUNT comes back as a Long.
        Return CLng(Execute("SELECT COUNT(*) FROM " & a.Table))
    End Function

    Private Function StoredName(ByVal a As Account, ByVal id As String) As Object
        ' Returns Nothing when no row has that ID, which is how a deletion is checked.
        Return Execute("SELECT " & a.NameColumn & " FROM " & a.Table & " WHERE " & a.IdColumn & " = @0", id)
    End Function

    ''' <summary>Edit, then choose the record in the ID picker.</summary>
    Private Sub EditRecord(ByVal a As Account, ByVal id As String)
        Click(a.EditButton)
        Pick(a.Picker, id)
    End Sub

    <Theory, MemberData(NameOf(Tabs))>
    Public Sub NewEditAndDeleteAreStored(ByVal a As Account)
        ' Seeds one customer, one employee and job 7 linking them, so each table starts with one
        ' row.
        AddCustomerEmployeeAndJob()
        Open(a.Tab)

        Click(a.NewButton)
        Type(a.IdBox, "X2")
        Type(a.NameBox, "Beta")
        Click(a.SaveButton)
        Assert.Equal("Beta", StoredName(a, "X2"))
        ' The first save shows exactly one message, the success one.
        Assert.Equal({"Record Saved Successfully"}, Messages)

        ' A second new record, with its name typed before its ID.
        Click(a.NewButton)
        Type(a.NameBox, "Gamma")
        Type(a.IdBox, "X3")
        Click(a.SaveButton)
        ' Three rows: the seeded one plus X2 and X3, so the name typed before the ID did not stop
        ' the save.
        Assert.Equal(3L, Count(a))
        Assert.Equal("Gamma", StoredName(a, "X3"))

        EditRecord(a, "X2")
        Type(a.NameBox, "Delta")
        Click(a.SaveButton)
        Assert.Equal("Delta", StoredName(a, "X2"))

        EditRecord(a, "X2")
        Click(a.DeleteButton)
        Assert.Equal(2L, Count(a))
        ' Two rows remain, the seeded one and X3.
        Assert.Null(StoredName(a, "X2"))
    End Sub

    <Theory, MemberData(NameOf(Tabs))>
    Public Sub DeleteOfARecordWithJobsIsRefusedThenThePickedRecordIsDeleted(ByVal a As Account)
        AddCustomerEmployeeAndJob()
        ' X2 is given only its ID and has no jobs, so it is free to delete.
        Execute("INSERT INTO " & a.Table & " (" & a.IdColumn & ") VALUES ('X2')")
        Open(a.Tab)

        EditRecord(a, a.Existing)
        Click(a.DeleteButton)
        ' The seeded record is named by job 7, so its deletion is refused; the picker still lists
        ' both records.
        Assert.Equal(a.HasJobs, Messages.Last())
        Assert.Equal(2, CType(Find(a.Picker), ComboBox).Items.Count)

        EditRecord(a, "X2")
        Click(a.DeleteButton)
        ' Only the seeded ID is left, so X2, and nothing else, was deleted.
        Assert.Equal(a.Existing, Execute("SELECT group_concat(" & a.IdColumn & ") FROM " & a.Table))
    End Sub

    <Theory, MemberData(NameOf(Tabs))>
    Public Sub BlankOrDuplicateIdIsRefusedAndNotStored(ByVal a As Account)
        AddCustomerEmployeeAndJob()
        Open(a.Tab)

        Click(a.NewButton)
        Type(a.NameBox, "Nobody")
        Click(a.SaveButton)
        ' A save with no ID shows only the blank-ID message.
        Assert.Equal({a.Blank}, Messages)

        Click(a.NewButton)
        Type(a.IdBox, a.Existing)
        Type(a.NameBox, "Twin")
        Click(a.SaveButton)
        Assert.Equal(a.Duplicate, Messages.Last())

        ' Neither refused record was stored, and the existing row kept its name.
        Assert.Equal(1L, Count(a))
        Assert.NotEqual("Twin", StoredName(a, a.Existing))
    End Sub

    <Theory, MemberData(NameOf(Tabs))>
    Public Sub SaveThatTheDatabaseRefusesIsNotReportedAsSaved(ByVal a As Account)
        ' No seeding here: the table is empty when the form loads.
        Open(a.Tab)
        Click(a.NewButton)
        Type(a.IdBox, "X5")
        Type(a.NameBox, "Mine")
        ' Meanwhile another copy of the program stores the same ID.
        Execute("INSERT INTO " & a.Table & " (" & a.IdColumn & ", " & a.NameColumn & ") VALUES ('X5', 'Theirs')")
        Click(a.SaveButton)

        Assert.DoesNotContain("Record Saved Successfully", Messages)
        ' One message is expected, and not the success one, while the stored row keeps the other
        ' program's name.
        Assert.Single(Messages)
        Assert.Equal("Theirs", StoredName(a, "X5"))
    End Sub

    <Theory, MemberData(NameOf(Tabs))>
    Public Sub EnteringTheTabAgainShowsRowsStoredSinceTheLoad(ByVal a As Account)
        Open(a.Tab)
        ' Stored after the form loaded its data.
        Execute("INSERT INTO " & a.Table & " (" & a.IdColumn & ") VALUES ('X9')")

        ' Leaving the tab and coming back is what should reload it; DoEvents lets each change of
        ' tab be handled before the next.
        For Each page In {"TabPage5", a.Tab}
            CType(Find("TabControl1"), TabControl).SelectedTab = CType(Find(page), TabPage)
            Application.DoEvents()
        Next

        ' FindStringExact gives -1 when no item has that text.
        Assert.NotEqual(-1, CType(Find(a.Picker), ComboBox).FindStringExact("X9"))
    End Sub

    Public Class Account
        Public Tab, Existing, NewButton, SaveButton, EditButton, DeleteButton, Picker, IdBox, NameBox, Table, IdColumn, NameColumn, Blank, Duplicate, HasJobs As String

        ''' <summary>
        ''' Lets each theory case be shown by its table name.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Table
        End Function
    End Class
End Class
