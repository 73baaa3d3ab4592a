Option Strict Off
Option Explicit On

'The parts of the typed DataSet dsAADE_Invoices that its designer file does not hold.
'No Namespace statement: each part that compiles this file holds the class in its own root namespace.
Partial Public Class dsAADE_Invoices
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The typed handle to the "Invoices" table in Tables. InitClass sets it on construction, and
    ''' InitVars points it again at the table a clone or copy really holds, so the Invoices property
    ''' never hands back another set's table.
    ''' </summary>
    Private tableInvoices As InvoicesDataTable
    
    ''' <summary>
    ''' The typed handle to the "InvoiceDetails" table. It is kept in step with Tables the same way
    ''' as tableInvoices, by InitClass and then InitVars.
    ''' </summary>
    Private tableInvoiceDetails As InvoiceDetailsDataTable
    
    ''' <summary>
    ''' Builds the set the same way every time: InitClass creates the two typed tables and adds them
    ''' to Tables. It runs between BeginInit and EndInit, so the set is still initializing while its
    ''' tables and settings go in.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the stored field rather than looking the table up in Tables by name.
    ''' Browsable(false) keeps it out of the property grid. Content serialization makes the designer
    ''' write the table's contents instead of assigning a new table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public ReadOnly Property Invoices() As InvoicesDataTable
        Get
            Return Me.tableInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public ReadOnly Property InvoiceDetails() As InvoiceDetailsDataTable
        Get
            Return Me.tableInvoiceDetails
        End Get
    End Property
    
    ''' <summary>
    ''' The base clone carries the schema of both tables but no rows. The typed fields of the new
    ''' object must then be pointed at its own tables, which InitVars does by name. The cast relies
    ''' on the base clone being of this same type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAADE_Invoices = CType(MyBase.Clone,dsAADE_Invoices)
        cln.InitVars
        ' SchemaSerializationMode is copied across here explicitly, so the clone keeps the mode of
        ' its source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Produces the schema object by round-tripping the set's own XSD through memory:
    ''' WriteXmlSchema writes it out and XmlSchema.Read parses it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Without this rewind the reader would start
        ' there, find no schema and fail.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Looks both tables up by their names and casts them to the typed classes. A table that is
    ''' absent leaves its field Nothing and is skipped, so InitVars is never called on Nothing. A
    ''' table of that name that is not of the typed class makes the CType throw.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Sub InitVars()
        Me.tableInvoices = CType(MyBase.Tables("Invoices"),InvoicesDataTable)
        If (Not (Me.tableInvoices) Is Nothing) Then
            Me.tableInvoices.InitVars
        End If
        Me.tableInvoiceDetails = CType(MyBase.Tables("InvoiceDetails"),InvoiceDetailsDataTable)
        If (Not (Me.tableInvoiceDetails) Is Nothing) Then
            Me.tableInvoiceDetails.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set's name, Namespace (the target namespace the schema test expects), constraint
    ''' checking and schema mode, then adds Invoices before InvoiceDetails. EnforceConstraints true
    ''' means a unique key such as InvoiceDetailID is checked on each change, not deferred.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAADE_Invoices"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAADE_Invoices.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInvoices = New InvoicesDataTable()
        MyBase.Tables.Add(Me.tableInvoices)
        Me.tableInvoiceDetails = New InvoiceDetailsDataTable()
        MyBase.Tables.Add(Me.tableInvoiceDetails)
    End Sub
    
    ''' <summary>
    ''' The handler type for the typed row events. In the tests, lambdas on InvoicesRowChanging,
    ''' Changed, Deleting and Deleted read e.Row and e.Action from an InvoicesRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub InvoicesRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoicesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InvoicesDataTable
        
        ''' <summary>
        ''' Each of these fields holds one column of the table, named by the text after "column".
        ''' The example and the tests rely on InvoiceID being numbered from 0 by the table: the
        ''' second row added has ID 1 and is the one FindByInvoiceID(1) returns.
        ''' </summary>
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnCANCELLED As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columncounterPartVatNumber As Global.System.Data.DataColumn
        
        Private columncounterPartName As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnPaymentInfo As Global.System.Data.DataColumn
        
        Private columntotalGrossAmount As Global.System.Data.DataColumn
        
        Private columnTotalNETAmount As Global.System.Data.DataColumn
        
        Private columnTotalVatAmount As Global.System.Data.DataColumn
        
        Private columnTotalTAXAmount As Global.System.Data.DataColumn
        
        Private columnInvoiceCurrency As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columncounterPartStreet As Global.System.Data.DataColumn
        
        Private columnmyDataSeries As Global.System.Data.DataColumn
        
        Private columnInvoiceNo As Global.System.Data.DataColumn
        
        Private columnIssuerName As Global.System.Data.DataColumn
        
        Private columnIssuerVatNumber As Global.System.Data.DataColumn
        
        Private columnIssuerBranch As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Mark is what the service filters on: only rows whose Mark is NULL or empty are fetched
        ''' as not yet sent.
        ''' </summary>
        Private columnMark As Global.System.Data.DataColumn
        
        Private columnMarkDate As Global.System.Data.DataColumn
        
        Private columnCancellationMark As Global.System.Data.DataColumn
        
        Private columnCancellationDate As Global.System.Data.DataColumn
        
        Private columnDateUpdated As Global.System.Data.DataColumn
        
        Private columnmyDataResponse As Global.System.Data.DataColumn
        
        Private columnmyDataInvoiceType As Global.System.Data.DataColumn
        
        Private columnIsPayroll As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MyDataSent is the flag that the form's ticks set and that UpdatePrevious writes back per
        ''' InvoiceID.
        ''' </summary>
        Private columnMyDataSent As Global.System.Data.DataColumn
        
        Private columnSeries As Global.System.Data.DataColumn
        
        Private columnIsCreditNote As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the table already carries the name "Invoices" that
        ''' the set's InitVars looks up when it re-binds a clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Invoices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' A shortcut for Rows.Count. The tests see 1 after one of two rows is removed, and 0 on a
        ''' fresh clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
    
    Partial Public Class InvoiceDetailsDataTable
        
        ''' <summary>
        ''' The base clone copies the columns and the unique constraint but no rows. InitVars then
        ''' re-points every column field at the clone's own columns; the tests check this through
        ''' details.InvoiceDetailIDColumn.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceDetailsDataTable = CType(MyBase.Clone,InvoiceDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Re-binds each column field by name after a clone. A name the table lacks gives Nothing
        ''' for that field, since the Columns indexer by name returns Nothing when nothing matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnInvoiceDetailID = MyBase.Columns("InvoiceDetailID")
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columncounterPartName = MyBase.Columns("counterPartName")
            Me.columncounterPartvatNumber = MyBase.Columns("counterPartvatNumber")
            Me.columnAccountID = MyBase.Columns("AccountID")
            Me.columnmyDataCategory = MyBase.Columns("myDataCategory")
            Me.columnmyDataCode = MyBase.Columns("myDataCode")
            Me.columnExplanation = MyBase.Columns("Explanation")
            Me.columnGrossAmount = MyBase.Columns("GrossAmount")
            Me.columnmyDataVatCategory = MyBase.Columns("myDataVatCategory")
            Me.columnmyDataVatExemptionCategory = MyBase.Columns("myDataVatExemptionCategory")
            Me.columnVatAmount = MyBase.Columns("VatAmount")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnissuerName = MyBase.Columns("issuerName")
            Me.columnIssuerVatNumber = MyBase.Columns("IssuerVatNumber")
        End Sub
        
        ''' <summary>
        ''' Adds the 16 columns in a fixed order. That order is the order Rows.Add takes its values
        ''' in. In the tests, 16 positional values put 124.0 into GrossAmount (10th) and "Customer"
        ''' into counterPartName (4th).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnInvoiceDetailID = New Global.System.Data.DataColumn("InvoiceDetailID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDetailID)
            Me.columnInvoiceID = New Global.System.Data.DataColumn("InvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceID)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columncounterPartName = New Global.System.Data.DataColumn("counterPartName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncounterPartName)
            Me.columncounterPartvatNumber = New Global.System.Data.DataColumn("counterPartvatNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncounterPartvatNumber)
            Me.columnAccountID = New Global.System.Data.DataColumn("AccountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountID)
            Me.columnmyDataCategory = New Global.System.Data.DataColumn("myDataCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmyDataCategory)
            Me.columnmyDataCode = New Global.System.Data.DataColumn("myDataCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmyDataCode)
            Me.columnExplanation = New Global.System.Data.DataColumn("Explanation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExplanation)
            ' Amounts are Double. GrossAmount, VatAmount and NetAmount of a line all take plain
            ' floating values, such as 124.0, 24.0 and 100.0 in the tests.
            Me.columnGrossAmount = New Global.System.Data.DataColumn("GrossAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmount)
            Me.columnmyDataVatCategory = New Global.System.Data.DataColumn("myDataVatCategory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmyDataVatCategory)
            Me.columnmyDataVatExemptionCategory = New Global.System.Data.DataColumn("myDataVatExemptionCategory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmyDataVatExemptionCategory)
            Me.columnVatAmount = New Global.System.Data.DataColumn("VatAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatAmount)
            Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmount)
            Me.columnissuerName = New Global.System.Data.DataColumn("issuerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissuerName)
            Me.columnIssuerVatNumber = New Global.System.Data.DataColumn("IssuerVatNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuerVatNumber)
            ' The True argument makes this unique constraint on InvoiceDetailID the table's
            ' primary key. A second row with the same ID then throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvoiceDetailID}, true))
            ' With the default seed 0 and step 1, the first row gets 0 and the next 1. Passing
            ' Nothing for the ID in Rows.Add, or no values at all, lets the table fill it in.
            Me.columnInvoiceDetailID.AutoIncrement = true
            ' The ID may never be DBNull. Because of AutoIncrement, a row added without an ID
            ' still satisfies this.
            Me.columnInvoiceDetailID.AllowDBNull = false
            Me.columnInvoiceDetailID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table makes goes through here, so even a row from Rows.Add() with no
            ' values is an InvoiceDetailsRow.
            Return New InvoiceDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class as the row type the table uses, matching the rows that
            ' NewRowFromBuilder creates.
            Return GetType(InvoiceDetailsRow)
        End Function
        
        '''<summary>
        '''The schema type that the XmlSchemaProvider attribute of this table names: InvoicesDataTable's, with this table's type name.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds on the Invoices table's method, which adds the set's schema to xs. The tests
            ' call both methods on one XmlSchemaSet and find a single schema in it, so this second
            ' call does not add another.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = InvoicesDataTable.GetTypedTableSchema(xs)
            ' The second attribute's fixed value names the table type. In the tests the Invoices
            ' type still reads "InvoicesDataTable" after this runs, so each call works on a type
            ' object of its own.
            CType(type.Attributes(1),Global.System.Xml.Schema.XmlSchemaAttribute).FixedValue = "InvoiceDetailsDataTable"
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvoicesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so code outside the assembly cannot build a row directly. Rows are made by the
        ''' table from a DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvoiceDetailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so code outside the assembly cannot build a line directly. Lines are made by the
        ''' table through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class InvoicesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor and only read afterwards. In the tests, adding a row gives
        ''' Changing and Changed events with Add; removing it gives Deleting and Deleted with
        ''' Delete.
        ''' </summary>
        Private eventRow As InvoicesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given, with no checks, so a Nothing row is passed on
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As InvoicesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As InvoicesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
