''' <summary>
''' Lists a branch's earlier invoices for one school, lets the user tick which ones count as sent,
''' and writes those ticks back. Choosing a branch loads its schools. Search builds IService from
''' the branch value's text before the first dot, reloads the Invoices table and shows the row count
''' and gross total. OK sends each row's MyDataSent flag through IService, logs the result, reports
''' it and searches again, so it relies on the IService that the last Search set.
''' </summary>
Public Class WaitForm
    Public IService As InvoiceService

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If DsAADE_Invoices1.Invoices.Count > 0 Then
            LogService.WriteLog(String.Format("Invoices Count : {0}", DsAADE_Invoices1.Invoices.Count))
            For Each aRow As DataRow In DsAADE_Invoices1.Invoices.Rows
                ' Every row is sent, ticked or not, so unticked rows are written back as not sent
                ' too.
                IService.UpdatePrevious(CLng(aRow("InvoiceID")), CBool(aRow("MyDataSent")))
            Next

            ' Only ticked rows with a gross amount of zero or more are counted, so a ticked
            ' negative row is updated but left out of this number and the message.
            LogService.WriteLog(String.Format("Invoices Updated : {0}", DsAADE_Invoices1.Invoices.Select("MyDataSent=1 AND totalGrossAmount>=0").Length))
            LogService.WriteLog("-----------------------------------------------------------")
        End If
        ' Shown even when the list is empty, and then it reports zero.
        MessageBox.Show(String.Format("Ενημερώθηκαν {0} παραστατικά προς αποστολή", DsAADE_Invoices1.Invoices.Select("MyDataSent=1 AND totalGrossAmount>=0").Length))
        ' Reloading shows the stored state after the update.
        Search()
    End Sub

    Private Sub Search()
        Dim Subdomain As String
        If cmbBranches.SelectedValue IsNot Nothing Then
            Subdomain = CType(cmbBranches.SelectedValue, String)
            ' A value such as "north.host" becomes "north".
            Subdomain = Subdomain.Split("."c)(0)
            IService = New InvoiceService(Subdomain, String.Empty, String.Empty)
            DsAADE_Invoices1.Clear()
            DsAADE_Invoices1.Merge(IService.FetchPreviousInvoices(CInt(cmbSchoolID.SelectedValue)))
            Dim Total As Decimal = 0D
            ' SUM over no rows gives DBNull, which Convert.ToDecimal would reject, so an empty
            ' list keeps Total at zero.
            If DsAADE_Invoices1.Invoices.Count > 0 Then
                Total = Convert.ToDecimal(DsAADE_Invoices1.Invoices.Compute("SUM(totalGrossAmount)", ""))
            End If
            lblCount.Text = String.Format("Πλήθος αποδείξεων :{0}", DsAADE_Invoices1.Invoices.Count.ToString("n0"))
            lblSum.Text = String.Format("Σύνολο :{0}", Total.ToString("n2"))
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Search()
    End Sub

    Private Sub radioBtnCheckAll_CheckedChanged(sender As Object, e As EventArgs) Handles radioBtnCheckAll.CheckedChanged
        If radioBtnCheckAll.Checked Then
            ' Clearing the other button keeps the two choices exclusive.
            radioBtnUncheck.Checked = False
            For Each aRow As DataRow In DsAADE_Invoices1.Invoices.Rows
                ' Rows with a blank Series or InvoiceNo keep their current flag.
                If Convert.ToString(aRow("Series")).Trim.Length > 0 AndAlso Convert.ToString(aRow("InvoiceNo")).Trim.Length > 0 Then
                    aRow("myDataSent") = True
                End If
            Next
        End If
    End Sub

    Private Sub radioBtnUncheck_CheckedChanged(sender As Object, e As EventArgs) Handles radioBtnUncheck.CheckedChanged
        If radioBtnUncheck.Checked Then
            radioBtnCheckAll.Checked = False
            For Each aRow As DataRow In DsAADE_Invoices1.Invoices.Rows
                aRow("myDataSent") = False
            Next
        End If
    End Sub

    Private Sub cmbBranches_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbBranches.SelectedValueChanged
        If cmbBranches.SelectedValue IsNot Nothing Then
            Dim Subdomain As String
            Subdomain = CType(cmbBranches.SelectedValue, String)
            Subdomain = Subdomain.Split("."c)(0)
            ' A service of its own: IService stays on the branch whose invoices are listed, for OK.
            Dim Service As New InvoiceService(Subdomain, String.Empty, String.Empty)
            DsSchools1.Clear()
            DsSchools1.Merge(Service.FetchSchools(Subdomain))
            ' After the school list reloads, no school is left selected.
            cmbSchoolID.SelectedIndex = -1
        End If
    End Sub

    Private Sub btnClearSchools_Click(sender As Object, e As EventArgs) Handles btnClearSchools.Click
        cmbSchoolID.SelectedIndex = -1
        ' Under Mono the first -1 moves a later school back to the first one; the second leaves none chosen.
        cmbSchoolID.SelectedIndex = -1
    End Sub
End Class
