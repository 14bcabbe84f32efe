'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BibliDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class BibliDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecadastro_cliente As cadastro_clienteDataTable
    
    Private tablecadastro_livro As cadastro_livroDataTable
    
    Private tablecadastro_usuario As cadastro_usuarioDataTable
    
    Private tableemprestimo As emprestimoDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("cadastro_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New cadastro_clienteDataTable(ds.Tables("cadastro_cliente")))
            End If
            If (Not (ds.Tables("cadastro_livro")) Is Nothing) Then
                MyBase.Tables.Add(New cadastro_livroDataTable(ds.Tables("cadastro_livro")))
            End If
            If (Not (ds.Tables("cadastro_usuario")) Is Nothing) Then
                MyBase.Tables.Add(New cadastro_usuarioDataTable(ds.Tables("cadastro_usuario")))
            End If
            If (Not (ds.Tables("emprestimo")) Is Nothing) Then
                MyBase.Tables.Add(New emprestimoDataTable(ds.Tables("emprestimo")))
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
    Public ReadOnly Property cadastro_cliente() As cadastro_clienteDataTable
        Get
            Return Me.tablecadastro_cliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cadastro_livro() As cadastro_livroDataTable
        Get
            Return Me.tablecadastro_livro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cadastro_usuario() As cadastro_usuarioDataTable
        Get
            Return Me.tablecadastro_usuario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property emprestimo() As emprestimoDataTable
        Get
            Return Me.tableemprestimo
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
        Dim cln As BibliDataSet = CType(MyBase.Clone,BibliDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("cadastro_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New cadastro_clienteDataTable(ds.Tables("cadastro_cliente")))
            End If
            If (Not (ds.Tables("cadastro_livro")) Is Nothing) Then
                MyBase.Tables.Add(New cadastro_livroDataTable(ds.Tables("cadastro_livro")))
            End If
            If (Not (ds.Tables("cadastro_usuario")) Is Nothing) Then
                MyBase.Tables.Add(New cadastro_usuarioDataTable(ds.Tables("cadastro_usuario")))
            End If
            If (Not (ds.Tables("emprestimo")) Is Nothing) Then
                MyBase.Tables.Add(New emprestimoDataTable(ds.Tables("emprestimo")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tablecadastro_cliente = CType(MyBase.Tables("cadastro_cliente"),cadastro_clienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecadastro_cliente) Is Nothing) Then
                Me.tablecadastro_cliente.InitVars
            End If
        End If
        Me.tablecadastro_livro = CType(MyBase.Tables("cadastro_livro"),cadastro_livroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecadastro_livro) Is Nothing) Then
                Me.tablecadastro_livro.InitVars
            End If
        End If
        Me.tablecadastro_usuario = CType(MyBase.Tables("cadastro_usuario"),cadastro_usuarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecadastro_usuario) Is Nothing) Then
                Me.tablecadastro_usuario.InitVars
            End If
        End If
        Me.tableemprestimo = CType(MyBase.Tables("emprestimo"),emprestimoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemprestimo) Is Nothing) Then
                Me.tableemprestimo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BibliDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BibliDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecadastro_cliente = New cadastro_clienteDataTable()
        MyBase.Tables.Add(Me.tablecadastro_cliente)
        Me.tablecadastro_livro = New cadastro_livroDataTable()
        MyBase.Tables.Add(Me.tablecadastro_livro)
        Me.tablecadastro_usuario = New cadastro_usuarioDataTable()
        MyBase.Tables.Add(Me.tablecadastro_usuario)
        Me.tableemprestimo = New emprestimoDataTable()
        MyBase.Tables.Add(Me.tableemprestimo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecadastro_cliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecadastro_livro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecadastro_usuario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeemprestimo() As Boolean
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
        Dim ds As BibliDataSet = New BibliDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    Public Delegate Sub cadastro_clienteRowChangeEventHandler(ByVal sender As Object, ByVal e As cadastro_clienteRowChangeEvent)
    
    Public Delegate Sub cadastro_livroRowChangeEventHandler(ByVal sender As Object, ByVal e As cadastro_livroRowChangeEvent)
    
    Public Delegate Sub cadastro_usuarioRowChangeEventHandler(ByVal sender As Object, ByVal e As cadastro_usuarioRowChangeEvent)
    
    Public Delegate Sub emprestimoRowChangeEventHandler(ByVal sender As Object, ByVal e As emprestimoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class cadastro_clienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of cadastro_clienteRow)
        
        Private columncodCliente As Global.System.Data.DataColumn
        
        Private columnnomeCliente As Global.System.Data.DataColumn
        
        Private columnenderecoCliente As Global.System.Data.DataColumn
        
        Private columnnumeroCliente As Global.System.Data.DataColumn
        
        Private columnbairroCliente As Global.System.Data.DataColumn
        
        Private columncepCliente As Global.System.Data.DataColumn
        
        Private columncidadeCliente As Global.System.Data.DataColumn
        
        Private columnestadoCliente As Global.System.Data.DataColumn
        
        Private columnrgcliente As Global.System.Data.DataColumn
        
        Private columntelefonecliente As Global.System.Data.DataColumn
        
        Private columnobscliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cadastro_cliente"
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
        Public ReadOnly Property codClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enderecoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenderecoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bairroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbairroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cidadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncidadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestadoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rgclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgcliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telefoneclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefonecliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobscliente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cadastro_clienteRow
            Get
                Return CType(Me.Rows(index),cadastro_clienteRow)
            End Get
        End Property
        
        Public Event cadastro_clienteRowChanging As cadastro_clienteRowChangeEventHandler
        
        Public Event cadastro_clienteRowChanged As cadastro_clienteRowChangeEventHandler
        
        Public Event cadastro_clienteRowDeleting As cadastro_clienteRowChangeEventHandler
        
        Public Event cadastro_clienteRowDeleted As cadastro_clienteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcadastro_clienteRow(ByVal row As cadastro_clienteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcadastro_clienteRow( _
                    ByVal nomeCliente As String,  _
                    ByVal enderecoCliente As String,  _
                    ByVal numeroCliente As Short,  _
                    ByVal bairroCliente As String,  _
                    ByVal cepCliente As Integer,  _
                    ByVal cidadeCliente As String,  _
                    ByVal estadoCliente As String,  _
                    ByVal rgcliente As Integer,  _
                    ByVal telefonecliente As Integer,  _
                    ByVal obscliente As String) As cadastro_clienteRow
            Dim rowcadastro_clienteRow As cadastro_clienteRow = CType(Me.NewRow,cadastro_clienteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nomeCliente, enderecoCliente, numeroCliente, bairroCliente, cepCliente, cidadeCliente, estadoCliente, rgcliente, telefonecliente, obscliente}
            rowcadastro_clienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcadastro_clienteRow)
            Return rowcadastro_clienteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodCliente(ByVal codCliente As Integer) As cadastro_clienteRow
            Return CType(Me.Rows.Find(New Object() {codCliente}),cadastro_clienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cadastro_clienteDataTable = CType(MyBase.Clone,cadastro_clienteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cadastro_clienteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodCliente = MyBase.Columns("codCliente")
            Me.columnnomeCliente = MyBase.Columns("nomeCliente")
            Me.columnenderecoCliente = MyBase.Columns("enderecoCliente")
            Me.columnnumeroCliente = MyBase.Columns("numeroCliente")
            Me.columnbairroCliente = MyBase.Columns("bairroCliente")
            Me.columncepCliente = MyBase.Columns("cepCliente")
            Me.columncidadeCliente = MyBase.Columns("cidadeCliente")
            Me.columnestadoCliente = MyBase.Columns("estadoCliente")
            Me.columnrgcliente = MyBase.Columns("rgcliente")
            Me.columntelefonecliente = MyBase.Columns("telefonecliente")
            Me.columnobscliente = MyBase.Columns("obscliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodCliente = New Global.System.Data.DataColumn("codCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodCliente)
            Me.columnnomeCliente = New Global.System.Data.DataColumn("nomeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeCliente)
            Me.columnenderecoCliente = New Global.System.Data.DataColumn("enderecoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenderecoCliente)
            Me.columnnumeroCliente = New Global.System.Data.DataColumn("numeroCliente", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroCliente)
            Me.columnbairroCliente = New Global.System.Data.DataColumn("bairroCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairroCliente)
            Me.columncepCliente = New Global.System.Data.DataColumn("cepCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepCliente)
            Me.columncidadeCliente = New Global.System.Data.DataColumn("cidadeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidadeCliente)
            Me.columnestadoCliente = New Global.System.Data.DataColumn("estadoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestadoCliente)
            Me.columnrgcliente = New Global.System.Data.DataColumn("rgcliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgcliente)
            Me.columntelefonecliente = New Global.System.Data.DataColumn("telefonecliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefonecliente)
            Me.columnobscliente = New Global.System.Data.DataColumn("obscliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobscliente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodCliente}, true))
            Me.columncodCliente.AutoIncrement = true
            Me.columncodCliente.AutoIncrementSeed = -1
            Me.columncodCliente.AutoIncrementStep = -1
            Me.columncodCliente.AllowDBNull = false
            Me.columncodCliente.Unique = true
            Me.columnnomeCliente.MaxLength = 50
            Me.columnenderecoCliente.MaxLength = 50
            Me.columnbairroCliente.MaxLength = 20
            Me.columncidadeCliente.MaxLength = 30
            Me.columnestadoCliente.MaxLength = 2
            Me.columnobscliente.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcadastro_clienteRow() As cadastro_clienteRow
            Return CType(Me.NewRow,cadastro_clienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cadastro_clienteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cadastro_clienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cadastro_clienteRowChangedEvent) Is Nothing) Then
                RaiseEvent cadastro_clienteRowChanged(Me, New cadastro_clienteRowChangeEvent(CType(e.Row,cadastro_clienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cadastro_clienteRowChangingEvent) Is Nothing) Then
                RaiseEvent cadastro_clienteRowChanging(Me, New cadastro_clienteRowChangeEvent(CType(e.Row,cadastro_clienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cadastro_clienteRowDeletedEvent) Is Nothing) Then
                RaiseEvent cadastro_clienteRowDeleted(Me, New cadastro_clienteRowChangeEvent(CType(e.Row,cadastro_clienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cadastro_clienteRowDeletingEvent) Is Nothing) Then
                RaiseEvent cadastro_clienteRowDeleting(Me, New cadastro_clienteRowChangeEvent(CType(e.Row,cadastro_clienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecadastro_clienteRow(ByVal row As cadastro_clienteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BibliDataSet = New BibliDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cadastro_clienteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class cadastro_livroDataTable
        Inherits Global.System.Data.TypedTableBase(Of cadastro_livroRow)
        
        Private columncodLivro As Global.System.Data.DataColumn
        
        Private columntituloLivro As Global.System.Data.DataColumn
        
        Private columnautorLivro As Global.System.Data.DataColumn
        
        Private columngeneroLivro As Global.System.Data.DataColumn
        
        Private columnvolumeLivro As Global.System.Data.DataColumn
        
        Private columnexemplarLivro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cadastro_livro"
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
        Public ReadOnly Property codLivroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodLivro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tituloLivroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntituloLivro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property autorLivroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnautorLivro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property generoLivroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeneroLivro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property volumeLivroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvolumeLivro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exemplarLivroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexemplarLivro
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cadastro_livroRow
            Get
                Return CType(Me.Rows(index),cadastro_livroRow)
            End Get
        End Property
        
        Public Event cadastro_livroRowChanging As cadastro_livroRowChangeEventHandler
        
        Public Event cadastro_livroRowChanged As cadastro_livroRowChangeEventHandler
        
        Public Event cadastro_livroRowDeleting As cadastro_livroRowChangeEventHandler
        
        Public Event cadastro_livroRowDeleted As cadastro_livroRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcadastro_livroRow(ByVal row As cadastro_livroRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcadastro_livroRow(ByVal tituloLivro As String, ByVal autorLivro As String, ByVal generoLivro As String, ByVal volumeLivro As Integer, ByVal exemplarLivro As Integer) As cadastro_livroRow
            Dim rowcadastro_livroRow As cadastro_livroRow = CType(Me.NewRow,cadastro_livroRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tituloLivro, autorLivro, generoLivro, volumeLivro, exemplarLivro}
            rowcadastro_livroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcadastro_livroRow)
            Return rowcadastro_livroRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodLivro(ByVal codLivro As Integer) As cadastro_livroRow
            Return CType(Me.Rows.Find(New Object() {codLivro}),cadastro_livroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cadastro_livroDataTable = CType(MyBase.Clone,cadastro_livroDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cadastro_livroDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodLivro = MyBase.Columns("codLivro")
            Me.columntituloLivro = MyBase.Columns("tituloLivro")
            Me.columnautorLivro = MyBase.Columns("autorLivro")
            Me.columngeneroLivro = MyBase.Columns("generoLivro")
            Me.columnvolumeLivro = MyBase.Columns("volumeLivro")
            Me.columnexemplarLivro = MyBase.Columns("exemplarLivro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodLivro = New Global.System.Data.DataColumn("codLivro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodLivro)
            Me.columntituloLivro = New Global.System.Data.DataColumn("tituloLivro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntituloLivro)
            Me.columnautorLivro = New Global.System.Data.DataColumn("autorLivro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautorLivro)
            Me.columngeneroLivro = New Global.System.Data.DataColumn("generoLivro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeneroLivro)
            Me.columnvolumeLivro = New Global.System.Data.DataColumn("volumeLivro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolumeLivro)
            Me.columnexemplarLivro = New Global.System.Data.DataColumn("exemplarLivro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexemplarLivro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodLivro}, true))
            Me.columncodLivro.AutoIncrement = true
            Me.columncodLivro.AutoIncrementSeed = -1
            Me.columncodLivro.AutoIncrementStep = -1
            Me.columncodLivro.AllowDBNull = false
            Me.columncodLivro.Unique = true
            Me.columntituloLivro.MaxLength = 15
            Me.columnautorLivro.MaxLength = 20
            Me.columngeneroLivro.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcadastro_livroRow() As cadastro_livroRow
            Return CType(Me.NewRow,cadastro_livroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cadastro_livroRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cadastro_livroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cadastro_livroRowChangedEvent) Is Nothing) Then
                RaiseEvent cadastro_livroRowChanged(Me, New cadastro_livroRowChangeEvent(CType(e.Row,cadastro_livroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cadastro_livroRowChangingEvent) Is Nothing) Then
                RaiseEvent cadastro_livroRowChanging(Me, New cadastro_livroRowChangeEvent(CType(e.Row,cadastro_livroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cadastro_livroRowDeletedEvent) Is Nothing) Then
                RaiseEvent cadastro_livroRowDeleted(Me, New cadastro_livroRowChangeEvent(CType(e.Row,cadastro_livroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cadastro_livroRowDeletingEvent) Is Nothing) Then
                RaiseEvent cadastro_livroRowDeleting(Me, New cadastro_livroRowChangeEvent(CType(e.Row,cadastro_livroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecadastro_livroRow(ByVal row As cadastro_livroRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BibliDataSet = New BibliDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cadastro_livroDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class cadastro_usuarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of cadastro_usuarioRow)
        
        Private columncodUsuario As Global.System.Data.DataColumn
        
        Private columnnomeUsuario As Global.System.Data.DataColumn
        
        Private columnfuncaoUsuario As Global.System.Data.DataColumn
        
        Private columnloginUsuario As Global.System.Data.DataColumn
        
        Private columnsenhaUsuario As Global.System.Data.DataColumn
        
        Private columnrgUsuario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cadastro_usuario"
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
        Public ReadOnly Property codUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property funcaoUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuncaoUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loginUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloginUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property senhaUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsenhaUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rgUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgUsuario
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cadastro_usuarioRow
            Get
                Return CType(Me.Rows(index),cadastro_usuarioRow)
            End Get
        End Property
        
        Public Event cadastro_usuarioRowChanging As cadastro_usuarioRowChangeEventHandler
        
        Public Event cadastro_usuarioRowChanged As cadastro_usuarioRowChangeEventHandler
        
        Public Event cadastro_usuarioRowDeleting As cadastro_usuarioRowChangeEventHandler
        
        Public Event cadastro_usuarioRowDeleted As cadastro_usuarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcadastro_usuarioRow(ByVal row As cadastro_usuarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcadastro_usuarioRow( _
                    ByVal nomeUsuario As String,  _
                    ByVal funcaoUsuario As String,  _
                    ByVal loginUsuario As String,  _
                    ByVal senhaUsuario As String,  _
                    ByVal rgUsuario As Integer) As cadastro_usuarioRow
            Dim rowcadastro_usuarioRow As cadastro_usuarioRow = CType(Me.NewRow,cadastro_usuarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nomeUsuario, funcaoUsuario, loginUsuario, senhaUsuario, rgUsuario}
            rowcadastro_usuarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcadastro_usuarioRow)
            Return rowcadastro_usuarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodUsuario(ByVal codUsuario As Integer) As cadastro_usuarioRow
            Return CType(Me.Rows.Find(New Object() {codUsuario}),cadastro_usuarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cadastro_usuarioDataTable = CType(MyBase.Clone,cadastro_usuarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cadastro_usuarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodUsuario = MyBase.Columns("codUsuario")
            Me.columnnomeUsuario = MyBase.Columns("nomeUsuario")
            Me.columnfuncaoUsuario = MyBase.Columns("funcaoUsuario")
            Me.columnloginUsuario = MyBase.Columns("loginUsuario")
            Me.columnsenhaUsuario = MyBase.Columns("senhaUsuario")
            Me.columnrgUsuario = MyBase.Columns("rgUsuario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodUsuario = New Global.System.Data.DataColumn("codUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodUsuario)
            Me.columnnomeUsuario = New Global.System.Data.DataColumn("nomeUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeUsuario)
            Me.columnfuncaoUsuario = New Global.System.Data.DataColumn("funcaoUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuncaoUsuario)
            Me.columnloginUsuario = New Global.System.Data.DataColumn("loginUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloginUsuario)
            Me.columnsenhaUsuario = New Global.System.Data.DataColumn("senhaUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsenhaUsuario)
            Me.columnrgUsuario = New Global.System.Data.DataColumn("rgUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgUsuario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodUsuario}, true))
            Me.columncodUsuario.AutoIncrement = true
            Me.columncodUsuario.AutoIncrementSeed = -1
            Me.columncodUsuario.AutoIncrementStep = -1
            Me.columncodUsuario.AllowDBNull = false
            Me.columncodUsuario.Unique = true
            Me.columnnomeUsuario.MaxLength = 50
            Me.columnfuncaoUsuario.MaxLength = 10
            Me.columnloginUsuario.MaxLength = 10
            Me.columnsenhaUsuario.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcadastro_usuarioRow() As cadastro_usuarioRow
            Return CType(Me.NewRow,cadastro_usuarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cadastro_usuarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cadastro_usuarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cadastro_usuarioRowChangedEvent) Is Nothing) Then
                RaiseEvent cadastro_usuarioRowChanged(Me, New cadastro_usuarioRowChangeEvent(CType(e.Row,cadastro_usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cadastro_usuarioRowChangingEvent) Is Nothing) Then
                RaiseEvent cadastro_usuarioRowChanging(Me, New cadastro_usuarioRowChangeEvent(CType(e.Row,cadastro_usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cadastro_usuarioRowDeletedEvent) Is Nothing) Then
                RaiseEvent cadastro_usuarioRowDeleted(Me, New cadastro_usuarioRowChangeEvent(CType(e.Row,cadastro_usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cadastro_usuarioRowDeletingEvent) Is Nothing) Then
                RaiseEvent cadastro_usuarioRowDeleting(Me, New cadastro_usuarioRowChangeEvent(CType(e.Row,cadastro_usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecadastro_usuarioRow(ByVal row As cadastro_usuarioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BibliDataSet = New BibliDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cadastro_usuarioDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class emprestimoDataTable
        Inherits Global.System.Data.TypedTableBase(Of emprestimoRow)
        
        Private columncodEmprestimo As Global.System.Data.DataColumn
        
        Private columndataEmprestimo As Global.System.Data.DataColumn
        
        Private columndataDevolucao As Global.System.Data.DataColumn
        
        Private columncodLivro As Global.System.Data.DataColumn
        
        Private columncodCliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "emprestimo"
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
        Public ReadOnly Property codEmprestimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodEmprestimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataEmprestimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataEmprestimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataDevolucaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataDevolucao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codLivroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodLivro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodCliente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As emprestimoRow
            Get
                Return CType(Me.Rows(index),emprestimoRow)
            End Get
        End Property
        
        Public Event emprestimoRowChanging As emprestimoRowChangeEventHandler
        
        Public Event emprestimoRowChanged As emprestimoRowChangeEventHandler
        
        Public Event emprestimoRowDeleting As emprestimoRowChangeEventHandler
        
        Public Event emprestimoRowDeleted As emprestimoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddemprestimoRow(ByVal row As emprestimoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddemprestimoRow(ByVal dataEmprestimo As Date, ByVal dataDevolucao As Date, ByVal codLivro As Integer, ByVal codCliente As Integer) As emprestimoRow
            Dim rowemprestimoRow As emprestimoRow = CType(Me.NewRow,emprestimoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, dataEmprestimo, dataDevolucao, codLivro, codCliente}
            rowemprestimoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowemprestimoRow)
            Return rowemprestimoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodEmprestimo(ByVal codEmprestimo As Integer) As emprestimoRow
            Return CType(Me.Rows.Find(New Object() {codEmprestimo}),emprestimoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As emprestimoDataTable = CType(MyBase.Clone,emprestimoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New emprestimoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodEmprestimo = MyBase.Columns("codEmprestimo")
            Me.columndataEmprestimo = MyBase.Columns("dataEmprestimo")
            Me.columndataDevolucao = MyBase.Columns("dataDevolucao")
            Me.columncodLivro = MyBase.Columns("codLivro")
            Me.columncodCliente = MyBase.Columns("codCliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodEmprestimo = New Global.System.Data.DataColumn("codEmprestimo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodEmprestimo)
            Me.columndataEmprestimo = New Global.System.Data.DataColumn("dataEmprestimo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataEmprestimo)
            Me.columndataDevolucao = New Global.System.Data.DataColumn("dataDevolucao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataDevolucao)
            Me.columncodLivro = New Global.System.Data.DataColumn("codLivro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodLivro)
            Me.columncodCliente = New Global.System.Data.DataColumn("codCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodCliente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodEmprestimo}, true))
            Me.columncodEmprestimo.AutoIncrement = true
            Me.columncodEmprestimo.AutoIncrementSeed = -1
            Me.columncodEmprestimo.AutoIncrementStep = -1
            Me.columncodEmprestimo.AllowDBNull = false
            Me.columncodEmprestimo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewemprestimoRow() As emprestimoRow
            Return CType(Me.NewRow,emprestimoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New emprestimoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(emprestimoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.emprestimoRowChangedEvent) Is Nothing) Then
                RaiseEvent emprestimoRowChanged(Me, New emprestimoRowChangeEvent(CType(e.Row,emprestimoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.emprestimoRowChangingEvent) Is Nothing) Then
                RaiseEvent emprestimoRowChanging(Me, New emprestimoRowChangeEvent(CType(e.Row,emprestimoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.emprestimoRowDeletedEvent) Is Nothing) Then
                RaiseEvent emprestimoRowDeleted(Me, New emprestimoRowChangeEvent(CType(e.Row,emprestimoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.emprestimoRowDeletingEvent) Is Nothing) Then
                RaiseEvent emprestimoRowDeleting(Me, New emprestimoRowChangeEvent(CType(e.Row,emprestimoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveemprestimoRow(ByVal row As emprestimoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BibliDataSet = New BibliDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "emprestimoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Public Class cadastro_clienteRow
        Inherits Global.System.Data.DataRow
        
        Private tablecadastro_cliente As cadastro_clienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecadastro_cliente = CType(Me.Table,cadastro_clienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codCliente() As Integer
            Get
                Return CType(Me(Me.tablecadastro_cliente.codClienteColumn),Integer)
            End Get
            Set
                Me(Me.tablecadastro_cliente.codClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.nomeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeCliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.nomeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enderecoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.enderecoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enderecoCliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.enderecoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroCliente() As Short
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.numeroClienteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroCliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.numeroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bairroCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.bairroClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bairroCliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.bairroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.cepClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepCliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.cepClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cidadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.cidadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cidadeCliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.cidadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estadoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.estadoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estadoCliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.estadoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rgcliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.rgclienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rgcliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.rgclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telefonecliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.telefoneclienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'telefonecliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.telefoneclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obscliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_cliente.obsclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obscliente' in table 'cadastro_cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_cliente.obsclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeClienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.nomeClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeClienteNull()
            Me(Me.tablecadastro_cliente.nomeClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenderecoClienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.enderecoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenderecoClienteNull()
            Me(Me.tablecadastro_cliente.enderecoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroClienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.numeroClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroClienteNull()
            Me(Me.tablecadastro_cliente.numeroClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbairroClienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.bairroClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbairroClienteNull()
            Me(Me.tablecadastro_cliente.bairroClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepClienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.cepClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepClienteNull()
            Me(Me.tablecadastro_cliente.cepClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscidadeClienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.cidadeClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcidadeClienteNull()
            Me(Me.tablecadastro_cliente.cidadeClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoClienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.estadoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoClienteNull()
            Me(Me.tablecadastro_cliente.estadoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrgclienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.rgclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrgclienteNull()
            Me(Me.tablecadastro_cliente.rgclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelefoneclienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.telefoneclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelefoneclienteNull()
            Me(Me.tablecadastro_cliente.telefoneclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsclienteNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_cliente.obsclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsclienteNull()
            Me(Me.tablecadastro_cliente.obsclienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cadastro_livroRow
        Inherits Global.System.Data.DataRow
        
        Private tablecadastro_livro As cadastro_livroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecadastro_livro = CType(Me.Table,cadastro_livroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codLivro() As Integer
            Get
                Return CType(Me(Me.tablecadastro_livro.codLivroColumn),Integer)
            End Get
            Set
                Me(Me.tablecadastro_livro.codLivroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tituloLivro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_livro.tituloLivroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tituloLivro' in table 'cadastro_livro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_livro.tituloLivroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property autorLivro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_livro.autorLivroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'autorLivro' in table 'cadastro_livro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_livro.autorLivroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property generoLivro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_livro.generoLivroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'generoLivro' in table 'cadastro_livro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_livro.generoLivroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property volumeLivro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_livro.volumeLivroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'volumeLivro' in table 'cadastro_livro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_livro.volumeLivroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exemplarLivro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_livro.exemplarLivroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exemplarLivro' in table 'cadastro_livro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_livro.exemplarLivroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstituloLivroNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_livro.tituloLivroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettituloLivroNull()
            Me(Me.tablecadastro_livro.tituloLivroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsautorLivroNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_livro.autorLivroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetautorLivroNull()
            Me(Me.tablecadastro_livro.autorLivroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgeneroLivroNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_livro.generoLivroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgeneroLivroNull()
            Me(Me.tablecadastro_livro.generoLivroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvolumeLivroNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_livro.volumeLivroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvolumeLivroNull()
            Me(Me.tablecadastro_livro.volumeLivroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexemplarLivroNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_livro.exemplarLivroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexemplarLivroNull()
            Me(Me.tablecadastro_livro.exemplarLivroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cadastro_usuarioRow
        Inherits Global.System.Data.DataRow
        
        Private tablecadastro_usuario As cadastro_usuarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecadastro_usuario = CType(Me.Table,cadastro_usuarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codUsuario() As Integer
            Get
                Return CType(Me(Me.tablecadastro_usuario.codUsuarioColumn),Integer)
            End Get
            Set
                Me(Me.tablecadastro_usuario.codUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_usuario.nomeUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeUsuario' in table 'cadastro_usuario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_usuario.nomeUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property funcaoUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_usuario.funcaoUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'funcaoUsuario' in table 'cadastro_usuario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_usuario.funcaoUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loginUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_usuario.loginUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loginUsuario' in table 'cadastro_usuario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_usuario.loginUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property senhaUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_usuario.senhaUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'senhaUsuario' in table 'cadastro_usuario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_usuario.senhaUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rgUsuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecadastro_usuario.rgUsuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rgUsuario' in table 'cadastro_usuario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecadastro_usuario.rgUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeUsuarioNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_usuario.nomeUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeUsuarioNull()
            Me(Me.tablecadastro_usuario.nomeUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfuncaoUsuarioNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_usuario.funcaoUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfuncaoUsuarioNull()
            Me(Me.tablecadastro_usuario.funcaoUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsloginUsuarioNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_usuario.loginUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetloginUsuarioNull()
            Me(Me.tablecadastro_usuario.loginUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssenhaUsuarioNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_usuario.senhaUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsenhaUsuarioNull()
            Me(Me.tablecadastro_usuario.senhaUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrgUsuarioNull() As Boolean
            Return Me.IsNull(Me.tablecadastro_usuario.rgUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrgUsuarioNull()
            Me(Me.tablecadastro_usuario.rgUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class emprestimoRow
        Inherits Global.System.Data.DataRow
        
        Private tableemprestimo As emprestimoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableemprestimo = CType(Me.Table,emprestimoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codEmprestimo() As Integer
            Get
                Return CType(Me(Me.tableemprestimo.codEmprestimoColumn),Integer)
            End Get
            Set
                Me(Me.tableemprestimo.codEmprestimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataEmprestimo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableemprestimo.dataEmprestimoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataEmprestimo' in table 'emprestimo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemprestimo.dataEmprestimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataDevolucao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableemprestimo.dataDevolucaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataDevolucao' in table 'emprestimo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemprestimo.dataDevolucaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codLivro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemprestimo.codLivroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codLivro' in table 'emprestimo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemprestimo.codLivroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemprestimo.codClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codCliente' in table 'emprestimo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemprestimo.codClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataEmprestimoNull() As Boolean
            Return Me.IsNull(Me.tableemprestimo.dataEmprestimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataEmprestimoNull()
            Me(Me.tableemprestimo.dataEmprestimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataDevolucaoNull() As Boolean
            Return Me.IsNull(Me.tableemprestimo.dataDevolucaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataDevolucaoNull()
            Me(Me.tableemprestimo.dataDevolucaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodLivroNull() As Boolean
            Return Me.IsNull(Me.tableemprestimo.codLivroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodLivroNull()
            Me(Me.tableemprestimo.codLivroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodClienteNull() As Boolean
            Return Me.IsNull(Me.tableemprestimo.codClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodClienteNull()
            Me(Me.tableemprestimo.codClienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cadastro_clienteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cadastro_clienteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cadastro_clienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cadastro_clienteRow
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
    Public Class cadastro_livroRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cadastro_livroRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cadastro_livroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cadastro_livroRow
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
    Public Class cadastro_usuarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cadastro_usuarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cadastro_usuarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cadastro_usuarioRow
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
    Public Class emprestimoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As emprestimoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As emprestimoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As emprestimoRow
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
