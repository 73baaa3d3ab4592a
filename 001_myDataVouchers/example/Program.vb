'An example of the library in use: two invoices in a dsAADE_Invoices, one found by its ID, then the whole set as XML.
Module Program
    Sub Main()
        Dim ds As New myDataVouchers.dsAADE_Invoices()
        For Each invoiceNo As String In {"101", "102"}
            Dim row As myDataVouchers.dsAADE_Invoices.InvoicesRow = ds.Invoices.NewInvoicesRow()
            row("InvoiceDate") = New Date(2026, 12, 1)
            row("Series") = "A"
            row("InvoiceNo") = invoiceNo
            row("counterPartName") = "Customer " & invoiceNo
            row("totalGrossAmount") = 124.0
            row("MyDataSent") = False
            ds.Invoices.AddInvoicesRow(row)
        Next

        'The table numbers InvoiceID from 0, so the second invoice has ID 1.
        Dim found As myDataVouchers.dsAADE_Invoices.InvoicesRow = ds.Invoices.FindByInvoiceID(1)
        Console.WriteLine("Found invoice {0}: {1}-{2}, {3}, {4}", found("InvoiceID"), found("Series"), found("InvoiceNo"), found("counterPartName"), found("totalGrossAmount"))
        Console.WriteLine(ds.GetXml())
    End Sub
End Module
