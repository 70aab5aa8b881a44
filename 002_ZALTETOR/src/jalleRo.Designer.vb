Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("jalleRo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Private tabletabEmpresa As tabEmpresaDataTable
    
    Private tabletabDepartamento As tabDepartamentoDataTable
    
    Private tabletabEstadoCivil As tabEstadoCivilDataTable
    
    Private tabletabGrauParentesco As tabGrauParentescoDataTable
    
    Private tabletabLocal As tabLocalDataTable
    
    Private tabletabPlano As tabPlanoDataTable
    
    Private tabletabTipoContratacao As tabTipoContratacaoDataTable
    
    Private tabletabTipoMovimento As tabTipoMovimentoDataTable
    
    Private tabletabUF As tabUFDataTable
    
    Private tabletabUP As tabUPDataTable
    
    Private tablesmbDCS As velnenixDCSDataTable
    
    Private tablesmbPA As velnenixPADataTable
    
    Private tablesmbSitEmpresa As velnenixSitEmpresaDataTable
    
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
            If (Not (ds.Tables("tabEmpresa")) Is Nothing) Then
                MyBase.Tables.Add(New tabEmpresaDataTable(ds.Tables("tabEmpresa")))
            End If
            If (Not (ds.Tables("tabDepartamento")) Is Nothing) Then
                MyBase.Tables.Add(New tabDepartamentoDataTable(ds.Tables("tabDepartamento")))
            End If
            If (Not (ds.Tables("tabEstadoCivil")) Is Nothing) Then
                MyBase.Tables.Add(New tabEstadoCivilDataTable(ds.Tables("tabEstadoCivil")))
            End If
            If (Not (ds.Tables("tabGrauParentesco")) Is Nothing) Then
                MyBase.Tables.Add(New tabGrauParentescoDataTable(ds.Tables("tabGrauParentesco")))
            End If
            If (Not (ds.Tables("tabLocal")) Is Nothing) Then
                MyBase.Tables.Add(New tabLocalDataTable(ds.Tables("tabLocal")))
            End If
            If (Not (ds.Tables("tabPlano")) Is Nothing) Then
                MyBase.Tables.Add(New tabPlanoDataTable(ds.Tables("tabPlano")))
            End If
            If (Not (ds.Tables("tabTipoContratacao")) Is Nothing) Then
                MyBase.Tables.Add(New tabTipoContratacaoDataTable(ds.Tables("tabTipoContratacao")))
            End If
            If (Not (ds.Tables("tabTipoMovimento")) Is Nothing) Then
                MyBase.Tables.Add(New tabTipoMovimentoDataTable(ds.Tables("tabTipoMovimento")))
            End If
            If (Not (ds.Tables("tabUF")) Is Nothing) Then
                MyBase.Tables.Add(New tabUFDataTable(ds.Tables("tabUF")))
            End If
            If (Not (ds.Tables("tabUP")) Is Nothing) Then
                MyBase.Tables.Add(New tabUPDataTable(ds.Tables("tabUP")))
            End If
            If (Not (ds.Tables("velnenixDCS")) Is Nothing) Then
                MyBase.Tables.Add(New velnenixDCSDataTable(ds.Tables("velnenixDCS")))
            End If
            If (Not (ds.Tables("velnenixPA")) Is Nothing) Then
                MyBase.Tables.Add(New velnenixPADataTable(ds.Tables("velnenixPA")))
            End If
            If (Not (ds.Tables("velnenixSitEmpresa")) Is Nothing) Then
                MyBase.Tables.Add(New velnenixSitEmpresaDataTable(ds.Tables("velnenixSitEmpresa")))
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
    Public ReadOnly Property tabEmpresa() As tabEmpresaDataTable
        Get
            Return Me.tabletabEmpresa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabDepartamento() As tabDepartamentoDataTable
        Get
            Return Me.tabletabDepartamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabEstadoCivil() As tabEstadoCivilDataTable
        Get
            Return Me.tabletabEstadoCivil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabGrauParentesco() As tabGrauParentescoDataTable
        Get
            Return Me.tabletabGrauParentesco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabLocal() As tabLocalDataTable
        Get
            Return Me.tabletabLocal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabPlano() As tabPlanoDataTable
        Get
            Return Me.tabletabPlano
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabTipoContratacao() As tabTipoContratacaoDataTable
        Get
            Return Me.tabletabTipoContratacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabTipoMovimento() As tabTipoMovimentoDataTable
        Get
            Return Me.tabletabTipoMovimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabUF() As tabUFDataTable
        Get
            Return Me.tabletabUF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabUP() As tabUPDataTable
        Get
            Return Me.tabletabUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property velnenixDCS() As velnenixDCSDataTable
        Get
            Return Me.tablesmbDCS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property velnenixPA() As velnenixPADataTable
        Get
            Return Me.tablesmbPA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property velnenixSitEmpresa() As velnenixSitEmpresaDataTable
        Get
            Return Me.tablesmbSitEmpresa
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
        Dim cln As jalleRo = CType(MyBase.Clone,jalleRo)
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
            If (Not (ds.Tables("tabEmpresa")) Is Nothing) Then
                MyBase.Tables.Add(New tabEmpresaDataTable(ds.Tables("tabEmpresa")))
            End If
            If (Not (ds.Tables("tabDepartamento")) Is Nothing) Then
                MyBase.Tables.Add(New tabDepartamentoDataTable(ds.Tables("tabDepartamento")))
            End If
            If (Not (ds.Tables("tabEstadoCivil")) Is Nothing) Then
                MyBase.Tables.Add(New tabEstadoCivilDataTable(ds.Tables("tabEstadoCivil")))
            End If
            If (Not (ds.Tables("tabGrauParentesco")) Is Nothing) Then
                MyBase.Tables.Add(New tabGrauParentescoDataTable(ds.Tables("tabGrauParentesco")))
            End If
            If (Not (ds.Tables("tabLocal")) Is Nothing) Then
                MyBase.Tables.Add(New tabLocalDataTable(ds.Tables("tabLocal")))
            End If
            If (Not (ds.Tables("tabPlano")) Is Nothing) Then
                MyBase.Tables.Add(New tabPlanoDataTable(ds.Tables("tabPlano")))
            End If
            If (Not (ds.Tables("tabTipoContratacao")) Is Nothing) Then
                MyBase.Tables.Add(New tabTipoContratacaoDataTable(ds.Tables("tabTipoContratacao")))
            End If
            If (Not (ds.Tables("tabTipoMovimento")) Is Nothing) Then
                MyBase.Tables.Add(New tabTipoMovimentoDataTable(ds.Tables("tabTipoMovimento")))
            End If
            If (Not (ds.Tables("tabUF")) Is Nothing) Then
                MyBase.Tables.Add(New tabUFDataTable(ds.Tables("tabUF")))
            End If
            If (Not (ds.Tables("tabUP")) Is Nothing) Then
                MyBase.Tables.Add(New tabUPDataTable(ds.Tables("tabUP")))
            End If
            If (Not (ds.Tables("velnenixDCS")) Is Nothing) Then
                MyBase.Tables.Add(New velnenixDCSDataTable(ds.Tables("velnenixDCS")))
            End If
            If (Not (ds.Tables("velnenixPA")) Is Nothing) Then
                MyBase.Tables.Add(New velnenixPADataTable(ds.Tables("velnenixPA")))
            End If
            If (Not (ds.Tables("velnenixSitEmpresa")) Is Nothing) Then
                MyBase.Tables.Add(New velnenixSitEmpresaDataTable(ds.Tables("velnenixSitEmpresa")))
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
        Me.tabletabEmpresa = CType(MyBase.Tables("tabEmpresa"),tabEmpresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabEmpresa) Is Nothing) Then
                Me.tabletabEmpresa.InitVars
            End If
        End If
        Me.tabletabDepartamento = CType(MyBase.Tables("tabDepartamento"),tabDepartamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabDepartamento) Is Nothing) Then
                Me.tabletabDepartamento.InitVars
            End If
        End If
        Me.tabletabEstadoCivil = CType(MyBase.Tables("tabEstadoCivil"),tabEstadoCivilDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabEstadoCivil) Is Nothing) Then
                Me.tabletabEstadoCivil.InitVars
            End If
        End If
        Me.tabletabGrauParentesco = CType(MyBase.Tables("tabGrauParentesco"),tabGrauParentescoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabGrauParentesco) Is Nothing) Then
                Me.tabletabGrauParentesco.InitVars
            End If
        End If
        Me.tabletabLocal = CType(MyBase.Tables("tabLocal"),tabLocalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabLocal) Is Nothing) Then
                Me.tabletabLocal.InitVars
            End If
        End If
        Me.tabletabPlano = CType(MyBase.Tables("tabPlano"),tabPlanoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabPlano) Is Nothing) Then
                Me.tabletabPlano.InitVars
            End If
        End If
        Me.tabletabTipoContratacao = CType(MyBase.Tables("tabTipoContratacao"),tabTipoContratacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabTipoContratacao) Is Nothing) Then
                Me.tabletabTipoContratacao.InitVars
            End If
        End If
        Me.tabletabTipoMovimento = CType(MyBase.Tables("tabTipoMovimento"),tabTipoMovimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabTipoMovimento) Is Nothing) Then
                Me.tabletabTipoMovimento.InitVars
            End If
        End If
        Me.tabletabUF = CType(MyBase.Tables("tabUF"),tabUFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabUF) Is Nothing) Then
                Me.tabletabUF.InitVars
            End If
        End If
        Me.tabletabUP = CType(MyBase.Tables("tabUP"),tabUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabUP) Is Nothing) Then
                Me.tabletabUP.InitVars
            End If
        End If
        Me.tablesmbDCS = CType(MyBase.Tables("velnenixDCS"),velnenixDCSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesmbDCS) Is Nothing) Then
                Me.tablesmbDCS.InitVars
            End If
        End If
        Me.tablesmbPA = CType(MyBase.Tables("velnenixPA"),velnenixPADataTable)
        If (initTable = true) Then
            If (Not (Me.tablesmbPA) Is Nothing) Then
                Me.tablesmbPA.InitVars
            End If
        End If
        Me.tablesmbSitEmpresa = CType(MyBase.Tables("velnenixSitEmpresa"),velnenixSitEmpresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesmbSitEmpresa) Is Nothing) Then
                Me.tablesmbSitEmpresa.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "jalleRo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/jalleRo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletabEmpresa = New tabEmpresaDataTable()
        MyBase.Tables.Add(Me.tabletabEmpresa)
        Me.tabletabDepartamento = New tabDepartamentoDataTable()
        MyBase.Tables.Add(Me.tabletabDepartamento)
        Me.tabletabEstadoCivil = New tabEstadoCivilDataTable()
        MyBase.Tables.Add(Me.tabletabEstadoCivil)
        Me.tabletabGrauParentesco = New tabGrauParentescoDataTable()
        MyBase.Tables.Add(Me.tabletabGrauParentesco)
        Me.tabletabLocal = New tabLocalDataTable()
        MyBase.Tables.Add(Me.tabletabLocal)
        Me.tabletabPlano = New tabPlanoDataTable()
        MyBase.Tables.Add(Me.tabletabPlano)
        Me.tabletabTipoContratacao = New tabTipoContratacaoDataTable()
        MyBase.Tables.Add(Me.tabletabTipoContratacao)
        Me.tabletabTipoMovimento = New tabTipoMovimentoDataTable()
        MyBase.Tables.Add(Me.tabletabTipoMovimento)
        Me.tabletabUF = New tabUFDataTable()
        MyBase.Tables.Add(Me.tabletabUF)
        Me.tabletabUP = New tabUPDataTable()
        MyBase.Tables.Add(Me.tabletabUP)
        Me.tablesmbDCS = New velnenixDCSDataTable()
        MyBase.Tables.Add(Me.tablesmbDCS)
        Me.tablesmbPA = New velnenixPADataTable()
        MyBase.Tables.Add(Me.tablesmbPA)
        Me.tablesmbSitEmpresa = New velnenixSitEmpresaDataTable()
        MyBase.Tables.Add(Me.tablesmbSitEmpresa)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabEmpresa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabDepartamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabEstadoCivil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabGrauParentesco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabLocal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabPlano() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabTipoContratacao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabTipoMovimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabUF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabUP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesmbDCS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesmbPA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesmbSitEmpresa() As Boolean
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
        Dim ds As jalleRo = New jalleRo()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tabEmpresaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnEmpresa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tabEmpresa"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tabEmpresaRow
            Get
                Return CType(Me.Rows(index),tabEmpresaRow)
            End Get
        End Property
        
        Public Event tabEmpresaRowChanging As tabEmpresaRowChangeEventHandler
        
        Public Event tabEmpresaRowChanged As tabEmpresaRowChangeEventHandler
        
    End Class
    
End Class
