Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("tortanix1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class tortanix1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tablereporta As reportaDataTable
    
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
            If (Not (ds.Tables("reporta")) Is Nothing) Then
                MyBase.Tables.Add(New reportaDataTable(ds.Tables("reporta")))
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
    Public ReadOnly Property reporta() As reportaDataTable
        Get
            Return Me.tablereporta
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
        Dim cln As tortanix1DataSet = CType(MyBase.Clone,tortanix1DataSet)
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
            If (Not (ds.Tables("reporta")) Is Nothing) Then
                MyBase.Tables.Add(New reportaDataTable(ds.Tables("reporta")))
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
        Me.tablereporta = CType(MyBase.Tables("reporta"),reportaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereporta) Is Nothing) Then
                Me.tablereporta.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "tortanix1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/tortanix1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablereporta = New reportaDataTable()
        MyBase.Tables.Add(Me.tablereporta)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializereporta() As Boolean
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
        Dim ds As tortanix1DataSet = New tortanix1DataSet()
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
    
    Public Delegate Sub reportaRowChangeEventHandler(ByVal sender As Object, ByVal e As reportaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class reportaDataTable
        Inherits Global.System.Data.TypedTableBase(Of reportaRow)
        
        Private columnr1 As Global.System.Data.DataColumn
        
        Private columnr2 As Global.System.Data.DataColumn
        
        Private columnr3 As Global.System.Data.DataColumn
        
        Private columnr4 As Global.System.Data.DataColumn
        
        Private columnr5 As Global.System.Data.DataColumn
        
        Private columnr6 As Global.System.Data.DataColumn
        
        Private columnr7 As Global.System.Data.DataColumn
        
        Private columnr8 As Global.System.Data.DataColumn
        
        Private columnr9 As Global.System.Data.DataColumn
        
        Private columnr10 As Global.System.Data.DataColumn
        
        Private columnr11 As Global.System.Data.DataColumn
        
        Private columnr12 As Global.System.Data.DataColumn
        
        Private columnr13 As Global.System.Data.DataColumn
        
        Private columnr14 As Global.System.Data.DataColumn
        
        Private columnr16 As Global.System.Data.DataColumn
        
        Private columnr17 As Global.System.Data.DataColumn
        
        Private columnr18 As Global.System.Data.DataColumn
        
        Private columnr19 As Global.System.Data.DataColumn
        
        Private columnr20 As Global.System.Data.DataColumn
        
        Private columnr21 As Global.System.Data.DataColumn
        
        Private columnr22 As Global.System.Data.DataColumn
        
        Private columnr23 As Global.System.Data.DataColumn
        
        Private columnr24 As Global.System.Data.DataColumn
        
        Private columnr25 As Global.System.Data.DataColumn
        
        Private columnr26 As Global.System.Data.DataColumn
        
        Private columnr27 As Global.System.Data.DataColumn
        
        Private columnr28 As Global.System.Data.DataColumn
        
        Private columnr29 As Global.System.Data.DataColumn
        
        Private columnr30 As Global.System.Data.DataColumn
        
        Private columnr31 As Global.System.Data.DataColumn
        
        Private columnr32 As Global.System.Data.DataColumn
        
        Private columnr33 As Global.System.Data.DataColumn
        
        Private columnr34 As Global.System.Data.DataColumn
        
        Private columnr35 As Global.System.Data.DataColumn
        
        Private columnr36 As Global.System.Data.DataColumn
        
        Private columnr37 As Global.System.Data.DataColumn
        
        Private columnr38 As Global.System.Data.DataColumn
        
        Private columnr39 As Global.System.Data.DataColumn
        
        Private columnr40 As Global.System.Data.DataColumn
        
        Private columnr41 As Global.System.Data.DataColumn
        
        Private columnr42 As Global.System.Data.DataColumn
        
        Private columnr43 As Global.System.Data.DataColumn
        
        Private columnr44 As Global.System.Data.DataColumn
        
        Private columnr45 As Global.System.Data.DataColumn
        
        Private columnr46 As Global.System.Data.DataColumn
        
        Private columnr47 As Global.System.Data.DataColumn
        
        Private columnr48 As Global.System.Data.DataColumn
        
        Private columnr49 As Global.System.Data.DataColumn
        
        Private columnr50 As Global.System.Data.DataColumn
        
        Private columnr51 As Global.System.Data.DataColumn
        
        Private columnr52 As Global.System.Data.DataColumn
        
        Private columnr53 As Global.System.Data.DataColumn
        
        Private columnr54 As Global.System.Data.DataColumn
        
        Private columnr55 As Global.System.Data.DataColumn
        
        Private columnr56 As Global.System.Data.DataColumn
        
        Private columnr57 As Global.System.Data.DataColumn
        
        Private columnr58 As Global.System.Data.DataColumn
        
        Private columnr59 As Global.System.Data.DataColumn
        
        Private columnr60 As Global.System.Data.DataColumn
        
        Private columnro61 As Global.System.Data.DataColumn
        
        Private columnro62 As Global.System.Data.DataColumn
        
        Private columnro63 As Global.System.Data.DataColumn
        
        Private columnro64 As Global.System.Data.DataColumn
        
        Private columnro65 As Global.System.Data.DataColumn
        
        Private columnro66 As Global.System.Data.DataColumn
        
        Private columnro67 As Global.System.Data.DataColumn
        
        Private columnro68 As Global.System.Data.DataColumn
        
        Private columnro69 As Global.System.Data.DataColumn
        
        Private columnro70 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "reporta"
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
        Public ReadOnly Property r1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr55
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r56Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr56
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r57Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr57
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r58Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr58
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r59Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr59
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property r60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnr60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro61Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro61
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro62Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro62
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro63Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro63
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro65
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro66
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro67Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro67
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro68Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro68
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro69Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro69
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro70Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnro70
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As reportaRow
            Get
                Return CType(Me.Rows(index),reportaRow)
            End Get
        End Property
        
        Public Event reportaRowChanging As reportaRowChangeEventHandler
        
        Public Event reportaRowChanged As reportaRowChangeEventHandler
        
        Public Event reportaRowDeleting As reportaRowChangeEventHandler
        
        Public Event reportaRowDeleted As reportaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddreportaRow(ByVal row As reportaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddreportaRow( _
                    ByVal r1 As String,  _
                    ByVal r2 As String,  _
                    ByVal r3 As String,  _
                    ByVal r4 As String,  _
                    ByVal r5 As String,  _
                    ByVal r6 As String,  _
                    ByVal r7 As String,  _
                    ByVal r8 As String,  _
                    ByVal r9 As String,  _
                    ByVal r10 As String,  _
                    ByVal r11 As String,  _
                    ByVal r12 As String,  _
                    ByVal r13 As String,  _
                    ByVal r14 As String,  _
                    ByVal r16 As String,  _
                    ByVal r17 As String,  _
                    ByVal r18 As String,  _
                    ByVal r19 As String,  _
                    ByVal r20 As String,  _
                    ByVal r21 As String,  _
                    ByVal r22 As String,  _
                    ByVal r23 As String,  _
                    ByVal r24 As String,  _
                    ByVal r25 As String,  _
                    ByVal r26 As String,  _
                    ByVal r27 As String,  _
                    ByVal r28 As String,  _
                    ByVal r29 As String,  _
                    ByVal r30 As String,  _
                    ByVal r31 As String,  _
                    ByVal r32 As String,  _
                    ByVal r33 As String,  _
                    ByVal r34 As String,  _
                    ByVal r35 As String,  _
                    ByVal r36 As String,  _
                    ByVal r37 As String,  _
                    ByVal r38 As String,  _
                    ByVal r39 As String,  _
                    ByVal r40 As String,  _
                    ByVal r41 As String,  _
                    ByVal r42 As String,  _
                    ByVal r43 As String,  _
                    ByVal r44 As String,  _
                    ByVal r45 As String,  _
                    ByVal r46 As String,  _
                    ByVal r47 As String,  _
                    ByVal r48 As String,  _
                    ByVal r49 As String,  _
                    ByVal r50 As String,  _
                    ByVal r51 As String,  _
                    ByVal r52 As String,  _
                    ByVal r53 As String,  _
                    ByVal r54 As String,  _
                    ByVal r55 As String,  _
                    ByVal r56 As String,  _
                    ByVal r57 As String,  _
                    ByVal r58 As String,  _
                    ByVal r59 As String,  _
                    ByVal r60 As String,  _
                    ByVal ro61() As Byte,  _
                    ByVal ro62() As Byte,  _
                    ByVal ro63() As Byte,  _
                    ByVal ro64() As Byte,  _
                    ByVal ro65() As Byte,  _
                    ByVal ro66() As Byte,  _
                    ByVal ro67() As Byte,  _
                    ByVal ro68() As Byte,  _
                    ByVal ro69() As Byte,  _
                    ByVal ro70() As Byte) As reportaRow
            Dim rowreportaRow As reportaRow = CType(Me.NewRow,reportaRow)
            Dim columnValuesArray() As Object = New Object() {r1, r2, r3, r4, r5, r6, r7, r8, r9, r10, r11, r12, r13, r14, r16, r17, r18, r19, r20, r21, r22, r23, r24, r25, r26, r27, r28, r29, r30, r31, r32, r33, r34, r35, r36, r37, r38, r39, r40, r41, r42, r43, r44, r45, r46, r47, r48, r49, r50, r51, r52, r53, r54, r55, r56, r57, r58, r59, r60, ro61, ro62, ro63, ro64, ro65, ro66, ro67, ro68, ro69, ro70}
            rowreportaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowreportaRow)
            Return rowreportaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As reportaDataTable = CType(MyBase.Clone,reportaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New reportaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnr1 = MyBase.Columns("r1")
            Me.columnr2 = MyBase.Columns("r2")
            Me.columnr3 = MyBase.Columns("r3")
            Me.columnr4 = MyBase.Columns("r4")
            Me.columnr5 = MyBase.Columns("r5")
            Me.columnr6 = MyBase.Columns("r6")
            Me.columnr7 = MyBase.Columns("r7")
            Me.columnr8 = MyBase.Columns("r8")
            Me.columnr9 = MyBase.Columns("r9")
            Me.columnr10 = MyBase.Columns("r10")
            Me.columnr11 = MyBase.Columns("r11")
            Me.columnr12 = MyBase.Columns("r12")
            Me.columnr13 = MyBase.Columns("r13")
            Me.columnr14 = MyBase.Columns("r14")
            Me.columnr16 = MyBase.Columns("r16")
            Me.columnr17 = MyBase.Columns("r17")
            Me.columnr18 = MyBase.Columns("r18")
            Me.columnr19 = MyBase.Columns("r19")
            Me.columnr20 = MyBase.Columns("r20")
            Me.columnr21 = MyBase.Columns("r21")
            Me.columnr22 = MyBase.Columns("r22")
            Me.columnr23 = MyBase.Columns("r23")
            Me.columnr24 = MyBase.Columns("r24")
            Me.columnr25 = MyBase.Columns("r25")
            Me.columnr26 = MyBase.Columns("r26")
            Me.columnr27 = MyBase.Columns("r27")
            Me.columnr28 = MyBase.Columns("r28")
            Me.columnr29 = MyBase.Columns("r29")
            Me.columnr30 = MyBase.Columns("r30")
            Me.columnr31 = MyBase.Columns("r31")
            Me.columnr32 = MyBase.Columns("r32")
            Me.columnr33 = MyBase.Columns("r33")
            Me.columnr34 = MyBase.Columns("r34")
            Me.columnr35 = MyBase.Columns("r35")
            Me.columnr36 = MyBase.Columns("r36")
            Me.columnr37 = MyBase.Columns("r37")
            Me.columnr38 = MyBase.Columns("r38")
            Me.columnr39 = MyBase.Columns("r39")
            Me.columnr40 = MyBase.Columns("r40")
            Me.columnr41 = MyBase.Columns("r41")
            Me.columnr42 = MyBase.Columns("r42")
            Me.columnr43 = MyBase.Columns("r43")
            Me.columnr44 = MyBase.Columns("r44")
            Me.columnr45 = MyBase.Columns("r45")
            Me.columnr46 = MyBase.Columns("r46")
            Me.columnr47 = MyBase.Columns("r47")
            Me.columnr48 = MyBase.Columns("r48")
            Me.columnr49 = MyBase.Columns("r49")
            Me.columnr50 = MyBase.Columns("r50")
            Me.columnr51 = MyBase.Columns("r51")
            Me.columnr52 = MyBase.Columns("r52")
            Me.columnr53 = MyBase.Columns("r53")
            Me.columnr54 = MyBase.Columns("r54")
            Me.columnr55 = MyBase.Columns("r55")
            Me.columnr56 = MyBase.Columns("r56")
            Me.columnr57 = MyBase.Columns("r57")
            Me.columnr58 = MyBase.Columns("r58")
            Me.columnr59 = MyBase.Columns("r59")
            Me.columnr60 = MyBase.Columns("r60")
            Me.columnro61 = MyBase.Columns("ro61")
            Me.columnro62 = MyBase.Columns("ro62")
            Me.columnro63 = MyBase.Columns("ro63")
            Me.columnro64 = MyBase.Columns("ro64")
            Me.columnro65 = MyBase.Columns("ro65")
            Me.columnro66 = MyBase.Columns("ro66")
            Me.columnro67 = MyBase.Columns("ro67")
            Me.columnro68 = MyBase.Columns("ro68")
            Me.columnro69 = MyBase.Columns("ro69")
            Me.columnro70 = MyBase.Columns("ro70")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnr1 = New Global.System.Data.DataColumn("r1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr1)
            Me.columnr2 = New Global.System.Data.DataColumn("r2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr2)
            Me.columnr3 = New Global.System.Data.DataColumn("r3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr3)
            Me.columnr4 = New Global.System.Data.DataColumn("r4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr4)
            Me.columnr5 = New Global.System.Data.DataColumn("r5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr5)
            Me.columnr6 = New Global.System.Data.DataColumn("r6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr6)
            Me.columnr7 = New Global.System.Data.DataColumn("r7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr7)
            Me.columnr8 = New Global.System.Data.DataColumn("r8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr8)
            Me.columnr9 = New Global.System.Data.DataColumn("r9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr9)
            Me.columnr10 = New Global.System.Data.DataColumn("r10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr10)
            Me.columnr11 = New Global.System.Data.DataColumn("r11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr11)
            Me.columnr12 = New Global.System.Data.DataColumn("r12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr12)
            Me.columnr13 = New Global.System.Data.DataColumn("r13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr13)
            Me.columnr14 = New Global.System.Data.DataColumn("r14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr14)
            Me.columnr16 = New Global.System.Data.DataColumn("r16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr16)
            Me.columnr17 = New Global.System.Data.DataColumn("r17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr17)
            Me.columnr18 = New Global.System.Data.DataColumn("r18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr18)
            Me.columnr19 = New Global.System.Data.DataColumn("r19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr19)
            Me.columnr20 = New Global.System.Data.DataColumn("r20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr20)
            Me.columnr21 = New Global.System.Data.DataColumn("r21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr21)
            Me.columnr22 = New Global.System.Data.DataColumn("r22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr22)
            Me.columnr23 = New Global.System.Data.DataColumn("r23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr23)
            Me.columnr24 = New Global.System.Data.DataColumn("r24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr24)
            Me.columnr25 = New Global.System.Data.DataColumn("r25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr25)
            Me.columnr26 = New Global.System.Data.DataColumn("r26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr26)
            Me.columnr27 = New Global.System.Data.DataColumn("r27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr27)
            Me.columnr28 = New Global.System.Data.DataColumn("r28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr28)
            Me.columnr29 = New Global.System.Data.DataColumn("r29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr29)
            Me.columnr30 = New Global.System.Data.DataColumn("r30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr30)
            Me.columnr31 = New Global.System.Data.DataColumn("r31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr31)
            Me.columnr32 = New Global.System.Data.DataColumn("r32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr32)
            Me.columnr33 = New Global.System.Data.DataColumn("r33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr33)
            Me.columnr34 = New Global.System.Data.DataColumn("r34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr34)
            Me.columnr35 = New Global.System.Data.DataColumn("r35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr35)
            Me.columnr36 = New Global.System.Data.DataColumn("r36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr36)
            Me.columnr37 = New Global.System.Data.DataColumn("r37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr37)
            Me.columnr38 = New Global.System.Data.DataColumn("r38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr38)
            Me.columnr39 = New Global.System.Data.DataColumn("r39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr39)
            Me.columnr40 = New Global.System.Data.DataColumn("r40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr40)
            Me.columnr41 = New Global.System.Data.DataColumn("r41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr41)
            Me.columnr42 = New Global.System.Data.DataColumn("r42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr42)
            Me.columnr43 = New Global.System.Data.DataColumn("r43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr43)
            Me.columnr44 = New Global.System.Data.DataColumn("r44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr44)
            Me.columnr45 = New Global.System.Data.DataColumn("r45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr45)
            Me.columnr46 = New Global.System.Data.DataColumn("r46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr46)
            Me.columnr47 = New Global.System.Data.DataColumn("r47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr47)
            Me.columnr48 = New Global.System.Data.DataColumn("r48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr48)
            Me.columnr49 = New Global.System.Data.DataColumn("r49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr49)
            Me.columnr50 = New Global.System.Data.DataColumn("r50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr50)
            Me.columnr51 = New Global.System.Data.DataColumn("r51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr51)
            Me.columnr52 = New Global.System.Data.DataColumn("r52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr52)
            Me.columnr53 = New Global.System.Data.DataColumn("r53", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr53)
            Me.columnr54 = New Global.System.Data.DataColumn("r54", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr54)
            Me.columnr55 = New Global.System.Data.DataColumn("r55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr55)
            Me.columnr56 = New Global.System.Data.DataColumn("r56", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr56)
            Me.columnr57 = New Global.System.Data.DataColumn("r57", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr57)
            Me.columnr58 = New Global.System.Data.DataColumn("r58", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr58)
            Me.columnr59 = New Global.System.Data.DataColumn("r59", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr59)
            Me.columnr60 = New Global.System.Data.DataColumn("r60", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr60)
            Me.columnro61 = New Global.System.Data.DataColumn("ro61", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro61)
            Me.columnro62 = New Global.System.Data.DataColumn("ro62", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro62)
            Me.columnro63 = New Global.System.Data.DataColumn("ro63", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro63)
            Me.columnro64 = New Global.System.Data.DataColumn("ro64", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro64)
            Me.columnro65 = New Global.System.Data.DataColumn("ro65", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro65)
            Me.columnro66 = New Global.System.Data.DataColumn("ro66", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro66)
            Me.columnro67 = New Global.System.Data.DataColumn("ro67", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro67)
            Me.columnro68 = New Global.System.Data.DataColumn("ro68", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro68)
            Me.columnro69 = New Global.System.Data.DataColumn("ro69", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro69)
            Me.columnro70 = New Global.System.Data.DataColumn("ro70", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro70)
            Me.columnr1.MaxLength = 255
            Me.columnr2.MaxLength = 255
            Me.columnr3.MaxLength = 255
            Me.columnr4.MaxLength = 255
            Me.columnr5.MaxLength = 255
            Me.columnr6.MaxLength = 255
            Me.columnr7.MaxLength = 255
            Me.columnr8.MaxLength = 255
            Me.columnr9.MaxLength = 255
            Me.columnr10.MaxLength = 255
            Me.columnr11.MaxLength = 255
            Me.columnr12.MaxLength = 255
            Me.columnr13.MaxLength = 255
            Me.columnr14.MaxLength = 255
            Me.columnr16.MaxLength = 255
            Me.columnr17.MaxLength = 255
            Me.columnr18.MaxLength = 255
            Me.columnr19.MaxLength = 255
            Me.columnr20.MaxLength = 255
            Me.columnr21.MaxLength = 255
            Me.columnr22.MaxLength = 255
            Me.columnr23.MaxLength = 255
            Me.columnr24.MaxLength = 255
            Me.columnr25.MaxLength = 255
            Me.columnr26.MaxLength = 255
            Me.columnr27.MaxLength = 255
            Me.columnr28.MaxLength = 255
            Me.columnr29.MaxLength = 255
            Me.columnr30.MaxLength = 255
            Me.columnr31.MaxLength = 255
            Me.columnr32.MaxLength = 255
            Me.columnr33.MaxLength = 255
            Me.columnr34.MaxLength = 255
            Me.columnr35.MaxLength = 255
            Me.columnr36.MaxLength = 255
            Me.columnr37.MaxLength = 255
            Me.columnr38.MaxLength = 255
            Me.columnr39.MaxLength = 255
            Me.columnr40.MaxLength = 255
            Me.columnr41.MaxLength = 255
            Me.columnr42.MaxLength = 255
            Me.columnr43.MaxLength = 255
            Me.columnr44.MaxLength = 255
            Me.columnr45.MaxLength = 255
            Me.columnr46.MaxLength = 255
            Me.columnr47.MaxLength = 255
            Me.columnr48.MaxLength = 255
            Me.columnr49.MaxLength = 255
            Me.columnr50.MaxLength = 255
            Me.columnr51.MaxLength = 255
            Me.columnr52.MaxLength = 255
            Me.columnr53.MaxLength = 255
            Me.columnr54.MaxLength = 255
            Me.columnr55.MaxLength = 255
            Me.columnr56.MaxLength = 255
            Me.columnr57.MaxLength = 255
            Me.columnr58.MaxLength = 255
            Me.columnr59.MaxLength = 255
            Me.columnr60.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewreportaRow() As reportaRow
            Return CType(Me.NewRow,reportaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New reportaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(reportaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.reportaRowChangedEvent) Is Nothing) Then
                RaiseEvent reportaRowChanged(Me, New reportaRowChangeEvent(CType(e.Row,reportaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.reportaRowChangingEvent) Is Nothing) Then
                RaiseEvent reportaRowChanging(Me, New reportaRowChangeEvent(CType(e.Row,reportaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.reportaRowDeletedEvent) Is Nothing) Then
                RaiseEvent reportaRowDeleted(Me, New reportaRowChangeEvent(CType(e.Row,reportaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.reportaRowDeletingEvent) Is Nothing) Then
                RaiseEvent reportaRowDeleting(Me, New reportaRowChangeEvent(CType(e.Row,reportaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovereportaRow(ByVal row As reportaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As tortanix1DataSet = New tortanix1DataSet()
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
            attribute2.FixedValue = "reportaDataTable"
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
    Public Class reportaRow
        Inherits Global.System.Data.DataRow
        
        Private tablereporta As reportaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablereporta = CType(Me.Table,reportaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r1() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r1' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r2() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r2' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r3() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r3' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r4() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r4' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r5() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r5' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r6() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r6' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r7() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r7' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r8() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r8' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r9() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r9' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r10() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r10' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r11() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r11' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r12() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r12' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r13() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r13' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r14() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r14' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r16() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r16' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r17() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r17' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r18() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r18' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r19() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r19' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r20() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r20' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r21() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r21' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r22() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r22' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r23() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r23' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r24() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r24' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r25() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r25' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r26() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r26' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r27() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r27' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r28() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r28' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r29() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r29' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r30() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r30' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r31() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r31' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r32() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r32' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r33() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r33' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r34() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r34' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r35() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r35' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r36() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r36' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r37() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r37' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r38() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r38' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r39() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r39' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r40() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r40' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r41() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r41' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r42() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r42' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r43() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r43' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r44() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r44' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r45() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r45' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r46() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r46' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r47() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r47' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r48() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r48' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r49() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r49' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r50() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r50' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r51() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r51' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r52() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r52' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r53() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r53' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r54() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r54' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r55() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r55' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r56() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r56Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r56' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r57() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r57Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r57' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r58() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r58Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r58' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r59() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r59Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r59' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r60() As String
            Get
                Try 
                    Return CType(Me(Me.tablereporta.r60Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r60' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.r60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro61() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro61Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro61' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro62() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro62Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro62' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro63() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro63Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro63' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro64() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro64Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro64' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro65() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro65Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro65' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro66() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro66Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro66' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro67() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro67Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro67' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro67Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro68() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro68Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro68' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro68Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro69() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro69Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro69' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro69Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro70() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablereporta.ro70Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro70' in table 'reporta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereporta.ro70Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr1Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr1Null()
            Me(Me.tablereporta.r1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr2Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr2Null()
            Me(Me.tablereporta.r2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr3Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr3Null()
            Me(Me.tablereporta.r3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr4Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr4Null()
            Me(Me.tablereporta.r4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr5Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr5Null()
            Me(Me.tablereporta.r5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr6Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr6Null()
            Me(Me.tablereporta.r6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr7Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr7Null()
            Me(Me.tablereporta.r7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr8Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr8Null()
            Me(Me.tablereporta.r8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr9Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr9Null()
            Me(Me.tablereporta.r9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr10Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr10Null()
            Me(Me.tablereporta.r10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr11Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr11Null()
            Me(Me.tablereporta.r11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr12Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr12Null()
            Me(Me.tablereporta.r12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr13Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr13Null()
            Me(Me.tablereporta.r13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr14Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr14Null()
            Me(Me.tablereporta.r14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr16Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr16Null()
            Me(Me.tablereporta.r16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr17Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr17Null()
            Me(Me.tablereporta.r17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr18Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr18Null()
            Me(Me.tablereporta.r18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr19Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr19Null()
            Me(Me.tablereporta.r19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr20Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr20Null()
            Me(Me.tablereporta.r20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr21Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr21Null()
            Me(Me.tablereporta.r21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr22Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr22Null()
            Me(Me.tablereporta.r22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr23Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr23Null()
            Me(Me.tablereporta.r23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr24Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr24Null()
            Me(Me.tablereporta.r24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr25Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr25Null()
            Me(Me.tablereporta.r25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr26Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr26Null()
            Me(Me.tablereporta.r26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr27Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr27Null()
            Me(Me.tablereporta.r27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr28Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr28Null()
            Me(Me.tablereporta.r28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr29Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr29Null()
            Me(Me.tablereporta.r29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr30Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr30Null()
            Me(Me.tablereporta.r30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr31Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr31Null()
            Me(Me.tablereporta.r31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr32Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr32Null()
            Me(Me.tablereporta.r32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr33Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr33Null()
            Me(Me.tablereporta.r33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr34Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr34Null()
            Me(Me.tablereporta.r34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr35Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr35Null()
            Me(Me.tablereporta.r35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr36Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr36Null()
            Me(Me.tablereporta.r36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr37Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr37Null()
            Me(Me.tablereporta.r37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr38Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr38Null()
            Me(Me.tablereporta.r38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr39Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr39Null()
            Me(Me.tablereporta.r39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr40Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr40Null()
            Me(Me.tablereporta.r40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr41Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr41Null()
            Me(Me.tablereporta.r41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr42Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr42Null()
            Me(Me.tablereporta.r42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr43Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr43Null()
            Me(Me.tablereporta.r43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr44Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr44Null()
            Me(Me.tablereporta.r44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr45Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr45Null()
            Me(Me.tablereporta.r45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr46Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr46Null()
            Me(Me.tablereporta.r46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr47Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr47Null()
            Me(Me.tablereporta.r47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr48Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr48Null()
            Me(Me.tablereporta.r48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr49Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr49Null()
            Me(Me.tablereporta.r49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr50Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr50Null()
            Me(Me.tablereporta.r50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr51Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r51Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr51Null()
            Me(Me.tablereporta.r51Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr52Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r52Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr52Null()
            Me(Me.tablereporta.r52Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr53Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r53Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr53Null()
            Me(Me.tablereporta.r53Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr54Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r54Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr54Null()
            Me(Me.tablereporta.r54Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr55Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r55Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr55Null()
            Me(Me.tablereporta.r55Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr56Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r56Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr56Null()
            Me(Me.tablereporta.r56Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr57Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r57Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr57Null()
            Me(Me.tablereporta.r57Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr58Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r58Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr58Null()
            Me(Me.tablereporta.r58Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr59Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r59Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr59Null()
            Me(Me.tablereporta.r59Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isr60Null() As Boolean
            Return Me.IsNull(Me.tablereporta.r60Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setr60Null()
            Me(Me.tablereporta.r60Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro61Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro61Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro61Null()
            Me(Me.tablereporta.ro61Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro62Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro62Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro62Null()
            Me(Me.tablereporta.ro62Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro63Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro63Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro63Null()
            Me(Me.tablereporta.ro63Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro64Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro64Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro64Null()
            Me(Me.tablereporta.ro64Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro65Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro65Null()
            Me(Me.tablereporta.ro65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro66Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro66Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro66Null()
            Me(Me.tablereporta.ro66Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro67Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro67Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro67Null()
            Me(Me.tablereporta.ro67Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro68Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro68Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro68Null()
            Me(Me.tablereporta.ro68Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro69Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro69Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro69Null()
            Me(Me.tablereporta.ro69Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro70Null() As Boolean
            Return Me.IsNull(Me.tablereporta.ro70Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro70Null()
            Me(Me.tablereporta.ro70Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class reportaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As reportaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As reportaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As reportaRow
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
