'The typed DataSet of 001_myDataVouchers.
Public Class DataSetTests
    ''' <summary>
    ''' Fills a row through AddInvoicesRow in the order of its parameters and returns it. InvoiceID
    ''' gets its number from the table, as the asserts below show.
    ''' </summary>
    Private Shared Function AddInvoice(table As Invoices.InvoicesDataTable, invoiceNo As String) As Invoices.InvoicesRow
        Return table.AddInvoicesRow(False, New Date(2026, 12, 1), "", "Customer", 1, "", 10.0, 8.0, 2.0, 0.0, "EUR", "", "", "", invoiceNo, "", "", 0, "", Nothing, "", Nothing, Nothing, "", "11.1", False, False, "A", False)
    End Function

    ''' <summary>
    ''' A row from NewInvoicesRow with only InvoiceNo set still gets the next number, 1. Once the
    ''' first row is removed, ID 0 is not found and one row is left.
    ''' </summary>
    <Fact>
    Public Sub InvoicesAreNumberedFoundAndRemoved()
        Dim ds As New Invoices()
        Dim first As Invoices.InvoicesRow = AddInvoice(ds.Invoices, "1")
        Dim second As Invoices.InvoicesRow = ds.Invoices.NewInvoicesRow()
        second("InvoiceNo") = "2"
        ds.Invoices.AddInvoicesRow(second)

        Assert.Equal(0, first("InvoiceID"))
        Assert.Equal(1, second("InvoiceID"))
        Assert.Same(second, ds.Invoices.FindByInvoiceID(1))
        ds.Invoices.RemoveInvoicesRow(first)
        Assert.Null(ds.Invoices.FindByInvoiceID(0))
        Assert.Equal(1, ds.Invoices.Count)
    End Sub

    ''' <summary>
    ''' Adding then removing one row must raise the four events in this order, each with its typed
    ''' action. The Deleted handler reads only the action.
    ''' </summary>
    <Fact>
    Public Sub RowChangesAreToldWithTheTypedRowAndAction()
        Dim ds As New Invoices()
        Dim told As New List(Of String)
        AddHandler ds.Invoices.InvoicesRowChanging, Sub(s, e) told.Add("Changing " & e.Action.ToString() & " " & CStr(e.Row("InvoiceNo")))
        AddHandler ds.Invoices.InvoicesRowChanged, Sub(s, e) told.Add("Changed " & e.Action.ToString() & " " & CStr(e.Row("InvoiceNo")))
        AddHandler ds.Invoices.InvoicesRowDeleting, Sub(s, e) told.Add("Deleting " & e.Action.ToString() & " " & CStr(e.Row("InvoiceNo")))
        AddHandler ds.Invoices.InvoicesRowDeleted, Sub(s, e) told.Add("Deleted " & e.Action.ToString())

        Dim row As Invoices.InvoicesRow = AddInvoice(ds.Invoices, "7")
        ds.Invoices.RemoveInvoicesRow(row)

        Assert.Equal({"Changing Add 7", "Changed Add 7", "Deleting Delete 7", "Deleted Delete"}, told)
    End Sub

    ''' <summary>
    ''' A clone has the same column names in the same order and no rows, yet numbers and finds its
    ''' own rows. A copy keeps the one row.
    ''' </summary>
    <Fact>
    Public Sub CloneIsATypedTableWithTheSameColumns()
        Dim ds As New Invoices()
        AddInvoice(ds.Invoices, "1")

        Dim clone As Invoices.InvoicesDataTable = CType(ds.Invoices.Clone(), Invoices.InvoicesDataTable)

        Assert.Equal(ds.Invoices.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName), clone.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(0, clone.Count)
        Dim row As Invoices.InvoicesRow = AddInvoice(clone, "2")
        Assert.Same(row, clone.FindByInvoiceID(CInt(row("InvoiceID"))))
        'A copy of the whole set, and a clone of the lines table, hold their own typed tables and columns.
        Dim copy As Invoices = CType(ds.Copy(), Invoices)
        Assert.Same(copy, copy.Invoices.DataSet)
        Assert.Equal(1, copy.Invoices.Count)
        Dim details As Invoices.InvoiceDetailsDataTable = CType(ds.InvoiceDetails.Clone(), Invoices.InvoiceDetailsDataTable)
        Assert.Same(details, details.InvoiceDetailIDColumn.Table)
    End Sub

    <Fact>
    Public Sub TypedTableSchemaAddsTheDataSetSchemaOnce()
        Dim xs As New Xml.Schema.XmlSchemaSet()

        Dim invoicesType As Xml.Schema.XmlSchemaComplexType = Invoices.InvoicesDataTable.GetTypedTableSchema(xs)
        Dim detailsType As Xml.Schema.XmlSchemaComplexType = Invoices.InvoiceDetailsDataTable.GetTypedTableSchema(xs)

        Assert.Equal(1, xs.Count)
        Assert.Equal("http://tempuri.org/dsAADE_Invoices.xsd", xs.Schemas().Cast(Of Xml.Schema.XmlSchema).Single().TargetNamespace)
        Assert.Equal("InvoicesDataTable", CType(invoicesType.Attributes(1), Xml.Schema.XmlSchemaAttribute).FixedValue)
        Assert.Equal("InvoiceDetailsDataTable", CType(detailsType.Attributes(1), Xml.Schema.XmlSchemaAttribute).FixedValue)
        'XML serialization finds the method by the name in the attribute.
        Dim mapping As Xml.Serialization.XmlTypeMapping = New Xml.Serialization.XmlReflectionImporter().ImportTypeMapping(GetType(Invoices.InvoiceDetailsDataTable))
        Assert.Equal("InvoiceDetailsDataTable", mapping.TypeName)
    End Sub

    ''' <summary>
    ''' The line with Nothing as its ID gets 0, and the empty line gets 1. Both are typed rows, with
    ''' values placed by column position.
    ''' </summary>
    <Fact>
    Public Sub InvoiceDetailsHoldTypedNumberedRows()
        Dim ds As New Invoices()
        Dim details As Invoices.InvoiceDetailsDataTable = ds.InvoiceDetails

        details.Rows.Add(Nothing, 0, New Date(2026, 12, 1), "Customer", "123456789", 7000, "category1_1", "E3_561_001", "Fees", 124.0, 1, Nothing, 24.0, 100.0, "Issuer", "987654321")
        details.Rows.Add()

        Assert.IsType(Of Invoices.InvoiceDetailsRow)(details.Rows(1))
        Assert.Equal({0, 1}, details.Rows.Cast(Of DataRow).Select(Function(r) r(details.InvoiceDetailIDColumn)))
        Assert.Equal(124.0, details.Rows(0)("GrossAmount"))
        Assert.Equal("Customer", details.Rows(0)(details.counterPartNameColumn))
    End Sub
End Class
