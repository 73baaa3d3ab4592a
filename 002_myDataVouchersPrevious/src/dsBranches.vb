'''<summary>
'''The branches: a row each, with its name and its MDBNAME, whose text before the first dot is the branch's subdomain.
'''</summary>
Partial Public Class dsBranches
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsBranches"
        Dim table As Global.System.Data.DataTable = MyBase.Tables.Add("BRANCHES")
        table.Columns.Add("BRANCHNAME", GetType(String))
        table.Columns.Add("MDBNAME", GetType(String))
    End Sub
End Class
