' Keeps a bookings database in step with one typed data set. The load fills the company info, job,
' customer and employee tables, and each of the first three tabs refills its own tables once per
' visit, tracked by the enteredTab field that TabPage_Leave clears. Customers, employees and jobs
' share one cycle: a New button adds a row and moves to it, a Save button validates, ends the edit
' and sends the data set's pending changes through TableAdapterManager.UpdateAll, and a Delete
' button confirms, removes the current row and saves. Buttons, navigators and ID pickers are
' enabled or hidden at each step to steer which action may come next. The job tab derives its fare
' and driver pay from other boxes, and a report tab filters a Crystal report by customer and date
' range.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CustomersTableAdapter.Fill(CabdataDataSet.Customers)
        ' Each argument is split on "=" and only its first part is lowered, so "/U=setup.msi"
        ' matches and gives msiPath "setup.msi". An argument of exactly "/u", with no "=", has no
        ' second part, and indexing (1) then throws.
        Dim startupArgs() As String = Environment.GetCommandLineArgs
        For Each arg As String In startupArgs
            If arg.Split("="c)(0).ToLower = "/u" Then
                Dim msiPath = arg.Split("="c)(1)
                Dim sysDir = Environment.GetFolderPath(Environment.SpecialFolder.System)
                ' msiexec is started from the system folder with /x, which removes the package at
                ' msiPath. The form closes and the program ends before the remaining tables are
                ' filled.
                Dim unInstaller As New ProcessStartInfo(sysDir & "\msiexec.exe", "/x " & msiPath)
                Process.Start(unInstaller)
                Me.Close()
                Application.Exit()
                End
            End If
        Next
        ' These fills run only when no uninstall argument was found. The Customers table is filled
        ' before the loop and again here.
        Me.CompanyInfoTableAdapter.Fill(Me.CabdataDataSet.CompanyInfo)
        Me.JobTableAdapter.Fill(Me.CabdataDataSet.Job)
        Me.CustomersTableAdapter.Fill(Me.CabdataDataSet.Customers)
        Me.EmployeesTableAdapter.Fill(Me.CabdataDataSet.Employees)
        ' Parse fires whenever either binding writes its box's text back into the Job row. That
        ' includes the explicit WriteValue calls in Button11_Click, so the "£" prefix that the
        ' fare handlers add is removed before the value reaches the decimal column.
        AddHandler TotalFareTextBox.DataBindings("Text").Parse, AddressOf PoundsBinding_Parse
        AddHandler DriverPaidTextBox.DataBindings("Text").Parse, AddressOf PoundsBinding_Parse

    End Sub

    ''' <summary>
    ''' The fare and driver pay boxes show amounts in pounds, such as "£23.5". .NET reads them back
    ''' into their decimal columns with the currency symbol allowed, and an empty box as no value;
    ''' Mono does neither, so it is done here.
    ''' </summary>
    Private Sub PoundsBinding_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' "" becomes DBNull. "£23.5" becomes 23.5 when "£" is the current culture's currency
        ' symbol, because NumberStyles.Currency accepts that culture's symbol. Any other text that
        ' does not parse throws from inside the binding.
        e.Value = If(CStr(e.Value) = "", DBNull.Value, Decimal.Parse(CStr(e.Value), Globalization.NumberStyles.Currency))
    End Sub


    Private Sub EmployeesBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's value and EndEdit commits the current row. Only
        ' after both does UpdateAll see the change, and every save in this form uses the same
        ' order.
        Me.Validate()

        Me.EmployeesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(CabdataDataSet)

    End Sub

    Private Sub LastNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FirstNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FirstNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LastNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Modify for employees shows the ID picker and enables the navigator, Save and Delete.
        ' ComboBox1_SelectedIndexChanged hides the picker again once a value is chosen.
        ComboBox1.Visible = True
        EmployeesBindingNavigator.Enabled = True
        Button2.Enabled = True
        Button4.Enabled = True

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ComboBox1.Visible = False

    End Sub

    Private Sub EmployeesBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' The navigator stays disabled until a save or a caught error re-enables it, so the
            ' user cannot move off the new row first.
            EmployeesBindingNavigator.Enabled = False
            Me.EmployeesBindingSource.AddNew()
            ' Under Mono, AddNew leaves the position where it was. The new row is the last one.
            Me.EmployeesBindingSource.MoveLast()
            Button2.Enabled = True
            Button4.Enabled = True
        Catch exNoNull As NoNullAllowedException
            MsgBox("Employee's ID Can't be Blank")
            ' For a blank ID, pending changes are sent and Delete is turned off. Save stays on so
            ' the user can enter an ID and try again.
            Me.TableAdapterManager.UpdateAll(Me.CabdataDataSet)
            Button2.Enabled = True
            Button4.Enabled = False
            EmployeesBindingSource.MoveLast()
        Catch exNoDup As ConstraintException
            MsgBox("Employee's ID already exists")
            Button2.Enabled = True
            Button4.Enabled = False
            EmployeesBindingSource.MoveLast()
        Finally

        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' bFlag is an Integer and starts at 0. It only becomes 1 in a catch, which the Finally
        ' block relies on.
        Dim bFlag As Integer
        Try

            Me.Validate()
            Me.EmployeesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(CabdataDataSet)

            ' Employees is refilled after the save, so the table shows what the database stored.
            ' The position then moves to the last row.
            Me.EmployeesTableAdapter.Fill(Me.CabdataDataSet.Employees)
            EmployeesBindingSource.MoveLast()
            EmployeesBindingNavigator.Enabled = True
            Button2.Enabled = False
        Catch exNoNull As NoNullAllowedException
            MsgBox("Employee's ID Can't be Blank")
            EmployeesBindingSource.MoveLast()
            EmployeesBindingNavigator.Enabled = True
            ' A blank ID re-enables Modify as well as Save, so the row can be completed and saved
            ' again.
            Button1.Enabled = True
            Button2.Enabled = True
            bFlag = 1
        Catch exNoDup As ConstraintException
            MsgBox("Employee's ID already exists")
            EmployeesBindingSource.MoveLast()
            EmployeesBindingNavigator.Enabled = True
            bFlag = 1
        Catch ex As System.Exception
            ' Any other failure shows its own message and leaves Save in whatever state it had.
            MsgBox(ex.Message)
            EmployeesBindingSource.MoveLast()
            EmployeesBindingNavigator.Enabled = True
            bFlag = 1
        Finally
            ' bFlag becomes 1 in each catch above. At 0, the save is reported as a success.
            If bFlag = 0 Then
                MsgBox("Record Saved Successfully")
                EmployeesBindingNavigator.Enabled = True
                Button2.Enabled = False
                Button4.Enabled = False
            End If
        End Try
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Dim result = MsgBox("The Selected Record will be deleted. Are you sure?", MsgBoxStyle.OkCancel, "Delete Record")

            If result = MsgBoxResult.Ok Then
                ' RemoveCurrent marks the row deleted, and UpdateAll sends the delete to the
                ' database. A DbException from that step is reported as the employee having
                ' related jobs.
                Me.EmployeesBindingSource.RemoveCurrent()
                Me.Validate()
                Me.EmployeesBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(CabdataDataSet)
            End If
        Catch exRef As Common.DbException
            MsgBox("Can't delete this record. This employee has related jobs")
            ' The refill restores the employee row that RemoveCurrent had removed locally.
            Me.EmployeesTableAdapter.Fill(Me.CabdataDataSet.Employees)
        Finally
            ' These run on OK, on Cancel and after the caught error. Each path ends with Delete
            ' off, the picker hidden and the navigator usable.
            Button4.Enabled = False
            ComboBox1.Visible = False
            EmployeesBindingNavigator.Enabled = True
        End Try


    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub PostalCodeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PostalCodeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' New customer follows the employee cycle: the navigator stays disabled until Save
            ' re-enables it.
            BindingNavigator1.Enabled = False
            Me.CustomersBindingSource.AddNew()
            ' Under Mono, AddNew leaves the position where it was. The new row is the last one.
            Me.CustomersBindingSource.MoveLast()
            Button7.Enabled = True
            Button5.Enabled = True
        Catch exNoNull As NoNullAllowedException
            MsgBox("Customer ID Can't be Blank")
            Button7.Enabled = False
            Button5.Enabled = False
            ' For a blank ID, Customers is refilled, which discards the unsaved row.
            Me.CustomersTableAdapter.Fill(Me.CabdataDataSet.Customers)
        Catch exNoDup As ConstraintException
            MsgBox("Customer ID already exists")
            Button7.Enabled = False
            Button5.Enabled = False
            CustomersBindingSource.MoveLast()
        Finally
            ' Finally turns Save back on even after a catch turned it off. In either error case
            ' Save ends enabled and Delete disabled.
            Button7.Enabled = True
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' bFlag becomes 1 when the save fails and an error is caught. The success message below
        ' depends on it.
        Dim bFlag As Integer
        Try
            ' The navigator is disabled while the save runs, and every path below re-enables it.
            BindingNavigator1.Enabled = False
            ComboBox2.Visible = False
            Me.Validate()


            Me.CustomersBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(CabdataDataSet)
            CustomersBindingSource.MoveLast()
            Button7.Enabled = False
            BindingNavigator1.Enabled = True
        Catch exNoNull As NoNullAllowedException
            MsgBox("Customer ID Can't be Blank")
            ' As after New, the reload drops the new row that has no ID.
            Me.CustomersTableAdapter.Fill(Me.CabdataDataSet.Customers)
            CustomersBindingSource.MoveLast()
            BindingNavigator1.Enabled = True
            bFlag = 1
        Catch exNoDup As ConstraintException
            MsgBox("Customer ID already exists")
            CustomersBindingSource.MoveLast()
            BindingNavigator1.Enabled = True
            bFlag = 1
        Catch ex As System.Exception
            MsgBox(ex.Message)
            ' Save is disabled below, so the reload drops the row that was not stored.
            Me.CustomersTableAdapter.Fill(Me.CabdataDataSet.Customers)
            CustomersBindingSource.MoveLast()
            BindingNavigator1.Enabled = True
            bFlag = 1
        Finally
            If bFlag = 0 Then
                MsgBox("Record Saved Successfully")
                BindingNavigator1.Enabled = True
            End If
            ' Save and Delete end disabled on success and on failure alike. Another edit needs New
            ' (Button6) or Modify (Button8) first.
            Button7.Enabled = False
            Button5.Enabled = False
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim bFlag As Integer
        Try
            Dim result = MsgBox("The Selected Record will be deleted. Are you sure?", MsgBoxStyle.OkCancel, "Delete Record")

            If result = MsgBoxResult.Ok Then
                Button7.Enabled = False
                ' RemoveCurrent throws InvalidOperationException when there is no current row,
                ' such as in an empty list. That exception is caught below and ignored, and only
                ' Finally runs.
                Me.CustomersBindingSource.RemoveCurrent()
                Me.Validate()
                Me.CustomersBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(CabdataDataSet)
                BindingNavigator1.Enabled = True
            End If
        Catch exPos As InvalidOperationException
        Catch exRef As Common.DbException
            MsgBox("Can't delete this record. This customer has related jobs")
            ' The refill brings back the customer row that could not be deleted.
            Me.CustomersTableAdapter.Fill(Me.CabdataDataSet.Customers)
            bFlag = 1
        Finally
            ' Whatever the outcome, Delete is disabled again and the ID picker hidden.
            Button5.Enabled = False
            ComboBox2.Visible = False
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Modify for customers shows the ID picker and turns on Save, Delete and the navigator.
        ComboBox2.Visible = True
        Button7.Enabled = True
        Button5.Enabled = True

        BindingNavigator1.Enabled = True
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The picker hides as soon as a value is chosen.
        ComboBox1.Visible = False
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TitleTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' A failure of this query is shown as a message rather than raised.
            Me.CustomersTableAdapter.FillBy(Me.CabdataDataSet.Customers)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub EmployeeIDTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EmployeeIDTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' The chosen customer ID goes into the job's text box only. It reaches the Job row when
        ' Button11_Click writes the box's binding.
        CustomerIDTextBox1.Text = ComboBox3.Text
        ComboBox3.Visible = False
    End Sub


    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Customer_NameTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Customer_NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TotalFareTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CustomerIDTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CustomerIDTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' As with ComboBox3, the chosen employee ID reaches the Job row only through the
        ' WriteValue in Button11_Click.
        EmployeeIDTextBox1.Text = ComboBox4.Text
        ComboBox4.Visible = False
    End Sub


    Private Sub BindingNavigator1_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ChargeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargeTextBox.TextChanged

        ' Total = charge + charge × tax% + card charge − charge × discount%. For charge 20, tax
        ' 20, card 1.5 and discount 10 this gives 20 + 4 + 1.5 − 2 = 23.5, shown as "£23.5". Val
        ' returns 0 for empty or non-numeric text, so a half-filled form still yields a total. "&"
        ' binds looser than the arithmetic, so the sum is computed first and then prefixed.
        TotalFareTextBox.Text = "£" & Val(ChargeTextBox.Text) + Val(ChargeTextBox.Text) * Val(SalesTaxRateTextBox.Text) / 100 + Val(CcChargesTextBox.Text) - Val(DiscountTextBox.Text) * Val(ChargeTextBox.Text) / 100
    End Sub

    Private Sub SalesTaxRateTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesTaxRateTextBox.TextChanged
        ' Same total as ChargeTextBox_TextChanged. A change to the formula must be made in each
        ' handler that repeats it.
        TotalFareTextBox.Text = "£" & Val(ChargeTextBox.Text) + Val(ChargeTextBox.Text) * Val(SalesTaxRateTextBox.Text) / 100 + Val(CcChargesTextBox.Text) - Val(DiscountTextBox.Text) * Val(ChargeTextBox.Text) / 100
    End Sub

    Private Sub DiscountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountTextBox.TextChanged
        ' Same total again, recomputed when the discount changes.
        TotalFareTextBox.Text = "£" & Val(ChargeTextBox.Text) + Val(ChargeTextBox.Text) * Val(SalesTaxRateTextBox.Text) / 100 + Val(CcChargesTextBox.Text) - Val(DiscountTextBox.Text) * Val(ChargeTextBox.Text) / 100
    End Sub
    Private Sub CcChargesTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcChargesTextBox.TextChanged
        ' Same total, recomputed when the card charge changes.
        TotalFareTextBox.Text = "£" & Val(ChargeTextBox.Text) + Val(ChargeTextBox.Text) * Val(SalesTaxRateTextBox.Text) / 100 + Val(CcChargesTextBox.Text) - Val(DiscountTextBox.Text) * Val(ChargeTextBox.Text) / 100
    End Sub
    Private Sub PayRateTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayRateTextBox.TextChanged
        ' Driver pay = pay rate% of the charge, for example 40 and 20 give "£8". Only a change to
        ' the pay rate recomputes it, so editing the charge afterwards leaves this box as it was.
        DriverPaidTextBox.Text = "£" & Val(PayRateTextBox.Text) * Val(ChargeTextBox.Text) / 100
    End Sub


    Private Sub SetDownTownTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SetDownStreetTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub InvoiceNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DriverPaidTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TimeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub MaskedTextBox1_ModifiedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MaskedTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' For strings, comparing with Nothing is the same as comparing with "", so an empty box
        ' counts as blank. Or evaluates both sides.
        If CustomerIDTextBox1.Text = Nothing Or EmployeeIDTextBox1.Text = Nothing Then
            MsgBox("Customer ID and Employee's ID can't be blank")
            ' The unsaved row that was being added is removed, and the Job table is refilled from
            ' the database.
            Me.JobBindingSource.RemoveCurrent()
            Me.JobTableAdapter.Fill(Me.CabdataDataSet.Job)
            ' After the failed save, the job controls are set as after a successful one: New on,
            ' Save and Delete off, pickers hidden.
            Button11.Enabled = False
            Button9.Enabled = False
            ComboBox3.Visible = False
            ComboBox4.Visible = False
            BindingNavigator2.Enabled = True
            Button10.Enabled = True

        Else
            Me.Validate()
            ' Under Mono, EndEdit does not pull the values of bound controls into the row, so the
            ' values that the code wrote into boxes, and the dates the pickers show, are written here.
            For Each box As Control In {OrderIdTextBox, CustomerIDTextBox1, EmployeeIDTextBox1, TotalFareTextBox, DriverPaidTextBox, OrderDateDateTimePicker, OnDateDateTimePicker}
                ' DataBindings(0) is taken as each control's binding to the Job row, so each
                ' listed control needs at least one binding. For the fare and pay boxes this write
                ' runs PoundsBinding_Parse.
                box.DataBindings(0).WriteValue()
            Next
            Me.JobBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(CabdataDataSet)
            ' AcceptChanges marks every remaining row in the data set, in any table, as unchanged.
            ' Anything still pending after UpdateAll is then no longer sent by a later save.
            Me.CabdataDataSet.AcceptChanges()

            ' Job is refilled and both lists move to their last row. The newly saved job is shown
            ' when it sorts last.
            Me.JobTableAdapter.Fill(Me.CabdataDataSet.Job)
            Me.JobBindingSource.MoveLast()
            Me.CustomersBindingSource.MoveLast()

            Button11.Enabled = False
            Button9.Enabled = False
            ComboBox3.Visible = False
            ComboBox4.Visible = False
            BindingNavigator2.Enabled = True

            Button10.Enabled = True
            MsgBox("Record Saved Successfully")
        End If

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim MaxOrderId As Integer
        Dim NewOrderId As Integer
        Try
            ' With no rows, MAX returns DBNull, CInt throws InvalidCastException and MaxOrderId
            ' stays 0, so the first ID is 1. With a highest ID of 41 the new job gets 42.
            MaxOrderId = CInt(Me.CabdataDataSet.Job.Compute("MAX(OrderId)", ""))

        Catch exNoNullable As InvalidCastException

        End Try
        NewOrderId = MaxOrderId + 1
        Me.JobBindingSource.AddNew()
        ' Under Mono, AddNew leaves the position where it was. The new row is the last one.
        Me.JobBindingSource.MoveLast()

        Button11.Enabled = True
        Button9.Enabled = True
        ComboBox3.Visible = True
        ComboBox4.Visible = True

        ' The ID goes into the box as text and reaches the row through the WriteValue in
        ' Button11_Click.
        OrderIdTextBox.Text = NewOrderId
        BindingNavigator2.Enabled = False
        ' Both branches leave the same state: navigator and New off, Save and Delete on, both
        ' pickers shown.
        If Not CustomerIDTextBox1.Text = Nothing Or Not EmployeeIDTextBox1.Text = Nothing Then
            BindingNavigator2.Enabled = False
            Button11.Enabled = True
            Button9.Enabled = True
            ComboBox3.Visible = True
            ComboBox4.Visible = True
            Button10.Enabled = False
        Else
            Button11.Enabled = True
            Button9.Enabled = True
            ComboBox3.Visible = True
            ComboBox4.Visible = True
            Button10.Enabled = False
        End If


    End Sub

    Private Sub CcChargesTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TotalFareTextBox.Text = "£" & Val(ChargeTextBox.Text) + Val(ChargeTextBox.Text) * Val(SalesTaxRateTextBox.Text) / 100 + Val(CcChargesTextBox.Text) - Val(DiscountTextBox.Text) * Val(ChargeTextBox.Text) / 100
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim result = MsgBox("The Selected Record will be deleted. Are you sure?", MsgBoxStyle.OkCancel, "Delete Record")
        If result = MsgBoxResult.Ok Then
            Try
                ' A job added with New and never saved is simply removed. A saved job is deleted
                ' in the database by UpdateAll.
                Me.JobBindingSource.RemoveCurrent()
                Me.Validate()
                Me.JobBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(CabdataDataSet)
                Me.JobTableAdapter.Fill(Me.CabdataDataSet.Job)
                Me.JobBindingSource.MoveLast()
                ComboBox3.Visible = False
                ComboBox4.Visible = False
                Button9.Enabled = False
                Button11.Enabled = False
                Button10.Enabled = True
            Catch exNotExist As ArgumentException

            Catch exRef As Common.DbException
                ' The database's own message is shown here, unlike the fixed texts on the customer
                ' and employee tabs.
                MsgBox(exRef.Message)
                ' The reload brings back the job that RemoveCurrent marked deleted.
                Me.JobTableAdapter.Fill(Me.CabdataDataSet.Job)
            Catch exPos As InvalidOperationException

            End Try


        Else
            ' Cancel also ends job edit mode: pickers hidden, Save and Delete off, New on.
            ComboBox3.Visible = False
            ComboBox4.Visible = False
            Button9.Enabled = False
            Button11.Enabled = False
            Button10.Enabled = True
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim startupPath = Application.StartupPath
        Dim endDate As Date
        Dim selectionFormula As String
        Dim customerId As String
        Dim DateTimePickerValue1 As Date
        Dim DateTimePickerValue0 As Date
        Dim DateTimePickerValue3 As String

        customerId = ComboBox5.Text

        DateTimePickerValue1 = CDate(DateTimePicker1.Text)

        endDate = CDate(DateTimePicker2.Text)

        DateTimePickerValue0 = CDate(Format(DateTimePicker1.Value, "dd/MM/yyyy"))

        DateTimePickerValue3 = DateTimePicker1.Text

        ' Each single quote in the customer ID is doubled so the ID stays inside its quoted
        ' formula literal. For customer C01 the formula selects that customer's jobs whose
        ' OrderDate falls between the two pickers' displayed dates, both ends included.
        selectionFormula = "{Job.CustomerID} = '" & customerId.Replace("'", "''") & "' AND {Job.OrderDate} in  CDateTime('" & DateTimePicker1.Text & "') to CDateTime('" & DateTimePicker2.Text & "')"

        CrystalReportViewer1.SelectionFormula = selectionFormula

        ' The report file is loaded from the program's own folder.
        CrystalReportViewer1.ReportSource = startupPath & "\CrystalReport4.rpt"


    End Sub

    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        ' Mono raises Enter again when the focus moves between two controls inside the tab, and a
        ' reload there would drop the record being edited. Only the first Enter after the tab was
        ' left reloads.
        If enteredTab Is TabPage1 Then Exit Sub
        enteredTab = TabPage1
        ' Customers is refilled, so rows saved from another tab are shown.
        Me.CustomersTableAdapter.Fill(Me.CabdataDataSet.Customers)
    End Sub
    Private Sub TabPage1_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles TabPage1.GiveFeedback

    End Sub

    Private Sub TabPage1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.GotFocus

    End Sub

    ''' <summary>The tab that was reloaded when it was entered, until it is left.</summary>
    Private enteredTab As TabPage

    Private Sub TabPage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Leave, TabPage2.Leave, TabPage3.Leave
        ' Leaving any of the three tabs clears the mark, so the next Enter of any of them reloads.
        ' TabPage4's Enter does not set the mark.
        enteredTab = Nothing
    End Sub

    ''' <summary>
    ''' Employees is reloaded each time this tab is entered, so it shows rows saved elsewhere.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        ' See TabPage1_Enter.
        If enteredTab Is TabPage2 Then Exit Sub
        enteredTab = TabPage2
        Me.EmployeesTableAdapter.Fill(Me.CabdataDataSet.Employees)
    End Sub

    Private Sub TabPage2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.GotFocus

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CustomerIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CustomerIDTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' The picker hides as soon as a value is chosen.
        ComboBox2.Visible = False
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter

    End Sub


    Private Sub TabPage4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.GotFocus

    End Sub

    Private Sub CompanyOrDepartmentTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Modify for jobs turns on every job control, including New and the navigator.
        ComboBox3.Visible = True
        ComboBox4.Visible = True
        Button9.Enabled = True
        Button11.Enabled = True
        Button10.Enabled = True
        BindingNavigator2.Enabled = True

    End Sub

    Private Sub OrderDateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnDateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        ' See TabPage1_Enter.
        If enteredTab Is TabPage3 Then Exit Sub
        enteredTab = TabPage3
        ' Customers is refilled along with Job.
        Me.CustomersTableAdapter.Fill(Me.CabdataDataSet.Customers)
        Me.JobTableAdapter.Fill(Me.CabdataDataSet.Job)
    End Sub

    Private Sub TabPage3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.GotFocus

    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click

    End Sub

    ''' <summary>
    ''' Modify opens the invoice header's boxes for editing.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        SetCompanyInfoEnabled(True)
    End Sub

    ''' <summary>
    ''' Saves the invoice header and locks its boxes again.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' There is no Try here, so a failing UpdateAll propagates. The message is then not shown
        ' and the boxes stay enabled.
        Me.Validate()
        Me.CompanyInfoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(CabdataDataSet)
        MsgBox("Record Saved Successfully")
        SetCompanyInfoEnabled(False)
    End Sub

    Private Sub SetCompanyInfoEnabled(ByVal enabled As Boolean)
        ' Only the eight boxes listed follow Modify and Save. A new header box must be added here
        ' to be locked and unlocked with them.
        For Each box As TextBox In {CompanyNameTextBox1, AddressTextBox1, PhoneTextBox, FaxTextBox, EmailTextBox, WebTextBox, BankDetailsTextBox, PaymentTermsTextBox}
            box.Enabled = enabled
        Next
    End Sub

End Class
