Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PodatciDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class PodatciDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableKupci As KupciDataTable
    
    Private tablePredracun As PredracunDataTable
    
    Private tableVrata As VrataDataTable
    
    Private _relation_91E77694_243A_46C0_A449_0E6F7A0A7360_ As Global.System.Data.DataRelation
    
    Private _relation_BB2DA244_45AA_413B_9243_77D74E1CE95C_ As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Kupci")) Is Nothing) Then
                MyBase.Tables.Add(New KupciDataTable(ds.Tables("Kupci")))
            End If
            If (Not (ds.Tables("Predracun")) Is Nothing) Then
                MyBase.Tables.Add(New PredracunDataTable(ds.Tables("Predracun")))
            End If
            If (Not (ds.Tables("Vrata")) Is Nothing) Then
                MyBase.Tables.Add(New VrataDataTable(ds.Tables("Vrata")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kupci() As KupciDataTable
        Get
            Return Me.tableKupci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Predracun() As PredracunDataTable
        Get
            Return Me.tablePredracun
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vrata() As VrataDataTable
        Get
            Return Me.tableVrata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PodatciDataSet = CType(MyBase.Clone,PodatciDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Kupci")) Is Nothing) Then
                MyBase.Tables.Add(New KupciDataTable(ds.Tables("Kupci")))
            End If
            If (Not (ds.Tables("Predracun")) Is Nothing) Then
                MyBase.Tables.Add(New PredracunDataTable(ds.Tables("Predracun")))
            End If
            If (Not (ds.Tables("Vrata")) Is Nothing) Then
                MyBase.Tables.Add(New VrataDataTable(ds.Tables("Vrata")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKupci = CType(MyBase.Tables("Kupci"),KupciDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKupci) Is Nothing) Then
                Me.tableKupci.InitVars
            End If
        End If
        Me.tablePredracun = CType(MyBase.Tables("Predracun"),PredracunDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePredracun) Is Nothing) Then
                Me.tablePredracun.InitVars
            End If
        End If
        Me.tableVrata = CType(MyBase.Tables("Vrata"),VrataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVrata) Is Nothing) Then
                Me.tableVrata.InitVars
            End If
        End If
        Me._relation_91E77694_243A_46C0_A449_0E6F7A0A7360_ = Me.Relations("{91E77694-243A-46C0-A449-0E6F7A0A7360}")
        Me._relation_BB2DA244_45AA_413B_9243_77D74E1CE95C_ = Me.Relations("{BB2DA244-45AA-413B-9243-77D74E1CE95C}")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PodatciDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PodatciDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKupci = New KupciDataTable
        MyBase.Tables.Add(Me.tableKupci)
        Me.tablePredracun = New PredracunDataTable
        MyBase.Tables.Add(Me.tablePredracun)
        Me.tableVrata = New VrataDataTable
        MyBase.Tables.Add(Me.tableVrata)
        Me._relation_91E77694_243A_46C0_A449_0E6F7A0A7360_ = New Global.System.Data.DataRelation("{91E77694-243A-46C0-A449-0E6F7A0A7360}", New Global.System.Data.DataColumn() {Me.tableKupci.KupacIDColumn}, New Global.System.Data.DataColumn() {Me.tablePredracun.KupacIDColumn}, false)
        Me.Relations.Add(Me._relation_91E77694_243A_46C0_A449_0E6F7A0A7360_)
        Me._relation_BB2DA244_45AA_413B_9243_77D74E1CE95C_ = New Global.System.Data.DataRelation("{BB2DA244-45AA-413B-9243-77D74E1CE95C}", New Global.System.Data.DataColumn() {Me.tablePredracun.RacunIDColumn}, New Global.System.Data.DataColumn() {Me.tableVrata.RacunIDColumn}, false)
        Me.Relations.Add(Me._relation_BB2DA244_45AA_413B_9243_77D74E1CE95C_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKupci() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePredracun() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVrata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PodatciDataSet = New PodatciDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub KupciRowChangeEventHandler(ByVal sender As Object, ByVal e As KupciRowChangeEvent)
    
    Public Delegate Sub PredracunRowChangeEventHandler(ByVal sender As Object, ByVal e As PredracunRowChangeEvent)
    
    Public Delegate Sub VrataRowChangeEventHandler(ByVal sender As Object, ByVal e As VrataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KupciDataTable
        Inherits Global.System.Data.TypedTableBase(Of KupciRow)
        
        Private columnKupacID As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnAdresa As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnGrad As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kupci"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KupacIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKupacID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KupciRow
            Get
                Return CType(Me.Rows(index),KupciRow)
            End Get
        End Property
        
        Public Event KupciRowChanging As KupciRowChangeEventHandler
        
        Public Event KupciRowChanged As KupciRowChangeEventHandler
        
        Public Event KupciRowDeleting As KupciRowChangeEventHandler
        
        Public Event KupciRowDeleted As KupciRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKupciRow(ByVal row As KupciRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKupciRow(ByVal Ime As String, ByVal Prezime As String, ByVal Adresa As String, ByVal Telefon As String, ByVal Grad As String, ByVal Email As String) As KupciRow
            Dim rowKupciRow As KupciRow = CType(Me.NewRow,KupciRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ime, Prezime, Adresa, Telefon, Grad, Email}
            rowKupciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKupciRow)
            Return rowKupciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKupacID(ByVal KupacID As Integer) As KupciRow
            Return CType(Me.Rows.Find(New Object() {KupacID}),KupciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KupciDataTable = CType(MyBase.Clone,KupciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KupciDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKupacID = MyBase.Columns("KupacID")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnAdresa = MyBase.Columns("Adresa")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnGrad = MyBase.Columns("Grad")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKupacID = New Global.System.Data.DataColumn("KupacID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupacID)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnAdresa = New Global.System.Data.DataColumn("Adresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresa)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnGrad = New Global.System.Data.DataColumn("Grad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrad)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKupacID}, true))
            Me.columnKupacID.AutoIncrement = true
            Me.columnKupacID.AutoIncrementSeed = -1
            Me.columnKupacID.AutoIncrementStep = -1
            Me.columnKupacID.AllowDBNull = false
            Me.columnKupacID.Unique = true
            Me.columnIme.MaxLength = 50
            Me.columnPrezime.MaxLength = 50
            Me.columnAdresa.MaxLength = 50
            Me.columnTelefon.MaxLength = 50
            Me.columnGrad.MaxLength = 50
            Me.columnEmail.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKupciRow() As KupciRow
            Return CType(Me.NewRow,KupciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KupciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KupciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KupciRowChangedEvent) Is Nothing) Then
                RaiseEvent KupciRowChanged(Me, New KupciRowChangeEvent(CType(e.Row,KupciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KupciRowChangingEvent) Is Nothing) Then
                RaiseEvent KupciRowChanging(Me, New KupciRowChangeEvent(CType(e.Row,KupciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KupciRowDeletedEvent) Is Nothing) Then
                RaiseEvent KupciRowDeleted(Me, New KupciRowChangeEvent(CType(e.Row,KupciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KupciRowDeletingEvent) Is Nothing) Then
                RaiseEvent KupciRowDeleting(Me, New KupciRowChangeEvent(CType(e.Row,KupciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKupciRow(ByVal row As KupciRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PodatciDataSet = New PodatciDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KupciDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PredracunDataTable
        Inherits Global.System.Data.TypedTableBase(Of PredracunRow)
        
        Private columnRacunID As Global.System.Data.DataColumn
        
        Private columnKupacID As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnDatumIsporuke As Global.System.Data.DataColumn
        
        Private columnIznos As Global.System.Data.DataColumn
        
        Private columnPopust As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Predracun"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RacunIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRacunID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KupacIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKupacID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumIsporukeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumIsporuke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PopustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPopust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PredracunRow
            Get
                Return CType(Me.Rows(index),PredracunRow)
            End Get
        End Property
        
        Public Event PredracunRowChanging As PredracunRowChangeEventHandler
        
        Public Event PredracunRowChanged As PredracunRowChangeEventHandler
        
        Public Event PredracunRowDeleting As PredracunRowChangeEventHandler
        
        Public Event PredracunRowDeleted As PredracunRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPredracunRow(ByVal row As PredracunRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPredracunRow(ByVal _parentKupciRowBy_91E77694_243A_46C0_A449_0E6F7A0A7360_ As KupciRow, ByVal Datum As Date, ByVal DatumIsporuke As Date, ByVal Iznos As Decimal, ByVal Popust As Single) As PredracunRow
            Dim rowPredracunRow As PredracunRow = CType(Me.NewRow,PredracunRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Datum, DatumIsporuke, Iznos, Popust}
            If (Not (_parentKupciRowBy_91E77694_243A_46C0_A449_0E6F7A0A7360_) Is Nothing) Then
                columnValuesArray(1) = _parentKupciRowBy_91E77694_243A_46C0_A449_0E6F7A0A7360_(0)
            End If
            rowPredracunRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPredracunRow)
            Return rowPredracunRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRacunID(ByVal RacunID As Integer) As PredracunRow
            Return CType(Me.Rows.Find(New Object() {RacunID}),PredracunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PredracunDataTable = CType(MyBase.Clone,PredracunDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PredracunDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRacunID = MyBase.Columns("RacunID")
            Me.columnKupacID = MyBase.Columns("KupacID")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatumIsporuke = MyBase.Columns("DatumIsporuke")
            Me.columnIznos = MyBase.Columns("Iznos")
            Me.columnPopust = MyBase.Columns("Popust")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRacunID = New Global.System.Data.DataColumn("RacunID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRacunID)
            Me.columnKupacID = New Global.System.Data.DataColumn("KupacID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupacID)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatumIsporuke = New Global.System.Data.DataColumn("DatumIsporuke", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumIsporuke)
            Me.columnIznos = New Global.System.Data.DataColumn("Iznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos)
            Me.columnPopust = New Global.System.Data.DataColumn("Popust", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPopust)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRacunID}, true))
            Me.columnRacunID.AutoIncrement = true
            Me.columnRacunID.AutoIncrementSeed = -1
            Me.columnRacunID.AutoIncrementStep = -1
            Me.columnRacunID.AllowDBNull = false
            Me.columnRacunID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPredracunRow() As PredracunRow
            Return CType(Me.NewRow,PredracunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PredracunRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PredracunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PredracunRowChangedEvent) Is Nothing) Then
                RaiseEvent PredracunRowChanged(Me, New PredracunRowChangeEvent(CType(e.Row,PredracunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PredracunRowChangingEvent) Is Nothing) Then
                RaiseEvent PredracunRowChanging(Me, New PredracunRowChangeEvent(CType(e.Row,PredracunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PredracunRowDeletedEvent) Is Nothing) Then
                RaiseEvent PredracunRowDeleted(Me, New PredracunRowChangeEvent(CType(e.Row,PredracunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PredracunRowDeletingEvent) Is Nothing) Then
                RaiseEvent PredracunRowDeleting(Me, New PredracunRowChangeEvent(CType(e.Row,PredracunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePredracunRow(ByVal row As PredracunRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PodatciDataSet = New PodatciDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PredracunDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VrataDataTable
        Inherits Global.System.Data.TypedTableBase(Of VrataRow)
        
        Private columnRacunID As Global.System.Data.DataColumn
        
        Private columnNazivVrata As Global.System.Data.DataColumn
        
        Private columnVisinaVrata As Global.System.Data.DataColumn
        
        Private columnSirinaVrata As Global.System.Data.DataColumn
        
        Private columnBrojHorizontala As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vrata"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RacunIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRacunID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivVrataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivVrata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisinaVrataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisinaVrata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SirinaVrataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSirinaVrata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrojHorizontalaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojHorizontala
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VrataRow
            Get
                Return CType(Me.Rows(index),VrataRow)
            End Get
        End Property
        
        Public Event VrataRowChanging As VrataRowChangeEventHandler
        
        Public Event VrataRowChanged As VrataRowChangeEventHandler
        
        Public Event VrataRowDeleting As VrataRowChangeEventHandler
        
        Public Event VrataRowDeleted As VrataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVrataRow(ByVal row As VrataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVrataRow(ByVal _parentPredracunRowBy_BB2DA244_45AA_413B_9243_77D74E1CE95C_ As PredracunRow, ByVal NazivVrata As String, ByVal VisinaVrata As Integer, ByVal SirinaVrata As Integer, ByVal BrojHorizontala As Integer) As VrataRow
            Dim rowVrataRow As VrataRow = CType(Me.NewRow,VrataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivVrata, VisinaVrata, SirinaVrata, BrojHorizontala}
            If (Not (_parentPredracunRowBy_BB2DA244_45AA_413B_9243_77D74E1CE95C_) Is Nothing) Then
                columnValuesArray(0) = _parentPredracunRowBy_BB2DA244_45AA_413B_9243_77D74E1CE95C_(0)
            End If
            rowVrataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVrataRow)
            Return rowVrataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VrataDataTable = CType(MyBase.Clone,VrataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VrataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRacunID = MyBase.Columns("RacunID")
            Me.columnNazivVrata = MyBase.Columns("NazivVrata")
            Me.columnVisinaVrata = MyBase.Columns("VisinaVrata")
            Me.columnSirinaVrata = MyBase.Columns("SirinaVrata")
            Me.columnBrojHorizontala = MyBase.Columns("BrojHorizontala")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRacunID = New Global.System.Data.DataColumn("RacunID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRacunID)
            Me.columnNazivVrata = New Global.System.Data.DataColumn("NazivVrata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivVrata)
            Me.columnVisinaVrata = New Global.System.Data.DataColumn("VisinaVrata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisinaVrata)
            Me.columnSirinaVrata = New Global.System.Data.DataColumn("SirinaVrata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSirinaVrata)
            Me.columnBrojHorizontala = New Global.System.Data.DataColumn("BrojHorizontala", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojHorizontala)
            Me.columnNazivVrata.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVrataRow() As VrataRow
            Return CType(Me.NewRow,VrataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VrataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VrataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VrataRowChangedEvent) Is Nothing) Then
                RaiseEvent VrataRowChanged(Me, New VrataRowChangeEvent(CType(e.Row,VrataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VrataRowChangingEvent) Is Nothing) Then
                RaiseEvent VrataRowChanging(Me, New VrataRowChangeEvent(CType(e.Row,VrataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VrataRowDeletedEvent) Is Nothing) Then
                RaiseEvent VrataRowDeleted(Me, New VrataRowChangeEvent(CType(e.Row,VrataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VrataRowDeletingEvent) Is Nothing) Then
                RaiseEvent VrataRowDeleting(Me, New VrataRowChangeEvent(CType(e.Row,VrataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVrataRow(ByVal row As VrataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PodatciDataSet = New PodatciDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VrataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KupciRow
        Inherits Global.System.Data.DataRow
        
        Private tableKupci As KupciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKupci = CType(Me.Table,KupciDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KupacID() As Integer
            Get
                Return CType(Me(Me.tableKupci.KupacIDColumn),Integer)
            End Get
            Set
                Me(Me.tableKupci.KupacIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tableKupci.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'Kupci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKupci.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Try 
                    Return CType(Me(Me.tableKupci.PrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prezime' in table 'Kupci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKupci.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableKupci.AdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adresa' in table 'Kupci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKupci.AdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableKupci.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'Kupci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKupci.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grad() As String
            Get
                Try 
                    Return CType(Me(Me.tableKupci.GradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grad' in table 'Kupci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKupci.GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableKupci.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Kupci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKupci.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tableKupci.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tableKupci.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeNull() As Boolean
            Return Me.IsNull(Me.tableKupci.PrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeNull()
            Me(Me.tableKupci.PrezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresaNull() As Boolean
            Return Me.IsNull(Me.tableKupci.AdresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresaNull()
            Me(Me.tableKupci.AdresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableKupci.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tableKupci.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGradNull() As Boolean
            Return Me.IsNull(Me.tableKupci.GradColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGradNull()
            Me(Me.tableKupci.GradColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableKupci.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableKupci.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPredracunRows() As PredracunRow()
            If (Me.Table.ChildRelations("{91E77694-243A-46C0-A449-0E6F7A0A7360}") Is Nothing) Then
                Return New PredracunRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{91E77694-243A-46C0-A449-0E6F7A0A7360}")),PredracunRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PredracunRow
        Inherits Global.System.Data.DataRow
        
        Private tablePredracun As PredracunDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePredracun = CType(Me.Table,PredracunDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacunID() As Integer
            Get
                Return CType(Me(Me.tablePredracun.RacunIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePredracun.RacunIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KupacID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePredracun.KupacIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KupacID' in table 'Predracun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePredracun.KupacIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePredracun.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'Predracun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePredracun.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumIsporuke() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePredracun.DatumIsporukeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumIsporuke' in table 'Predracun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePredracun.DatumIsporukeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePredracun.IznosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos' in table 'Predracun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePredracun.IznosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Popust() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePredracun.PopustColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Popust' in table 'Predracun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePredracun.PopustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KupciRow() As KupciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{91E77694-243A-46C0-A449-0E6F7A0A7360}")),KupciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{91E77694-243A-46C0-A449-0E6F7A0A7360}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKupacIDNull() As Boolean
            Return Me.IsNull(Me.tablePredracun.KupacIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKupacIDNull()
            Me(Me.tablePredracun.KupacIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tablePredracun.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumNull()
            Me(Me.tablePredracun.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumIsporukeNull() As Boolean
            Return Me.IsNull(Me.tablePredracun.DatumIsporukeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumIsporukeNull()
            Me(Me.tablePredracun.DatumIsporukeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznosNull() As Boolean
            Return Me.IsNull(Me.tablePredracun.IznosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznosNull()
            Me(Me.tablePredracun.IznosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPopustNull() As Boolean
            Return Me.IsNull(Me.tablePredracun.PopustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPopustNull()
            Me(Me.tablePredracun.PopustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetVrataRows() As VrataRow()
            If (Me.Table.ChildRelations("{BB2DA244-45AA-413B-9243-77D74E1CE95C}") Is Nothing) Then
                Return New VrataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{BB2DA244-45AA-413B-9243-77D74E1CE95C}")),VrataRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VrataRow
        Inherits Global.System.Data.DataRow
        
        Private tableVrata As VrataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVrata = CType(Me.Table,VrataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacunID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVrata.RacunIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RacunID' in table 'Vrata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrata.RacunIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivVrata() As String
            Get
                Try 
                    Return CType(Me(Me.tableVrata.NazivVrataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivVrata' in table 'Vrata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrata.NazivVrataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisinaVrata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVrata.VisinaVrataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisinaVrata' in table 'Vrata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrata.VisinaVrataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SirinaVrata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVrata.SirinaVrataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SirinaVrata' in table 'Vrata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrata.SirinaVrataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BrojHorizontala() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVrata.BrojHorizontalaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojHorizontala' in table 'Vrata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrata.BrojHorizontalaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PredracunRow() As PredracunRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{BB2DA244-45AA-413B-9243-77D74E1CE95C}")),PredracunRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{BB2DA244-45AA-413B-9243-77D74E1CE95C}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRacunIDNull() As Boolean
            Return Me.IsNull(Me.tableVrata.RacunIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRacunIDNull()
            Me(Me.tableVrata.RacunIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivVrataNull() As Boolean
            Return Me.IsNull(Me.tableVrata.NazivVrataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivVrataNull()
            Me(Me.tableVrata.NazivVrataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisinaVrataNull() As Boolean
            Return Me.IsNull(Me.tableVrata.VisinaVrataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisinaVrataNull()
            Me(Me.tableVrata.VisinaVrataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSirinaVrataNull() As Boolean
            Return Me.IsNull(Me.tableVrata.SirinaVrataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSirinaVrataNull()
            Me(Me.tableVrata.SirinaVrataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojHorizontalaNull() As Boolean
            Return Me.IsNull(Me.tableVrata.BrojHorizontalaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojHorizontalaNull()
            Me(Me.tableVrata.BrojHorizontalaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KupciRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KupciRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As KupciRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As KupciRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PredracunRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PredracunRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PredracunRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PredracunRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VrataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VrataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VrataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VrataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace PodatciDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KupciTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.MySqlConnector.MySqlDataAdapter
        
        Public Property ClearBeforeFill As Boolean = true
        
        Public Sub New()
            MyBase.New
            Dim connection As Global.MySqlConnector.MySqlConnection = New Global.MySqlConnector.MySqlConnection(Global.WindowsApplication1.My.MySettings.Default.PodatciConnectionString)
            Me._adapter = New Global.MySqlConnector.MySqlDataAdapter("SELECT KupacID, Ime, Prezime, Adresa, Telefon, Grad, Email FROM Kupci", connection)
            Me._adapter.InsertCommand = New Global.MySqlConnector.MySqlCommand("INSERT INTO Kupci (Ime, Prezime, Adresa, Telefon, Grad, Email) VALUES (@Ime, @Prezime, @Adresa, @Telefon, @Grad, @Email);"& _ 
                " SELECT KupacID, Ime, Prezime, Adresa, Telefon, Grad, Email FROM Kupci WHERE KupacID = LAST_INSERT_ID()", connection)
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateBatchSize = 1
            Me._adapter.UpdateCommand = New Global.MySqlConnector.MySqlCommand("UPDATE Kupci SET Ime = @Ime, Prezime = @Prezime, Adresa = @Adresa, Telefon = @Telefon, Grad = @Grad, Email = @Email"& _ 
                " WHERE KupacID = @Original_KupacID", connection)
            For Each command As Global.MySqlConnector.MySqlCommand In New Global.MySqlConnector.MySqlCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand}
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Ime", Global.MySqlConnector.MySqlDbType.VarChar, 50, "Ime"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Prezime", Global.MySqlConnector.MySqlDbType.VarChar, 50, "Prezime"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Adresa", Global.MySqlConnector.MySqlDbType.VarChar, 50, "Adresa"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Telefon", Global.MySqlConnector.MySqlDbType.VarChar, 50, "Telefon"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Grad", Global.MySqlConnector.MySqlDbType.VarChar, 50, "Grad"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Email", Global.MySqlConnector.MySqlDbType.VarChar, 50, "Email"))
            Next
            Me._adapter.UpdateCommand.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Original_KupacID", Global.MySqlConnector.MySqlDbType.Int32, 0, Global.System.Data.ParameterDirection.Input, false, 0, 0, "KupacID", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        Public Overridable Function Fill(ByVal dataTable As PodatciDataSet.KupciDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataSet As PodatciDataSet) As Integer
            Return Me._adapter.Update(dataSet, "Kupci")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PredracunTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.MySqlConnector.MySqlDataAdapter
        
        Public Property ClearBeforeFill As Boolean = true
        
        Public Sub New()
            MyBase.New
            Dim connection As Global.MySqlConnector.MySqlConnection = New Global.MySqlConnector.MySqlConnection(Global.WindowsApplication1.My.MySettings.Default.PodatciConnectionString)
            Me._adapter = New Global.MySqlConnector.MySqlDataAdapter("SELECT RacunID, KupacID, Datum, DatumIsporuke, Iznos, Popust FROM Predracun", connection)
            Me._adapter.InsertCommand = New Global.MySqlConnector.MySqlCommand("INSERT INTO Predracun (KupacID, Datum, DatumIsporuke, Iznos, Popust) VALUES (@KupacID, @Datum, @DatumIsporuke, @Iznos, @Popust);"& _ 
                " SELECT RacunID, KupacID, Datum, DatumIsporuke, Iznos, Popust FROM Predracun WHERE RacunID = LAST_INSERT_ID()", connection)
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateBatchSize = 1
            Me._adapter.UpdateCommand = New Global.MySqlConnector.MySqlCommand("UPDATE Predracun SET KupacID = @KupacID, Datum = @Datum, DatumIsporuke = @DatumIsporuke, Iznos = @Iznos, Popust = @Popust"& _ 
                " WHERE RacunID = @Original_RacunID", connection)
            For Each command As Global.MySqlConnector.MySqlCommand In New Global.MySqlConnector.MySqlCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand}
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@KupacID", Global.MySqlConnector.MySqlDbType.Int32, 0, "KupacID"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Datum", Global.MySqlConnector.MySqlDbType.DateTime, 0, "Datum"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@DatumIsporuke", Global.MySqlConnector.MySqlDbType.DateTime, 0, "DatumIsporuke"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Iznos", Global.MySqlConnector.MySqlDbType.NewDecimal, 0, "Iznos"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Popust", Global.MySqlConnector.MySqlDbType.Float, 0, "Popust"))
            Next
            Me._adapter.DeleteCommand = New Global.MySqlConnector.MySqlCommand("DELETE FROM Predracun WHERE RacunID = @Original_RacunID", connection)
            For Each command As Global.MySqlConnector.MySqlCommand In New Global.MySqlConnector.MySqlCommand() {Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@Original_RacunID", Global.MySqlConnector.MySqlDbType.Int32, 0, Global.System.Data.ParameterDirection.Input, false, 0, 0, "RacunID", Global.System.Data.DataRowVersion.Original, Nothing))
            Next
        End Sub
        
        Public Overridable Function Fill(ByVal dataTable As PodatciDataSet.PredracunDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataSet As PodatciDataSet) As Integer
            Return Me._adapter.Update(dataSet, "Predracun")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class VrataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.MySqlConnector.MySqlDataAdapter
        
        Public Property ClearBeforeFill As Boolean = true
        
        Public Sub New()
            MyBase.New
            Dim connection As Global.MySqlConnector.MySqlConnection = New Global.MySqlConnector.MySqlConnection(Global.WindowsApplication1.My.MySettings.Default.PodatciConnectionString)
            Me._adapter = New Global.MySqlConnector.MySqlDataAdapter("SELECT RacunID, NazivVrata, VisinaVrata, SirinaVrata, BrojHorizontala FROM Vrata", connection)
            Me._adapter.InsertCommand = New Global.MySqlConnector.MySqlCommand("INSERT INTO Vrata (RacunID, NazivVrata, VisinaVrata, SirinaVrata, BrojHorizontala) VALUES (@RacunID, @NazivVrata, @VisinaVrata, @SirinaVrata, @BrojHorizontala)", connection)
            'Vrata has no key: the update finds the row by all its original values, NULL included, and changes that one row.
            Me._adapter.UpdateCommand = New Global.MySqlConnector.MySqlCommand("UPDATE Vrata SET RacunID = @RacunID, NazivVrata = @NazivVrata, VisinaVrata = @VisinaVrata, SirinaVrata = @SirinaVrata, BrojHorizontala = @BrojHorizontala"& _ 
                " WHERE RacunID <=> @Original_RacunID AND NazivVrata <=> @Original_NazivVrata AND VisinaVrata <=> @Original_VisinaVrata"& _ 
                " AND SirinaVrata <=> @Original_SirinaVrata AND BrojHorizontala <=> @Original_BrojHorizontala LIMIT 1", connection)
            For Each command As Global.MySqlConnector.MySqlCommand In New Global.MySqlConnector.MySqlCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand}
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@RacunID", Global.MySqlConnector.MySqlDbType.Int32, 0, "RacunID"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@NazivVrata", Global.MySqlConnector.MySqlDbType.VarChar, 50, "NazivVrata"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@VisinaVrata", Global.MySqlConnector.MySqlDbType.Int32, 0, "VisinaVrata"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@SirinaVrata", Global.MySqlConnector.MySqlDbType.Int32, 0, "SirinaVrata"))
                command.Parameters.Add(New Global.MySqlConnector.MySqlParameter("@BrojHorizontala", Global.MySqlConnector.MySqlDbType.Int32, 0, "BrojHorizontala"))
            Next
            For Each parameter As Global.MySqlConnector.MySqlParameter In Me._adapter.InsertCommand.Parameters
                Me._adapter.UpdateCommand.Parameters.Add(New Global.MySqlConnector.MySqlParameter(parameter.ParameterName.Replace("@", "@Original_"), parameter.MySqlDbType, parameter.Size, Global.System.Data.ParameterDirection.Input, true, 0, 0, parameter.SourceColumn, Global.System.Data.DataRowVersion.Original, Nothing))
            Next
        End Sub
        
        Public Overridable Function Fill(ByVal dataTable As PodatciDataSet.VrataDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataSet As PodatciDataSet) As Integer
            Return Me._adapter.Update(dataSet, "Vrata")
        End Function
    End Class
    
    '''<summary>
    '''Holds the table adapters of the DataSet and the order in which they save it.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property KupciTableAdapter As KupciTableAdapter
        
        Public Property PredracunTableAdapter As PredracunTableAdapter
        
        Public Property VrataTableAdapter As VrataTableAdapter
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
