Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetReportWali"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSetReportWali
    Inherits Global.System.Data.DataSet
    
    Private tableLaporanWali As LaporanWaliDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("LaporanWali")) Is Nothing) Then
                MyBase.Tables.Add(New LaporanWaliDataTable(ds.Tables("LaporanWali")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LaporanWali() As LaporanWaliDataTable
        Get
            Return Me.tableLaporanWali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetReportWali = CType(MyBase.Clone,DataSetReportWali)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("LaporanWali")) Is Nothing) Then
                MyBase.Tables.Add(New LaporanWaliDataTable(ds.Tables("LaporanWali")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLaporanWali = CType(MyBase.Tables("LaporanWali"),LaporanWaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLaporanWali) Is Nothing) Then
                Me.tableLaporanWali.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetReportWali"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetReportWali.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLaporanWali = New LaporanWaliDataTable()
        MyBase.Tables.Add(Me.tableLaporanWali)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLaporanWali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetReportWali = New DataSetReportWali()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LaporanWaliRowChangeEventHandler(ByVal sender As Object, ByVal e As LaporanWaliRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LaporanWaliDataTable
        Inherits Global.System.Data.TypedTableBase(Of LaporanWaliRow)
        
        Private columnnis As Global.System.Data.DataColumn
        
        Private columnnama_ayah As Global.System.Data.DataColumn
        
        Private columnalamat_ayah As Global.System.Data.DataColumn
        
        Private columnagama_ayah As Global.System.Data.DataColumn
        
        Private columnpekerjaan_ayah As Global.System.Data.DataColumn
        
        Private columnpendidikan_ayah As Global.System.Data.DataColumn
        
        Private columnnama_ibu As Global.System.Data.DataColumn
        
        Private columnalamat_ibu As Global.System.Data.DataColumn
        
        Private columnagama_ibu As Global.System.Data.DataColumn
        
        Private columnpekerjaan_ibu As Global.System.Data.DataColumn
        
        Private columnpendidikan_ibu As Global.System.Data.DataColumn
        
        Private columnpenghasilan_ortu As Global.System.Data.DataColumn
        
        Private columnanak_ke As Global.System.Data.DataColumn
        
        Private columnjml_saudara As Global.System.Data.DataColumn
        
        Private columnsetatus_anak As Global.System.Data.DataColumn
        
        Private columnsetatus_wali As Global.System.Data.DataColumn
        
        Private columnnama_wali As Global.System.Data.DataColumn
        
        Private columnalamat_wali As Global.System.Data.DataColumn
        
        Private columnpekerjaan_wali As Global.System.Data.DataColumn
        
        Private columnpenghasilan_wali As Global.System.Data.DataColumn
        
        Private columnagama_wali As Global.System.Data.DataColumn
        
        Private columnpendidikan_wali As Global.System.Data.DataColumn
        
        Private columnhubungan_wali As Global.System.Data.DataColumn
        
        Private columnnama As Global.System.Data.DataColumn
        
        Private columnjurusan As Global.System.Data.DataColumn
        
        Private columntahun_ajaran As Global.System.Data.DataColumn
        
        Private columnLogoSekolah As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LaporanWali"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nama_ayahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnama_ayah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alamat_ayahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalamat_ayah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property agama_ayahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagama_ayah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pekerjaan_ayahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpekerjaan_ayah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pendidikan_ayahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpendidikan_ayah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nama_ibuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnama_ibu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alamat_ibuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalamat_ibu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property agama_ibuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagama_ibu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pekerjaan_ibuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpekerjaan_ibu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pendidikan_ibuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpendidikan_ibu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property penghasilan_ortuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenghasilan_ortu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anak_keColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanak_ke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jml_saudaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjml_saudara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property setatus_anakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsetatus_anak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property setatus_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsetatus_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nama_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnama_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alamat_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalamat_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pekerjaan_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpekerjaan_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property penghasilan_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenghasilan_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property agama_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagama_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pendidikan_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpendidikan_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hubungan_waliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhubungan_wali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property namaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jurusanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjurusan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tahun_ajaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntahun_ajaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoSekolahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoSekolah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LaporanWaliRow
            Get
                Return CType(Me.Rows(index),LaporanWaliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LaporanWaliRowChanging As LaporanWaliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LaporanWaliRowChanged As LaporanWaliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LaporanWaliRowDeleting As LaporanWaliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LaporanWaliRowDeleted As LaporanWaliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLaporanWaliRow(ByVal row As LaporanWaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLaporanWaliRow( _
                    ByVal nis As String,  _
                    ByVal nama_ayah As String,  _
                    ByVal alamat_ayah As String,  _
                    ByVal agama_ayah As String,  _
                    ByVal pekerjaan_ayah As String,  _
                    ByVal pendidikan_ayah As String,  _
                    ByVal nama_ibu As String,  _
                    ByVal alamat_ibu As String,  _
                    ByVal agama_ibu As String,  _
                    ByVal pekerjaan_ibu As String,  _
                    ByVal pendidikan_ibu As String,  _
                    ByVal penghasilan_ortu As Integer,  _
                    ByVal anak_ke As Integer,  _
                    ByVal jml_saudara As Integer,  _
                    ByVal setatus_anak As String,  _
                    ByVal setatus_wali As String,  _
                    ByVal nama_wali As String,  _
                    ByVal alamat_wali As String,  _
                    ByVal pekerjaan_wali As String,  _
                    ByVal penghasilan_wali As Integer,  _
                    ByVal agama_wali As String,  _
                    ByVal pendidikan_wali As String,  _
                    ByVal hubungan_wali As String,  _
                    ByVal nama As String,  _
                    ByVal jurusan As String,  _
                    ByVal tahun_ajaran As Integer,  _
                    ByVal LogoSekolah() As Byte) As LaporanWaliRow
            Dim rowLaporanWaliRow As LaporanWaliRow = CType(Me.NewRow,LaporanWaliRow)
            Dim columnValuesArray() As Object = New Object() {nis, nama_ayah, alamat_ayah, agama_ayah, pekerjaan_ayah, pendidikan_ayah, nama_ibu, alamat_ibu, agama_ibu, pekerjaan_ibu, pendidikan_ibu, penghasilan_ortu, anak_ke, jml_saudara, setatus_anak, setatus_wali, nama_wali, alamat_wali, pekerjaan_wali, penghasilan_wali, agama_wali, pendidikan_wali, hubungan_wali, nama, jurusan, tahun_ajaran, LogoSekolah}
            rowLaporanWaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLaporanWaliRow)
            Return rowLaporanWaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynis(ByVal nis As String) As LaporanWaliRow
            Return CType(Me.Rows.Find(New Object() {nis}),LaporanWaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LaporanWaliDataTable = CType(MyBase.Clone,LaporanWaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LaporanWaliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnis = MyBase.Columns("nis")
            Me.columnnama_ayah = MyBase.Columns("nama_ayah")
            Me.columnalamat_ayah = MyBase.Columns("alamat_ayah")
            Me.columnagama_ayah = MyBase.Columns("agama_ayah")
            Me.columnpekerjaan_ayah = MyBase.Columns("pekerjaan_ayah")
            Me.columnpendidikan_ayah = MyBase.Columns("pendidikan_ayah")
            Me.columnnama_ibu = MyBase.Columns("nama_ibu")
            Me.columnalamat_ibu = MyBase.Columns("alamat_ibu")
            Me.columnagama_ibu = MyBase.Columns("agama_ibu")
            Me.columnpekerjaan_ibu = MyBase.Columns("pekerjaan_ibu")
            Me.columnpendidikan_ibu = MyBase.Columns("pendidikan_ibu")
            Me.columnpenghasilan_ortu = MyBase.Columns("penghasilan_ortu")
            Me.columnanak_ke = MyBase.Columns("anak_ke")
            Me.columnjml_saudara = MyBase.Columns("jml_saudara")
            Me.columnsetatus_anak = MyBase.Columns("setatus_anak")
            Me.columnsetatus_wali = MyBase.Columns("setatus_wali")
            Me.columnnama_wali = MyBase.Columns("nama_wali")
            Me.columnalamat_wali = MyBase.Columns("alamat_wali")
            Me.columnpekerjaan_wali = MyBase.Columns("pekerjaan_wali")
            Me.columnpenghasilan_wali = MyBase.Columns("penghasilan_wali")
            Me.columnagama_wali = MyBase.Columns("agama_wali")
            Me.columnpendidikan_wali = MyBase.Columns("pendidikan_wali")
            Me.columnhubungan_wali = MyBase.Columns("hubungan_wali")
            Me.columnnama = MyBase.Columns("nama")
            Me.columnjurusan = MyBase.Columns("jurusan")
            Me.columntahun_ajaran = MyBase.Columns("tahun_ajaran")
            Me.columnLogoSekolah = MyBase.Columns("LogoSekolah")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnis = New Global.System.Data.DataColumn("nis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnis)
            Me.columnnama_ayah = New Global.System.Data.DataColumn("nama_ayah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnama_ayah)
            Me.columnalamat_ayah = New Global.System.Data.DataColumn("alamat_ayah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalamat_ayah)
            Me.columnagama_ayah = New Global.System.Data.DataColumn("agama_ayah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagama_ayah)
            Me.columnpekerjaan_ayah = New Global.System.Data.DataColumn("pekerjaan_ayah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpekerjaan_ayah)
            Me.columnpendidikan_ayah = New Global.System.Data.DataColumn("pendidikan_ayah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpendidikan_ayah)
            Me.columnnama_ibu = New Global.System.Data.DataColumn("nama_ibu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnama_ibu)
            Me.columnalamat_ibu = New Global.System.Data.DataColumn("alamat_ibu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalamat_ibu)
            Me.columnagama_ibu = New Global.System.Data.DataColumn("agama_ibu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagama_ibu)
            Me.columnpekerjaan_ibu = New Global.System.Data.DataColumn("pekerjaan_ibu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpekerjaan_ibu)
            Me.columnpendidikan_ibu = New Global.System.Data.DataColumn("pendidikan_ibu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpendidikan_ibu)
            Me.columnpenghasilan_ortu = New Global.System.Data.DataColumn("penghasilan_ortu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenghasilan_ortu)
            Me.columnanak_ke = New Global.System.Data.DataColumn("anak_ke", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanak_ke)
            Me.columnjml_saudara = New Global.System.Data.DataColumn("jml_saudara", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjml_saudara)
            Me.columnsetatus_anak = New Global.System.Data.DataColumn("setatus_anak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsetatus_anak)
            Me.columnsetatus_wali = New Global.System.Data.DataColumn("setatus_wali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsetatus_wali)
            Me.columnnama_wali = New Global.System.Data.DataColumn("nama_wali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnama_wali)
            Me.columnalamat_wali = New Global.System.Data.DataColumn("alamat_wali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalamat_wali)
            Me.columnpekerjaan_wali = New Global.System.Data.DataColumn("pekerjaan_wali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpekerjaan_wali)
            Me.columnpenghasilan_wali = New Global.System.Data.DataColumn("penghasilan_wali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenghasilan_wali)
            Me.columnagama_wali = New Global.System.Data.DataColumn("agama_wali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagama_wali)
            Me.columnpendidikan_wali = New Global.System.Data.DataColumn("pendidikan_wali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpendidikan_wali)
            Me.columnhubungan_wali = New Global.System.Data.DataColumn("hubungan_wali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhubungan_wali)
            Me.columnnama = New Global.System.Data.DataColumn("nama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnama)
            Me.columnjurusan = New Global.System.Data.DataColumn("jurusan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjurusan)
            Me.columntahun_ajaran = New Global.System.Data.DataColumn("tahun_ajaran", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntahun_ajaran)
            Me.columnLogoSekolah = New Global.System.Data.DataColumn("LogoSekolah", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoSekolah)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnis}, true))
            Me.columnnis.AllowDBNull = false
            Me.columnnis.Unique = true
            Me.columnnis.MaxLength = 20
            Me.columnnama_ayah.AllowDBNull = false
            Me.columnnama_ayah.MaxLength = 40
            Me.columnalamat_ayah.AllowDBNull = false
            Me.columnalamat_ayah.MaxLength = 50
            Me.columnagama_ayah.AllowDBNull = false
            Me.columnagama_ayah.MaxLength = 15
            Me.columnpekerjaan_ayah.AllowDBNull = false
            Me.columnpekerjaan_ayah.MaxLength = 40
            Me.columnpendidikan_ayah.AllowDBNull = false
            Me.columnpendidikan_ayah.MaxLength = 20
            Me.columnnama_ibu.AllowDBNull = false
            Me.columnnama_ibu.MaxLength = 40
            Me.columnalamat_ibu.AllowDBNull = false
            Me.columnalamat_ibu.MaxLength = 50
            Me.columnagama_ibu.AllowDBNull = false
            Me.columnagama_ibu.MaxLength = 15
            Me.columnpekerjaan_ibu.AllowDBNull = false
            Me.columnpekerjaan_ibu.MaxLength = 40
            Me.columnpendidikan_ibu.AllowDBNull = false
            Me.columnpendidikan_ibu.MaxLength = 20
            Me.columnpenghasilan_ortu.AllowDBNull = false
            Me.columnanak_ke.AllowDBNull = false
            Me.columnjml_saudara.AllowDBNull = false
            Me.columnsetatus_anak.AllowDBNull = false
            Me.columnsetatus_anak.MaxLength = 15
            Me.columnsetatus_wali.AllowDBNull = false
            Me.columnsetatus_wali.MaxLength = 15
            Me.columnnama_wali.AllowDBNull = false
            Me.columnnama_wali.MaxLength = 30
            Me.columnalamat_wali.AllowDBNull = false
            Me.columnalamat_wali.MaxLength = 50
            Me.columnpekerjaan_wali.AllowDBNull = false
            Me.columnpekerjaan_wali.MaxLength = 20
            Me.columnpenghasilan_wali.AllowDBNull = false
            Me.columnagama_wali.AllowDBNull = false
            Me.columnagama_wali.MaxLength = 15
            Me.columnpendidikan_wali.AllowDBNull = false
            Me.columnpendidikan_wali.MaxLength = 15
            Me.columnhubungan_wali.AllowDBNull = false
            Me.columnhubungan_wali.MaxLength = 20
            Me.columnnama.AllowDBNull = false
            Me.columnnama.MaxLength = 30
            Me.columnjurusan.AllowDBNull = false
            Me.columnjurusan.MaxLength = 30
            Me.columntahun_ajaran.AllowDBNull = false
            Me.columnLogoSekolah.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLaporanWaliRow() As LaporanWaliRow
            Return CType(Me.NewRow,LaporanWaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LaporanWaliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LaporanWaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LaporanWaliRowChangedEvent) Is Nothing) Then
                RaiseEvent LaporanWaliRowChanged(Me, New LaporanWaliRowChangeEvent(CType(e.Row,LaporanWaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LaporanWaliRowChangingEvent) Is Nothing) Then
                RaiseEvent LaporanWaliRowChanging(Me, New LaporanWaliRowChangeEvent(CType(e.Row,LaporanWaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LaporanWaliRowDeletedEvent) Is Nothing) Then
                RaiseEvent LaporanWaliRowDeleted(Me, New LaporanWaliRowChangeEvent(CType(e.Row,LaporanWaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LaporanWaliRowDeletingEvent) Is Nothing) Then
                RaiseEvent LaporanWaliRowDeleting(Me, New LaporanWaliRowChangeEvent(CType(e.Row,LaporanWaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLaporanWaliRow(ByVal row As LaporanWaliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetReportWali = New DataSetReportWali()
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
            attribute2.FixedValue = "LaporanWaliDataTable"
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
    Public Class LaporanWaliRow
        Inherits Global.System.Data.DataRow
        
        Private tableLaporanWali As LaporanWaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLaporanWali = CType(Me.Table,LaporanWaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nis() As String
            Get
                Return CType(Me(Me.tableLaporanWali.nisColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.nisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nama_ayah() As String
            Get
                Return CType(Me(Me.tableLaporanWali.nama_ayahColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.nama_ayahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alamat_ayah() As String
            Get
                Return CType(Me(Me.tableLaporanWali.alamat_ayahColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.alamat_ayahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agama_ayah() As String
            Get
                Return CType(Me(Me.tableLaporanWali.agama_ayahColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.agama_ayahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pekerjaan_ayah() As String
            Get
                Return CType(Me(Me.tableLaporanWali.pekerjaan_ayahColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.pekerjaan_ayahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pendidikan_ayah() As String
            Get
                Return CType(Me(Me.tableLaporanWali.pendidikan_ayahColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.pendidikan_ayahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nama_ibu() As String
            Get
                Return CType(Me(Me.tableLaporanWali.nama_ibuColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.nama_ibuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alamat_ibu() As String
            Get
                Return CType(Me(Me.tableLaporanWali.alamat_ibuColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.alamat_ibuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agama_ibu() As String
            Get
                Return CType(Me(Me.tableLaporanWali.agama_ibuColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.agama_ibuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pekerjaan_ibu() As String
            Get
                Return CType(Me(Me.tableLaporanWali.pekerjaan_ibuColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.pekerjaan_ibuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pendidikan_ibu() As String
            Get
                Return CType(Me(Me.tableLaporanWali.pendidikan_ibuColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.pendidikan_ibuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property penghasilan_ortu() As Integer
            Get
                Return CType(Me(Me.tableLaporanWali.penghasilan_ortuColumn),Integer)
            End Get
            Set
                Me(Me.tableLaporanWali.penghasilan_ortuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anak_ke() As Integer
            Get
                Return CType(Me(Me.tableLaporanWali.anak_keColumn),Integer)
            End Get
            Set
                Me(Me.tableLaporanWali.anak_keColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jml_saudara() As Integer
            Get
                Return CType(Me(Me.tableLaporanWali.jml_saudaraColumn),Integer)
            End Get
            Set
                Me(Me.tableLaporanWali.jml_saudaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property setatus_anak() As String
            Get
                Return CType(Me(Me.tableLaporanWali.setatus_anakColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.setatus_anakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property setatus_wali() As String
            Get
                Return CType(Me(Me.tableLaporanWali.setatus_waliColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.setatus_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nama_wali() As String
            Get
                Return CType(Me(Me.tableLaporanWali.nama_waliColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.nama_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alamat_wali() As String
            Get
                Return CType(Me(Me.tableLaporanWali.alamat_waliColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.alamat_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pekerjaan_wali() As String
            Get
                Return CType(Me(Me.tableLaporanWali.pekerjaan_waliColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.pekerjaan_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property penghasilan_wali() As Integer
            Get
                Return CType(Me(Me.tableLaporanWali.penghasilan_waliColumn),Integer)
            End Get
            Set
                Me(Me.tableLaporanWali.penghasilan_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agama_wali() As String
            Get
                Return CType(Me(Me.tableLaporanWali.agama_waliColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.agama_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pendidikan_wali() As String
            Get
                Return CType(Me(Me.tableLaporanWali.pendidikan_waliColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.pendidikan_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hubungan_wali() As String
            Get
                Return CType(Me(Me.tableLaporanWali.hubungan_waliColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.hubungan_waliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nama() As String
            Get
                Return CType(Me(Me.tableLaporanWali.namaColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.namaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jurusan() As String
            Get
                Return CType(Me(Me.tableLaporanWali.jurusanColumn),String)
            End Get
            Set
                Me(Me.tableLaporanWali.jurusanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tahun_ajaran() As Integer
            Get
                Return CType(Me(Me.tableLaporanWali.tahun_ajaranColumn),Integer)
            End Get
            Set
                Me(Me.tableLaporanWali.tahun_ajaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LogoSekolah() As Byte()
            Get
                Return CType(Me(Me.tableLaporanWali.LogoSekolahColumn),Byte())
            End Get
            Set
                Me(Me.tableLaporanWali.LogoSekolahColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class LaporanWaliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LaporanWaliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As LaporanWaliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As LaporanWaliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
