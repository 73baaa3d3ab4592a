'The start: WaitForm, with the branches of Branches.xml beside the exe, shown as a dialog, since its Cancel
'button only sets DialogResult.
Module Program
    Public Sub Main()
        Application.EnableVisualStyles()
        Using Form As New WaitForm()
            Form.DsBranches1.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Branches.xml"))
            Form.ShowDialog()
        End Using
    End Sub
End Module
