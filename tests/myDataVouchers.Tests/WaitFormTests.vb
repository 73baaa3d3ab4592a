<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'WaitForm as the start opens it, on rows that each test puts in the branch databases north and south.
Public Class WaitFormTests
    ''' <summary>
    ''' The same file that LogService writes to. Each test deletes it first, so the log assertions
    ''' see only that test's lines.
    ''' </summary>
    Private Shared ReadOnly LogFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "myDataVouchersPrevious.log")

    Shared Sub New()
        'An error in the form fails the test instead of waiting in an error dialog.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts from these rows. In north,
    ''' invoices 1 to 4 have no Mark, ordered by date as 4, 2, 3, 1, and invoice 5 is marked and
    ''' never listed. Invoice 2 is already sent, and invoice 3 has an empty Series. South has a
    ''' school and no invoices.
    ''' </summary>
    Public Sub New()
        Sql("north", "DELETE FROM Invoices; DELETE FROM SCHOOLS;" &
            "INSERT INTO SCHOOLS VALUES (1, 'Σχολή Α'), (2, 'Σχολή Β');" &
            "INSERT INTO Invoices (InvoiceID, SCHOOL_ID, InvoiceDate, Series, InvoiceNo, totalGrossAmount, Mark, MyDataSent) VALUES " &
            "(1, 1, '2026-11-04', 'A', '4', 100, NULL, 0), (2, 2, '2026-11-02', 'B', '2', 50.5, NULL, 1), (3, 1, '2026-11-03', '', '3', 20, NULL, 0)," &
            "(4, 1, '2026-11-01', 'A', '1', -10, '', 0), (5, 1, '2026-10-01', 'A', '5', 70, '400001234567', 0)")
        Sql("south", "DELETE FROM Invoices; DELETE FROM SCHOOLS; INSERT INTO SCHOOLS VALUES (7, 'Σχολή Νότου')")
        ' File.Delete does nothing when the file does not exist yet.
        IO.File.Delete(LogFile)
    End Sub

    ''' <summary>
    ''' Opens a connection to the named branch database for each call. ExecuteScalar returns the
    ''' first column of the first row; that is how the GROUP_CONCAT checks are read, while seeding
    ''' ignores the result.
    ''' </summary>
    Private Shared Function Sql(database As String, text As String) As Object
        Dim builder As New MySqlConnectionStringBuilder(Configuration.ConfigurationManager.ConnectionStrings("myDataVouchers").ConnectionString) With {.Database = database}
        Using connection As New MySqlConnection(builder.ConnectionString), command As New MySqlCommand(text, connection)
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    'Runs the program's start and, once WaitForm is up, the steps on it; then clicks Cancel, which must end the start.
    Private Shared Function Run(steps As Action(Of WaitForm)) As WaitForm
        Dim form As WaitForm = Nothing
        Dim failure As Exception = Nothing
        ' A Windows Forms timer ticks on the UI thread inside the ShowDialog loop, so the steps
        ' run on the form's thread while Program.Main blocks.
        Dim timer As New Timer() With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Stopped first, so the steps run once even if they take longer
                                   ' than the interval.
                                   timer.Stop()
                                   form = Application.OpenForms.OfType(Of WaitForm)().Single()
                                   Try
                                       steps(form)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   form.btnCancel.PerformClick()
                               End Sub
        timer.Start()
        Program.Main()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Return form
    End Function

    ''' <summary>
    ''' The values of one column, in the row order of the form's invoice table.
    ''' </summary>
    Private Shared Function Rows(form As WaitForm, column As String) As Object()
        Return form.DsAADE_Invoices1.Invoices.Rows.Cast(Of DataRow)().Select(Function(r) r(column)).ToArray()
    End Function

    ''' <summary>
    ''' GetItemText gives the text the combo displays for each item, through its display member, so
    ''' the tests compare names as shown.
    ''' </summary>
    Private Shared Function ItemTexts(combo As ComboBox) As String()
        Return combo.Items.Cast(Of Object)().Select(Function(i) combo.GetItemText(i)).ToArray()
    End Function

    'Clicks OK, closes the message that it shows and returns that message.
    Private Shared Function ClickOK(form As WaitForm) As Form
        Dim message As Form = Nothing
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    message = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                    If message IsNot Nothing Then closer.Stop() : message.Close()
                                End Sub
        closer.Start()
        form.btnOK.PerformClick()
        closer.Dispose()
        Return message
    End Function

    ''' <summary>
    ''' The branches come from Branches.xml, and the first is chosen on start. Its value "north.mdb"
    ''' names the north database through the text before the dot.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheBranches()
        Run(Sub(form)
                Assert.True(form.Visible)
                Assert.Equal({"Βόρειο Παράρτημα", "Νότιο Παράρτημα"}, ItemTexts(form.cmbBranches))
                Assert.Equal("north.mdb", form.cmbBranches.SelectedValue)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each change of branch reloads that branch's schools and leaves none chosen.
    ''' </summary>
    <Fact>
    Public Sub ChoosingABranchListsItsSchoolsWithNoneChosen()
        Run(Sub(form)
                form.cmbBranches.SelectedIndex = 1
                Assert.Equal({"Σχολή Νότου"}, ItemTexts(form.cmbSchoolID))
                Assert.Equal(-1, form.cmbSchoolID.SelectedIndex)
                form.cmbBranches.SelectedIndex = 0
                Assert.Equal({"Σχολή Α", "Σχολή Β"}, ItemTexts(form.cmbSchoolID))
                Assert.Equal(-1, form.cmbSchoolID.SelectedIndex)
            End Sub)
    End Sub

    ''' <summary>
    ''' School 1 has unsent invoices 4, 3 and 1 in date order. The sum is -10 + 20 + 100 = 110.
    ''' </summary>
    <Fact>
    Public Sub SearchListsTheChosenSchoolsUnsentInvoicesByDateWithCountAndSum()
        Run(Sub(form)
                form.cmbSchoolID.SelectedIndex = 0
                form.btnSearch.PerformClick()
                Assert.Equal({4, 3, 1}, Rows(form, "InvoiceID"))
                Assert.Equal(3, form.DataGridView1.Rows.Count)
                Assert.Equal("Πλήθος αποδείξεων :3", form.lblCount.Text)
                Assert.Equal("Σύνολο :" & 110D.ToString("n2"), form.lblSum.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' No school chosen searches every school: 4, 2, 3, 1. Invoice 2 adds 50.5, giving 160.5;
    ''' invoice 5 stays out because it has a Mark.
    ''' </summary>
    <Fact>
    Public Sub ClearingTheSchoolSearchesAllSchools()
        Run(Sub(form)
                form.cmbSchoolID.SelectedIndex = 1
                form.btnClearSchools.PerformClick()
                Assert.Equal(-1, form.cmbSchoolID.SelectedIndex)
                form.btnSearch.PerformClick()
                Assert.Equal({4, 2, 3, 1}, Rows(form, "InvoiceID"))
                Assert.Equal("Σύνολο :" & 160.5D.ToString("n2"), form.lblSum.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' South has no invoices, so the count and the sum both show 0.
    ''' </summary>
    <Fact>
    Public Sub SearchOfABranchWithNoInvoicesShowsZero()
        Run(Sub(form)
                form.cmbBranches.SelectedIndex = 1
                form.btnSearch.PerformClick()
                Assert.Equal("Πλήθος αποδείξεων :0", form.lblCount.Text)
                Assert.Equal("Σύνολο :" & 0D.ToString("n2"), form.lblSum.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' In the order 4, 2, 3, 1, check-all ticks every row except invoice 3, whose Series is empty.
    ''' Uncheck clears every row, including invoice 2, which was stored as sent.
    ''' </summary>
    <Fact>
    Public Sub CheckAllPassesOverRowsWithNoSeriesOrNumberAndUncheckClearsAll()
        Run(Sub(form)
                form.btnSearch.PerformClick()
                form.radioBtnCheckAll.Checked = True
                Assert.Equal({True, True, False, True}, Rows(form, "MyDataSent"))
                form.radioBtnUncheck.Checked = True
                Assert.False(form.radioBtnCheckAll.Checked)
                Assert.Equal({False, False, False, False}, Rows(form, "MyDataSent"))
            End Sub)
    End Sub

    ''' <summary>
    ''' After check-all, unticking invoice 2 leaves 1 and 4 ticked and 2 and 3 not. Every tick is
    ''' written, so the database then holds 1 and 4 as sent and 2 no longer. The log counts the 4
    ''' listed rows and 1 update.
    ''' </summary>
    <Fact>
    Public Sub OkStoresEveryTickLogsAndSearchesAgain()
        Dim message As Form = Nothing
        Run(Sub(form)
                form.btnSearch.PerformClick()
                form.radioBtnCheckAll.Checked = True
                form.DsAADE_Invoices1.Invoices.FindByInvoiceID(2)("MyDataSent") = False
                message = ClickOK(form)
                'Searched again: the rows are read anew, with the ticks as stored.
                Assert.Null(form.DsAADE_Invoices1.GetChanges())
                Assert.Equal({True, False, False, True}, Rows(form, "MyDataSent"))
            End Sub)

        Assert.NotNull(message)
        Assert.Equal("1,4", String.Join(",", Sql("north", "SELECT GROUP_CONCAT(InvoiceID ORDER BY InvoiceID) FROM Invoices WHERE MyDataSent = 1")))
        Dim log As String() = IO.File.ReadAllLines(LogFile)
        Assert.Equal(3, log.Length)
        Assert.EndsWith(" Invoices Count : 4", log(0))
        'Invoice 4 is ticked but its amount is negative.
        Assert.EndsWith(" Invoices Updated : 1", log(1))
        Assert.Matches("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d -+$", log(2))
    End Sub

    ''' <summary>
    ''' The ticks go to north, the branch the rows were listed from, even though south is chosen
    ''' before OK. Check-all ticked 4, 2 and 1.
    ''' </summary>
    <Fact>
    Public Sub OkStoresTheTicksInTheListedBranchAfterAnotherBranchIsChosen()
        Run(Sub(form)
                form.btnSearch.PerformClick()
                form.radioBtnCheckAll.Checked = True
                form.cmbBranches.SelectedIndex = 1
                ClickOK(form)
            End Sub)

        Assert.Equal("1,2,4", String.Join(",", Sql("north", "SELECT GROUP_CONCAT(InvoiceID ORDER BY InvoiceID) FROM Invoices WHERE MyDataSent = 1")))
    End Sub

    ''' <summary>
    ''' Cancel sets DialogResult to Cancel, which ends ShowDialog. The Using block in Main then
    ''' disposes the form, so no form is left open.
    ''' </summary>
    <Fact>
    Public Sub CancelClosesTheDialog()
        Dim form As WaitForm = Run(Sub(f) Assert.True(f.Visible))
        Assert.Equal(DialogResult.Cancel, form.DialogResult)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
