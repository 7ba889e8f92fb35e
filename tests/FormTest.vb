<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh database made from the shipped schema in a folder of its own, and the
''' real Form1 on it, driven through its own controls as a person drives it.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Protected Form As Form1
    ''' <summary>The texts of the message boxes shown, in order.</summary>
    Protected ReadOnly Messages As New Collections.Generic.List(Of String)
    ''' <summary>The answer given to the next message box that asks OK or Cancel.</summary>
    Protected Answer As DialogResult = DialogResult.OK

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Execute(IO.File.ReadAllText("cabdata.sql"))
    End Sub

    Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "cabdata.db"))
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Protected Sub AddCustomerEmployeeAndJob()
        Execute("INSERT INTO Customers (CustomerID, CompanyName) VALUES ('C1', 'Acme')")
        Execute("INSERT INTO Employees (EmployeeID, FirstName) VALUES ('E1', 'Ann')")
        Execute("INSERT INTO Job (OrderId, CustomerID, EmployeeID, PickUpStreet, Charge, OrderDate, onDate) VALUES (7, 'C1', 'E1', '1 High Street', 20, '2026-12-01 00:00:00', '2026-12-02 00:00:00')")
    End Sub

    ''' <summary>Opens the form and brings the named tab to the front.</summary>
    Protected Sub Open(ByVal tabPage As String)
        Form = New Form1()
        Form.Show()
        Application.DoEvents()
        CType(Find("TabControl1"), TabControl).SelectedTab = CType(Find(tabPage), TabPage)
        Application.DoEvents()
    End Sub

    Protected Function Find(ByVal name As String) As Control
        Return Form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Types into a box as a person does: a click puts the focus in it, then its text changes.</summary>
    Protected Sub Type(ByVal box As String, ByVal text As String)
        MouseClick(Find(box))
        Find(box).Text = text
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a drop-down list, then chooses an item of it by its text.</summary>
    Protected Sub Pick(ByVal picker As String, ByVal text As String)
        Dim box = CType(Find(picker), ComboBox)
        MouseClick(box)
        box.SelectedIndex = box.FindStringExact(text)
        box.DroppedDown = False
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a button, answering each message box shown.</summary>
    Protected Sub Click(ByVal button As String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, AddressOf AnswerMessageBox
        timer.Start()
        Try
            MouseClick(Find(button))
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The left mouse button goes down and up near the right edge of the control, through the
    ''' control's own messages, as they come when a person clicks it.
    ''' </summary>
    Private Sub MouseClick(ByVal target As Control)
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim point = New IntPtr((target.Height \ 2) << 16 Or (target.Width - 4))
        For Each message In {&H201, &H202}
            wndProc.Invoke(target, {Windows.Forms.Message.Create(target.Handle, message, New IntPtr(1), point)})
            Application.DoEvents()
        Next
    End Sub

    Private Sub AnswerMessageBox(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms
            Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(box)))
                box.DialogResult = If(box.Controls.OfType(Of Button)().Count() > 1, Answer, DialogResult.OK)
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
