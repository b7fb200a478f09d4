'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WebOrderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class WebOrderData
    Inherits Global.System.Data.DataSet
    
    Private tableofvars As ofvarsDataTable
    
    Private tablegrartikel As grartikelDataTable
    
    Private _tablegrartikel_kategorien As _grartikel_kategorienDataTable
    
    Private tableofadressen As ofadressenDataTable
    
    Private tablebuchvorgang As buchvorgangDataTable
    
    Private _tablebuchvorgang_artikel As _buchvorgang_artikelDataTable
    
    Private tablegrstrassen As grstrassenDataTable
    
    Private tablegrzahlungsmethode As grzahlungsmethodeDataTable
    
    Private tableofmitarbeiter As ofmitarbeiterDataTable
    
    Private tablebuchOnlineOrder As buchOnlineOrderDataTable
    
    Private tablebuchvorgaengeeigenschaften As buchvorgaengeeigenschaftenDataTable
    
    Private tablemedia As mediaDataTable
    
    Private _tablegrArtikel_Modifikationen As _grArtikel_ModifikationenDataTable
    
    Private tabletagesbericht As tagesberichtDataTable
    
    Private _relationgrartikel_grartikel_kategorien As Global.System.Data.DataRelation
    
    Private relationbuchVorgang_ibfk_1 As Global.System.Data.DataRelation
    
    Private _relationbuchVorgang_artikel_ibfk_1 As Global.System.Data.DataRelation
    
    Private _relationbuchVorgang_artikel_ibfk_2 As Global.System.Data.DataRelation
    
    Private _relationgrartikel_grArtikel_Optionen As Global.System.Data.DataRelation
    
    Private relationbuchVorgang_ibfk_11 As Global.System.Data.DataRelation
    
    Private relationbuchvorgang_buchvorgaengeeigenschaften As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ofvars")) Is Nothing) Then
                MyBase.Tables.Add(New ofvarsDataTable(ds.Tables("ofvars")))
            End If
            If (Not (ds.Tables("grartikel")) Is Nothing) Then
                MyBase.Tables.Add(New grartikelDataTable(ds.Tables("grartikel")))
            End If
            If (Not (ds.Tables("grartikel-kategorien")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_kategorienDataTable(ds.Tables("grartikel-kategorien")))
            End If
            If (Not (ds.Tables("ofadressen")) Is Nothing) Then
                MyBase.Tables.Add(New ofadressenDataTable(ds.Tables("ofadressen")))
            End If
            If (Not (ds.Tables("buchvorgang")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangDataTable(ds.Tables("buchvorgang")))
            End If
            If (Not (ds.Tables("buchvorgang-artikel")) Is Nothing) Then
                MyBase.Tables.Add(New _buchvorgang_artikelDataTable(ds.Tables("buchvorgang-artikel")))
            End If
            If (Not (ds.Tables("grstrassen")) Is Nothing) Then
                MyBase.Tables.Add(New grstrassenDataTable(ds.Tables("grstrassen")))
            End If
            If (Not (ds.Tables("grzahlungsmethode")) Is Nothing) Then
                MyBase.Tables.Add(New grzahlungsmethodeDataTable(ds.Tables("grzahlungsmethode")))
            End If
            If (Not (ds.Tables("ofmitarbeiter")) Is Nothing) Then
                MyBase.Tables.Add(New ofmitarbeiterDataTable(ds.Tables("ofmitarbeiter")))
            End If
            If (Not (ds.Tables("buchOnlineOrder")) Is Nothing) Then
                MyBase.Tables.Add(New buchOnlineOrderDataTable(ds.Tables("buchOnlineOrder")))
            End If
            If (Not (ds.Tables("buchvorgaengeeigenschaften")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeeigenschaftenDataTable(ds.Tables("buchvorgaengeeigenschaften")))
            End If
            If (Not (ds.Tables("media")) Is Nothing) Then
                MyBase.Tables.Add(New mediaDataTable(ds.Tables("media")))
            End If
            If (Not (ds.Tables("grartikel-modifikationen")) Is Nothing) Then
                MyBase.Tables.Add(New _grArtikel_ModifikationenDataTable(ds.Tables("grartikel-modifikationen")))
            End If
            If (Not (ds.Tables("tagesbericht")) Is Nothing) Then
                MyBase.Tables.Add(New tagesberichtDataTable(ds.Tables("tagesbericht")))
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
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ofvars() As ofvarsDataTable
        Get
            Return Me.tableofvars
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grartikel() As grartikelDataTable
        Get
            Return Me.tablegrartikel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _grartikel_kategorien() As _grartikel_kategorienDataTable
        Get
            Return Me._tablegrartikel_kategorien
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ofadressen() As ofadressenDataTable
        Get
            Return Me.tableofadressen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgang() As buchvorgangDataTable
        Get
            Return Me.tablebuchvorgang
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _buchvorgang_artikel() As _buchvorgang_artikelDataTable
        Get
            Return Me._tablebuchvorgang_artikel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grstrassen() As grstrassenDataTable
        Get
            Return Me.tablegrstrassen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grzahlungsmethode() As grzahlungsmethodeDataTable
        Get
            Return Me.tablegrzahlungsmethode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ofmitarbeiter() As ofmitarbeiterDataTable
        Get
            Return Me.tableofmitarbeiter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchOnlineOrder() As buchOnlineOrderDataTable
        Get
            Return Me.tablebuchOnlineOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgaengeeigenschaften() As buchvorgaengeeigenschaftenDataTable
        Get
            Return Me.tablebuchvorgaengeeigenschaften
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property media() As mediaDataTable
        Get
            Return Me.tablemedia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _grArtikel_Modifikationen() As _grArtikel_ModifikationenDataTable
        Get
            Return Me._tablegrArtikel_Modifikationen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tagesbericht() As tagesberichtDataTable
        Get
            Return Me.tabletagesbericht
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As WebOrderData = CType(MyBase.Clone,WebOrderData)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ofvars")) Is Nothing) Then
                MyBase.Tables.Add(New ofvarsDataTable(ds.Tables("ofvars")))
            End If
            If (Not (ds.Tables("grartikel")) Is Nothing) Then
                MyBase.Tables.Add(New grartikelDataTable(ds.Tables("grartikel")))
            End If
            If (Not (ds.Tables("grartikel-kategorien")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_kategorienDataTable(ds.Tables("grartikel-kategorien")))
            End If
            If (Not (ds.Tables("ofadressen")) Is Nothing) Then
                MyBase.Tables.Add(New ofadressenDataTable(ds.Tables("ofadressen")))
            End If
            If (Not (ds.Tables("buchvorgang")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangDataTable(ds.Tables("buchvorgang")))
            End If
            If (Not (ds.Tables("buchvorgang-artikel")) Is Nothing) Then
                MyBase.Tables.Add(New _buchvorgang_artikelDataTable(ds.Tables("buchvorgang-artikel")))
            End If
            If (Not (ds.Tables("grstrassen")) Is Nothing) Then
                MyBase.Tables.Add(New grstrassenDataTable(ds.Tables("grstrassen")))
            End If
            If (Not (ds.Tables("grzahlungsmethode")) Is Nothing) Then
                MyBase.Tables.Add(New grzahlungsmethodeDataTable(ds.Tables("grzahlungsmethode")))
            End If
            If (Not (ds.Tables("ofmitarbeiter")) Is Nothing) Then
                MyBase.Tables.Add(New ofmitarbeiterDataTable(ds.Tables("ofmitarbeiter")))
            End If
            If (Not (ds.Tables("buchOnlineOrder")) Is Nothing) Then
                MyBase.Tables.Add(New buchOnlineOrderDataTable(ds.Tables("buchOnlineOrder")))
            End If
            If (Not (ds.Tables("buchvorgaengeeigenschaften")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeeigenschaftenDataTable(ds.Tables("buchvorgaengeeigenschaften")))
            End If
            If (Not (ds.Tables("media")) Is Nothing) Then
                MyBase.Tables.Add(New mediaDataTable(ds.Tables("media")))
            End If
            If (Not (ds.Tables("grartikel-modifikationen")) Is Nothing) Then
                MyBase.Tables.Add(New _grArtikel_ModifikationenDataTable(ds.Tables("grartikel-modifikationen")))
            End If
            If (Not (ds.Tables("tagesbericht")) Is Nothing) Then
                MyBase.Tables.Add(New tagesberichtDataTable(ds.Tables("tagesbericht")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableofvars = CType(MyBase.Tables("ofvars"),ofvarsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableofvars) Is Nothing) Then
                Me.tableofvars.InitVars
            End If
        End If
        Me.tablegrartikel = CType(MyBase.Tables("grartikel"),grartikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrartikel) Is Nothing) Then
                Me.tablegrartikel.InitVars
            End If
        End If
        Me._tablegrartikel_kategorien = CType(MyBase.Tables("grartikel-kategorien"),_grartikel_kategorienDataTable)
        If (initTable = true) Then
            If (Not (Me._tablegrartikel_kategorien) Is Nothing) Then
                Me._tablegrartikel_kategorien.InitVars
            End If
        End If
        Me.tableofadressen = CType(MyBase.Tables("ofadressen"),ofadressenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableofadressen) Is Nothing) Then
                Me.tableofadressen.InitVars
            End If
        End If
        Me.tablebuchvorgang = CType(MyBase.Tables("buchvorgang"),buchvorgangDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgang) Is Nothing) Then
                Me.tablebuchvorgang.InitVars
            End If
        End If
        Me._tablebuchvorgang_artikel = CType(MyBase.Tables("buchvorgang-artikel"),_buchvorgang_artikelDataTable)
        If (initTable = true) Then
            If (Not (Me._tablebuchvorgang_artikel) Is Nothing) Then
                Me._tablebuchvorgang_artikel.InitVars
            End If
        End If
        Me.tablegrstrassen = CType(MyBase.Tables("grstrassen"),grstrassenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrstrassen) Is Nothing) Then
                Me.tablegrstrassen.InitVars
            End If
        End If
        Me.tablegrzahlungsmethode = CType(MyBase.Tables("grzahlungsmethode"),grzahlungsmethodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrzahlungsmethode) Is Nothing) Then
                Me.tablegrzahlungsmethode.InitVars
            End If
        End If
        Me.tableofmitarbeiter = CType(MyBase.Tables("ofmitarbeiter"),ofmitarbeiterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableofmitarbeiter) Is Nothing) Then
                Me.tableofmitarbeiter.InitVars
            End If
        End If
        Me.tablebuchOnlineOrder = CType(MyBase.Tables("buchOnlineOrder"),buchOnlineOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchOnlineOrder) Is Nothing) Then
                Me.tablebuchOnlineOrder.InitVars
            End If
        End If
        Me.tablebuchvorgaengeeigenschaften = CType(MyBase.Tables("buchvorgaengeeigenschaften"),buchvorgaengeeigenschaftenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgaengeeigenschaften) Is Nothing) Then
                Me.tablebuchvorgaengeeigenschaften.InitVars
            End If
        End If
        Me.tablemedia = CType(MyBase.Tables("media"),mediaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemedia) Is Nothing) Then
                Me.tablemedia.InitVars
            End If
        End If
        Me._tablegrArtikel_Modifikationen = CType(MyBase.Tables("grartikel-modifikationen"),_grArtikel_ModifikationenDataTable)
        If (initTable = true) Then
            If (Not (Me._tablegrArtikel_Modifikationen) Is Nothing) Then
                Me._tablegrArtikel_Modifikationen.InitVars
            End If
        End If
        Me.tabletagesbericht = CType(MyBase.Tables("tagesbericht"),tagesberichtDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletagesbericht) Is Nothing) Then
                Me.tabletagesbericht.InitVars
            End If
        End If
        Me._relationgrartikel_grartikel_kategorien = Me.Relations("grartikel_grartikel-kategorien")
        Me.relationbuchVorgang_ibfk_1 = Me.Relations("buchVorgang_ibfk_1")
        Me._relationbuchVorgang_artikel_ibfk_1 = Me.Relations("buchVorgang-artikel_ibfk_1")
        Me._relationbuchVorgang_artikel_ibfk_2 = Me.Relations("buchVorgang-artikel_ibfk_2")
        Me._relationgrartikel_grArtikel_Optionen = Me.Relations("grartikel_grArtikel-Optionen")
        Me.relationbuchVorgang_ibfk_11 = Me.Relations("buchVorgang_ibfk_11")
        Me.relationbuchvorgang_buchvorgaengeeigenschaften = Me.Relations("buchvorgang_buchvorgaengeeigenschaften")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "WebOrderData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WebOrderData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableofvars = New ofvarsDataTable()
        MyBase.Tables.Add(Me.tableofvars)
        Me.tablegrartikel = New grartikelDataTable()
        MyBase.Tables.Add(Me.tablegrartikel)
        Me._tablegrartikel_kategorien = New _grartikel_kategorienDataTable()
        MyBase.Tables.Add(Me._tablegrartikel_kategorien)
        Me.tableofadressen = New ofadressenDataTable()
        MyBase.Tables.Add(Me.tableofadressen)
        Me.tablebuchvorgang = New buchvorgangDataTable()
        MyBase.Tables.Add(Me.tablebuchvorgang)
        Me._tablebuchvorgang_artikel = New _buchvorgang_artikelDataTable(false)
        MyBase.Tables.Add(Me._tablebuchvorgang_artikel)
        Me.tablegrstrassen = New grstrassenDataTable()
        MyBase.Tables.Add(Me.tablegrstrassen)
        Me.tablegrzahlungsmethode = New grzahlungsmethodeDataTable()
        MyBase.Tables.Add(Me.tablegrzahlungsmethode)
        Me.tableofmitarbeiter = New ofmitarbeiterDataTable()
        MyBase.Tables.Add(Me.tableofmitarbeiter)
        Me.tablebuchOnlineOrder = New buchOnlineOrderDataTable()
        MyBase.Tables.Add(Me.tablebuchOnlineOrder)
        Me.tablebuchvorgaengeeigenschaften = New buchvorgaengeeigenschaftenDataTable()
        MyBase.Tables.Add(Me.tablebuchvorgaengeeigenschaften)
        Me.tablemedia = New mediaDataTable()
        MyBase.Tables.Add(Me.tablemedia)
        Me._tablegrArtikel_Modifikationen = New _grArtikel_ModifikationenDataTable()
        MyBase.Tables.Add(Me._tablegrArtikel_Modifikationen)
        Me.tabletagesbericht = New tagesberichtDataTable()
        MyBase.Tables.Add(Me.tabletagesbericht)
        Me._relationgrartikel_grartikel_kategorien = New Global.System.Data.DataRelation("grartikel_grartikel-kategorien", New Global.System.Data.DataColumn() {Me.tablegrartikel.ArtKatNrColumn}, New Global.System.Data.DataColumn() {Me._tablegrartikel_kategorien.ArtKatNrColumn}, false)
        Me.Relations.Add(Me._relationgrartikel_grartikel_kategorien)
        Me.relationbuchVorgang_ibfk_1 = New Global.System.Data.DataRelation("buchVorgang_ibfk_1", New Global.System.Data.DataColumn() {Me.tableofadressen.IDNRColumn}, New Global.System.Data.DataColumn() {Me.tablebuchvorgang.KundNrColumn}, false)
        Me.Relations.Add(Me.relationbuchVorgang_ibfk_1)
        Me._relationbuchVorgang_artikel_ibfk_1 = New Global.System.Data.DataRelation("buchVorgang-artikel_ibfk_1", New Global.System.Data.DataColumn() {Me.tablebuchvorgang.NummerColumn, Me.tablebuchvorgang.TypColumn}, New Global.System.Data.DataColumn() {Me._tablebuchvorgang_artikel.NummerColumn, Me._tablebuchvorgang_artikel.TypColumn}, false)
        Me.Relations.Add(Me._relationbuchVorgang_artikel_ibfk_1)
        Me._relationbuchVorgang_artikel_ibfk_2 = New Global.System.Data.DataRelation("buchVorgang-artikel_ibfk_2", New Global.System.Data.DataColumn() {Me.tablegrartikel.ArtNrColumn}, New Global.System.Data.DataColumn() {Me._tablebuchvorgang_artikel.ArtNrColumn}, false)
        Me.Relations.Add(Me._relationbuchVorgang_artikel_ibfk_2)
        Me._relationgrartikel_grArtikel_Optionen = New Global.System.Data.DataRelation("grartikel_grArtikel-Optionen", New Global.System.Data.DataColumn() {Me.tablegrartikel.ArtNrColumn}, New Global.System.Data.DataColumn() {Me._tablegrArtikel_Modifikationen.ArtNrColumn}, false)
        Me.Relations.Add(Me._relationgrartikel_grArtikel_Optionen)
        Me.relationbuchVorgang_ibfk_11 = New Global.System.Data.DataRelation("buchVorgang_ibfk_11", New Global.System.Data.DataColumn() {Me.tableofadressen.IDNRColumn}, New Global.System.Data.DataColumn() {Me.tablebuchOnlineOrder.KundNrColumn}, false)
        Me.Relations.Add(Me.relationbuchVorgang_ibfk_11)
        Me.relationbuchvorgang_buchvorgaengeeigenschaften = New Global.System.Data.DataRelation("buchvorgang_buchvorgaengeeigenschaften", New Global.System.Data.DataColumn() {Me.tablebuchvorgang.TypColumn, Me.tablebuchvorgang.NummerColumn}, New Global.System.Data.DataColumn() {Me.tablebuchvorgaengeeigenschaften.VorgangTypColumn, Me.tablebuchvorgaengeeigenschaften.NummerColumn}, false)
        Me.Relations.Add(Me.relationbuchvorgang_buchvorgaengeeigenschaften)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeofvars() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializegrartikel() As Boolean
        Return false
    End Function
    
End Class
