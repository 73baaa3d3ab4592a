'''<summary>
'''The schools of a branch.
'''</summary>
Partial Public Class dsSchools
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Creates the SCHOOLS table with SCHOOL_ID and NAME. These are the names FetchSchools selects,
    ''' so Fill puts the values into these typed columns rather than adding new ones.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsSchools"
        Dim table As Global.System.Data.DataTable = MyBase.Tables.Add("SCHOOLS")
        table.Columns.Add("SCHOOL_ID", GetType(Integer))
        table.Columns.Add("NAME", GetType(String))
    End Sub
End Class
