'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("XMLSchemaColor"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class XMLSchemaColor
    Inherits Global.System.Data.DataSet
    
    Private tableColorScheme As ColorSchemeDataTable
    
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
            If (Not (ds.Tables("ColorScheme")) Is Nothing) Then
                MyBase.Tables.Add(New ColorSchemeDataTable(ds.Tables("ColorScheme")))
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
    Public ReadOnly Property ColorScheme() As ColorSchemeDataTable
        Get
            Return Me.tableColorScheme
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
        Dim cln As XMLSchemaColor = CType(MyBase.Clone,XMLSchemaColor)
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
            If (Not (ds.Tables("ColorScheme")) Is Nothing) Then
                MyBase.Tables.Add(New ColorSchemeDataTable(ds.Tables("ColorScheme")))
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
        Me.tableColorScheme = CType(MyBase.Tables("ColorScheme"),ColorSchemeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColorScheme) Is Nothing) Then
                Me.tableColorScheme.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "XMLSchemaColor"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/XMLSchema1.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableColorScheme = New ColorSchemeDataTable()
        MyBase.Tables.Add(Me.tableColorScheme)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeColorScheme() As Boolean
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
        Dim ds As XMLSchemaColor = New XMLSchemaColor()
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
    
    Public Delegate Sub ColorSchemeRowChangeEventHandler(ByVal sender As Object, ByVal e As ColorSchemeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ColorSchemeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncolSchemeName As Global.System.Data.DataColumn
        
        Private columncolInventorPath As Global.System.Data.DataColumn
        
        Private columncol3DThinLine As Global.System.Data.DataColumn
        
        Private columncol3DThickLine As Global.System.Data.DataColumn
        
        Private columncolScreenColor As Global.System.Data.DataColumn
        
        Private columncolTopScreenColor As Global.System.Data.DataColumn
        
        Private columncolBottomScreenColor As Global.System.Data.DataColumn
        
        Private columncolHighlightColor As Global.System.Data.DataColumn
        
        Private columncolPrimarySelectColor As Global.System.Data.DataColumn
        
        Private columncolSecondarySelectColor As Global.System.Data.DataColumn
        
        Private columncolSickColor As Global.System.Data.DataColumn
        
        Private columncolAddPreviewColor As Global.System.Data.DataColumn
        
        Private columncolIntersectPreviewColor As Global.System.Data.DataColumn
        
        Private columncolCutPreviewColor As Global.System.Data.DataColumn
        
        Private columncolReticleColor As Global.System.Data.DataColumn
        
        Private columncolSketchPreviewColor As Global.System.Data.DataColumn
        
        Private columncolDOFFreeColor As Global.System.Data.DataColumn
        
        Private columncolDOFFixedColor As Global.System.Data.DataColumn
        
        Private columncolWorkFeatureColor As Global.System.Data.DataColumn
        
        Private columncolUnderConstrainCurveColor As Global.System.Data.DataColumn
        
        Private columncolFullConstrainCurveColor As Global.System.Data.DataColumn
        
        Private columncolOverConstrainCurveColor As Global.System.Data.DataColumn
        
        Private columncolUnderConstrainConstructionColor As Global.System.Data.DataColumn
        
        Private columncolFullConstrainConstructionColor As Global.System.Data.DataColumn
        
        Private columncolOverConstrainConstructionColor As Global.System.Data.DataColumn
        
        Private columncolDimensionColor As Global.System.Data.DataColumn
        
        Private columncolDrivenDimensionColor As Global.System.Data.DataColumn
        
        Private columncolGridColor As Global.System.Data.DataColumn
        
        Private columncolConstrainCurveColor As Global.System.Data.DataColumn
        
        Private columncolConstrainConstructionColor As Global.System.Data.DataColumn
        
        Private columncolEnabledInactiveComponentColor As Global.System.Data.DataColumn
        
        Private columncolBackgroundComponentColor As Global.System.Data.DataColumn
        
        Private columncol2DSheetColor As Global.System.Data.DataColumn
        
        Private columncol2DSheetBorderColor As Global.System.Data.DataColumn
        
        Private columncol2DPrimarySelectColor As Global.System.Data.DataColumn
        
        Private columncol2DHighlightColor As Global.System.Data.DataColumn
        
        Private columncol2DScreenColor As Global.System.Data.DataColumn
        
        Private columncol2DTopScreenColor As Global.System.Data.DataColumn
        
        Private columncol2DBottomScreenColor As Global.System.Data.DataColumn
        
        Private columncolEnvironmentTexturePath As Global.System.Data.DataColumn
        
        Private columncolBBoxShadedColor As Global.System.Data.DataColumn
        
        Private columncolBBoxEdgeColor As Global.System.Data.DataColumn
        
        Private columncolTriadOriginColor As Global.System.Data.DataColumn
        
        Private columncolTriadXColor As Global.System.Data.DataColumn
        
        Private columncolTriadYColor As Global.System.Data.DataColumn
        
        Private columncolTriadZColor As Global.System.Data.DataColumn
        
        Private columncolTriadUnselectableColor As Global.System.Data.DataColumn
        
        Private columncolMeasureColor As Global.System.Data.DataColumn
        
        Private columncolReferenceCurveColor As Global.System.Data.DataColumn
        
        Private columncolInclusiveSelectionColor As Global.System.Data.DataColumn
        
        Private columncolExclusiveSelectionColor As Global.System.Data.DataColumn
        
        Private columncolWorkPlaneColor As Global.System.Data.DataColumn
        
        Private columncolWorkPlaneBackColor As Global.System.Data.DataColumn
        
        Private columncolSupplementalSelectColor As Global.System.Data.DataColumn
        
        Private columncolAuxiliarySelectColor As Global.System.Data.DataColumn
        
        Private columncolBendGlyphColor As Global.System.Data.DataColumn
        
        Private columncolBendGlyphBorderColor As Global.System.Data.DataColumn
        
        Private columncolBendOrderGlyphColor As Global.System.Data.DataColumn
        
        Private columncolBendOrderGlyphBorderColor As Global.System.Data.DataColumn
        
        Private columncolCornerGlyphColor As Global.System.Data.DataColumn
        
        Private columncolCornerGlyphBorderColor As Global.System.Data.DataColumn
        
        Private columncolGlyphEditColor As Global.System.Data.DataColumn
        
        Private columncolGlyphEditBorderColor As Global.System.Data.DataColumn
        
        Private columncolGlyphBorderColor As Global.System.Data.DataColumn
        
        Private columncolTransientSurfaceColor As Global.System.Data.DataColumn
        
        Private columncolFlatPatternWireColor As Global.System.Data.DataColumn
        
        Private columncolPunchWireColor As Global.System.Data.DataColumn
        
        Private columncolRollWireColor As Global.System.Data.DataColumn
        
        Private columncolTertiarySelectColor As Global.System.Data.DataColumn
        
        Private columncolConstructionFaceColor As Global.System.Data.DataColumn
        
        Private columncolConstructionEdgeColor As Global.System.Data.DataColumn
        
        Private columncolInteroperabilityMatchedColor As Global.System.Data.DataColumn
        
        Private columncolInteroperabilityUpdatedColor As Global.System.Data.DataColumn
        
        Private columncolInteroperabilityDeletedColor As Global.System.Data.DataColumn
        
        Private columncolInteroperabilityOrphanedColor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ColorScheme"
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
        Public ReadOnly Property colSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colInventorPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolInventorPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col3DThinLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol3DThinLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col3DThickLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol3DThickLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colScreenColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolScreenColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTopScreenColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTopScreenColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBottomScreenColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBottomScreenColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colHighlightColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolHighlightColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colPrimarySelectColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolPrimarySelectColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colSecondarySelectColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSecondarySelectColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colSickColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSickColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colAddPreviewColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolAddPreviewColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colIntersectPreviewColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolIntersectPreviewColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colCutPreviewColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolCutPreviewColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colReticleColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolReticleColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colSketchPreviewColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSketchPreviewColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDOFFreeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDOFFreeColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDOFFixedColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDOFFixedColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colWorkFeatureColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolWorkFeatureColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colUnderConstrainCurveColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolUnderConstrainCurveColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colFullConstrainCurveColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolFullConstrainCurveColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colOverConstrainCurveColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolOverConstrainCurveColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colUnderConstrainConstructionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolUnderConstrainConstructionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colFullConstrainConstructionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolFullConstrainConstructionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colOverConstrainConstructionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolOverConstrainConstructionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDimensionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDimensionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colDrivenDimensionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolDrivenDimensionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colGridColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolGridColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colConstrainCurveColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolConstrainCurveColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colConstrainConstructionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolConstrainConstructionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEnabledInactiveComponentColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEnabledInactiveComponentColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBackgroundComponentColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBackgroundComponentColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col2DSheetColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol2DSheetColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col2DSheetBorderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol2DSheetBorderColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col2DPrimarySelectColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol2DPrimarySelectColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col2DHighlightColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol2DHighlightColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col2DScreenColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol2DScreenColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col2DTopScreenColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol2DTopScreenColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property col2DBottomScreenColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol2DBottomScreenColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colEnvironmentTexturePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolEnvironmentTexturePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBBoxShadedColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBBoxShadedColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBBoxEdgeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBBoxEdgeColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTriadOriginColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTriadOriginColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTriadXColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTriadXColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTriadYColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTriadYColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTriadZColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTriadZColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTriadUnselectableColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTriadUnselectableColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colMeasureColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolMeasureColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colReferenceCurveColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolReferenceCurveColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colInclusiveSelectionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolInclusiveSelectionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colExclusiveSelectionColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolExclusiveSelectionColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colWorkPlaneColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolWorkPlaneColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colWorkPlaneBackColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolWorkPlaneBackColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colSupplementalSelectColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolSupplementalSelectColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colAuxiliarySelectColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolAuxiliarySelectColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBendGlyphColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBendGlyphColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBendGlyphBorderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBendGlyphBorderColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBendOrderGlyphColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBendOrderGlyphColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colBendOrderGlyphBorderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolBendOrderGlyphBorderColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colCornerGlyphColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolCornerGlyphColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colCornerGlyphBorderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolCornerGlyphBorderColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colGlyphEditColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolGlyphEditColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colGlyphEditBorderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolGlyphEditBorderColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colGlyphBorderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolGlyphBorderColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTransientSurfaceColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTransientSurfaceColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colFlatPatternWireColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolFlatPatternWireColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colPunchWireColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolPunchWireColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colRollWireColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolRollWireColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colTertiarySelectColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolTertiarySelectColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colConstructionFaceColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolConstructionFaceColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colConstructionEdgeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolConstructionEdgeColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colInteroperabilityMatchedColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolInteroperabilityMatchedColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colInteroperabilityUpdatedColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolInteroperabilityUpdatedColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colInteroperabilityDeletedColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolInteroperabilityDeletedColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colInteroperabilityOrphanedColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolInteroperabilityOrphanedColor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ColorSchemeRow
            Get
                Return CType(Me.Rows(index),ColorSchemeRow)
            End Get
        End Property
        
        Public Event ColorSchemeRowChanging As ColorSchemeRowChangeEventHandler
        
        Public Event ColorSchemeRowChanged As ColorSchemeRowChangeEventHandler
        
        Public Event ColorSchemeRowDeleting As ColorSchemeRowChangeEventHandler
        
        Public Event ColorSchemeRowDeleted As ColorSchemeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddColorSchemeRow(ByVal row As ColorSchemeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddColorSchemeRow( _
                    ByVal colSchemeName As String,  _
                    ByVal colInventorPath As String,  _
                    ByVal col3DThinLine As Integer,  _
                    ByVal col3DThickLine As Integer,  _
                    ByVal colScreenColor As Integer,  _
                    ByVal colTopScreenColor As Integer,  _
                    ByVal colBottomScreenColor As Integer,  _
                    ByVal colHighlightColor As Integer,  _
                    ByVal colPrimarySelectColor As Integer,  _
                    ByVal colSecondarySelectColor As Integer,  _
                    ByVal colSickColor As Integer,  _
                    ByVal colAddPreviewColor As Integer,  _
                    ByVal colIntersectPreviewColor As Integer,  _
                    ByVal colCutPreviewColor As Integer,  _
                    ByVal colReticleColor As Integer,  _
                    ByVal colSketchPreviewColor As Integer,  _
                    ByVal colDOFFreeColor As Integer,  _
                    ByVal colDOFFixedColor As Integer,  _
                    ByVal colWorkFeatureColor As Integer,  _
                    ByVal colUnderConstrainCurveColor As Integer,  _
                    ByVal colFullConstrainCurveColor As Integer,  _
                    ByVal colOverConstrainCurveColor As Integer,  _
                    ByVal colUnderConstrainConstructionColor As Integer,  _
                    ByVal colFullConstrainConstructionColor As Integer,  _
                    ByVal colOverConstrainConstructionColor As Integer,  _
                    ByVal colDimensionColor As Integer,  _
                    ByVal colDrivenDimensionColor As Integer,  _
                    ByVal colGridColor As Integer,  _
                    ByVal colConstrainCurveColor As Integer,  _
                    ByVal colConstrainConstructionColor As Integer,  _
                    ByVal colEnabledInactiveComponentColor As Integer,  _
                    ByVal colBackgroundComponentColor As Integer,  _
                    ByVal col2DSheetColor As Integer,  _
                    ByVal col2DSheetBorderColor As Integer,  _
                    ByVal col2DPrimarySelectColor As Integer,  _
                    ByVal col2DHighlightColor As Integer,  _
                    ByVal col2DScreenColor As Integer,  _
                    ByVal col2DTopScreenColor As Integer,  _
                    ByVal col2DBottomScreenColor As Integer,  _
                    ByVal colEnvironmentTexturePath As String,  _
                    ByVal colBBoxShadedColor As Integer,  _
                    ByVal colBBoxEdgeColor As Integer,  _
                    ByVal colTriadOriginColor As Integer,  _
                    ByVal colTriadXColor As Integer,  _
                    ByVal colTriadYColor As Integer,  _
                    ByVal colTriadZColor As Integer,  _
                    ByVal colTriadUnselectableColor As Integer,  _
                    ByVal colMeasureColor As Integer,  _
                    ByVal colReferenceCurveColor As Integer,  _
                    ByVal colInclusiveSelectionColor As Integer,  _
                    ByVal colExclusiveSelectionColor As Integer,  _
                    ByVal colWorkPlaneColor As Integer,  _
                    ByVal colWorkPlaneBackColor As Integer,  _
                    ByVal colSupplementalSelectColor As Integer,  _
                    ByVal colAuxiliarySelectColor As Integer,  _
                    ByVal colBendGlyphColor As Integer,  _
                    ByVal colBendGlyphBorderColor As Integer,  _
                    ByVal colBendOrderGlyphColor As Integer,  _
                    ByVal colBendOrderGlyphBorderColor As Integer,  _
                    ByVal colCornerGlyphColor As Integer,  _
                    ByVal colCornerGlyphBorderColor As Integer,  _
                    ByVal colGlyphEditColor As Integer,  _
                    ByVal colGlyphEditBorderColor As Integer,  _
                    ByVal colGlyphBorderColor As Integer,  _
                    ByVal colTransientSurfaceColor As Integer,  _
                    ByVal colFlatPatternWireColor As Integer,  _
                    ByVal colPunchWireColor As Integer,  _
                    ByVal colRollWireColor As Integer,  _
                    ByVal colTertiarySelectColor As Integer,  _
                    ByVal colConstructionFaceColor As Integer,  _
                    ByVal colConstructionEdgeColor As Integer,  _
                    ByVal colInteroperabilityMatchedColor As Integer,  _
                    ByVal colInteroperabilityUpdatedColor As Integer,  _
                    ByVal colInteroperabilityDeletedColor As Integer,  _
                    ByVal colInteroperabilityOrphanedColor As Integer) As ColorSchemeRow
            Dim rowColorSchemeRow As ColorSchemeRow = CType(Me.NewRow,ColorSchemeRow)
            Dim columnValuesArray() As Object = New Object() {colSchemeName, colInventorPath, col3DThinLine, col3DThickLine, colScreenColor, colTopScreenColor, colBottomScreenColor, colHighlightColor, colPrimarySelectColor, colSecondarySelectColor, colSickColor, colAddPreviewColor, colIntersectPreviewColor, colCutPreviewColor, colReticleColor, colSketchPreviewColor, colDOFFreeColor, colDOFFixedColor, colWorkFeatureColor, colUnderConstrainCurveColor, colFullConstrainCurveColor, colOverConstrainCurveColor, colUnderConstrainConstructionColor, colFullConstrainConstructionColor, colOverConstrainConstructionColor, colDimensionColor, colDrivenDimensionColor, colGridColor, colConstrainCurveColor, colConstrainConstructionColor, colEnabledInactiveComponentColor, colBackgroundComponentColor, col2DSheetColor, col2DSheetBorderColor, col2DPrimarySelectColor, col2DHighlightColor, col2DScreenColor, col2DTopScreenColor, col2DBottomScreenColor, colEnvironmentTexturePath, colBBoxShadedColor, colBBoxEdgeColor, colTriadOriginColor, colTriadXColor, colTriadYColor, colTriadZColor, colTriadUnselectableColor, colMeasureColor, colReferenceCurveColor, colInclusiveSelectionColor, colExclusiveSelectionColor, colWorkPlaneColor, colWorkPlaneBackColor, colSupplementalSelectColor, colAuxiliarySelectColor, colBendGlyphColor, colBendGlyphBorderColor, colBendOrderGlyphColor, colBendOrderGlyphBorderColor, colCornerGlyphColor, colCornerGlyphBorderColor, colGlyphEditColor, colGlyphEditBorderColor, colGlyphBorderColor, colTransientSurfaceColor, colFlatPatternWireColor, colPunchWireColor, colRollWireColor, colTertiarySelectColor, colConstructionFaceColor, colConstructionEdgeColor, colInteroperabilityMatchedColor, colInteroperabilityUpdatedColor, colInteroperabilityDeletedColor, colInteroperabilityOrphanedColor}
            rowColorSchemeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowColorSchemeRow)
            Return rowColorSchemeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ColorSchemeDataTable = CType(MyBase.Clone,ColorSchemeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ColorSchemeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncolSchemeName = MyBase.Columns("colSchemeName")
            Me.columncolInventorPath = MyBase.Columns("colInventorPath")
            Me.columncol3DThinLine = MyBase.Columns("col3DThinLine")
            Me.columncol3DThickLine = MyBase.Columns("col3DThickLine")
            Me.columncolScreenColor = MyBase.Columns("colScreenColor")
            Me.columncolTopScreenColor = MyBase.Columns("colTopScreenColor")
            Me.columncolBottomScreenColor = MyBase.Columns("colBottomScreenColor")
            Me.columncolHighlightColor = MyBase.Columns("colHighlightColor")
            Me.columncolPrimarySelectColor = MyBase.Columns("colPrimarySelectColor")
            Me.columncolSecondarySelectColor = MyBase.Columns("colSecondarySelectColor")
            Me.columncolSickColor = MyBase.Columns("colSickColor")
            Me.columncolAddPreviewColor = MyBase.Columns("colAddPreviewColor")
            Me.columncolIntersectPreviewColor = MyBase.Columns("colIntersectPreviewColor")
            Me.columncolCutPreviewColor = MyBase.Columns("colCutPreviewColor")
            Me.columncolReticleColor = MyBase.Columns("colReticleColor")
            Me.columncolSketchPreviewColor = MyBase.Columns("colSketchPreviewColor")
            Me.columncolDOFFreeColor = MyBase.Columns("colDOFFreeColor")
            Me.columncolDOFFixedColor = MyBase.Columns("colDOFFixedColor")
            Me.columncolWorkFeatureColor = MyBase.Columns("colWorkFeatureColor")
            Me.columncolUnderConstrainCurveColor = MyBase.Columns("colUnderConstrainCurveColor")
            Me.columncolFullConstrainCurveColor = MyBase.Columns("colFullConstrainCurveColor")
            Me.columncolOverConstrainCurveColor = MyBase.Columns("colOverConstrainCurveColor")
            Me.columncolUnderConstrainConstructionColor = MyBase.Columns("colUnderConstrainConstructionColor")
            Me.columncolFullConstrainConstructionColor = MyBase.Columns("colFullConstrainConstructionColor")
            Me.columncolOverConstrainConstructionColor = MyBase.Columns("colOverConstrainConstructionColor")
            Me.columncolDimensionColor = MyBase.Columns("colDimensionColor")
            Me.columncolDrivenDimensionColor = MyBase.Columns("colDrivenDimensionColor")
            Me.columncolGridColor = MyBase.Columns("colGridColor")
            Me.columncolConstrainCurveColor = MyBase.Columns("colConstrainCurveColor")
            Me.columncolConstrainConstructionColor = MyBase.Columns("colConstrainConstructionColor")
            Me.columncolEnabledInactiveComponentColor = MyBase.Columns("colEnabledInactiveComponentColor")
            Me.columncolBackgroundComponentColor = MyBase.Columns("colBackgroundComponentColor")
            Me.columncol2DSheetColor = MyBase.Columns("col2DSheetColor")
            Me.columncol2DSheetBorderColor = MyBase.Columns("col2DSheetBorderColor")
            Me.columncol2DPrimarySelectColor = MyBase.Columns("col2DPrimarySelectColor")
            Me.columncol2DHighlightColor = MyBase.Columns("col2DHighlightColor")
            Me.columncol2DScreenColor = MyBase.Columns("col2DScreenColor")
            Me.columncol2DTopScreenColor = MyBase.Columns("col2DTopScreenColor")
            Me.columncol2DBottomScreenColor = MyBase.Columns("col2DBottomScreenColor")
            Me.columncolEnvironmentTexturePath = MyBase.Columns("colEnvironmentTexturePath")
            Me.columncolBBoxShadedColor = MyBase.Columns("colBBoxShadedColor")
            Me.columncolBBoxEdgeColor = MyBase.Columns("colBBoxEdgeColor")
            Me.columncolTriadOriginColor = MyBase.Columns("colTriadOriginColor")
            Me.columncolTriadXColor = MyBase.Columns("colTriadXColor")
            Me.columncolTriadYColor = MyBase.Columns("colTriadYColor")
            Me.columncolTriadZColor = MyBase.Columns("colTriadZColor")
            Me.columncolTriadUnselectableColor = MyBase.Columns("colTriadUnselectableColor")
            Me.columncolMeasureColor = MyBase.Columns("colMeasureColor")
            Me.columncolReferenceCurveColor = MyBase.Columns("colReferenceCurveColor")
            Me.columncolInclusiveSelectionColor = MyBase.Columns("colInclusiveSelectionColor")
            Me.columncolExclusiveSelectionColor = MyBase.Columns("colExclusiveSelectionColor")
            Me.columncolWorkPlaneColor = MyBase.Columns("colWorkPlaneColor")
            Me.columncolWorkPlaneBackColor = MyBase.Columns("colWorkPlaneBackColor")
            Me.columncolSupplementalSelectColor = MyBase.Columns("colSupplementalSelectColor")
            Me.columncolAuxiliarySelectColor = MyBase.Columns("colAuxiliarySelectColor")
            Me.columncolBendGlyphColor = MyBase.Columns("colBendGlyphColor")
            Me.columncolBendGlyphBorderColor = MyBase.Columns("colBendGlyphBorderColor")
            Me.columncolBendOrderGlyphColor = MyBase.Columns("colBendOrderGlyphColor")
            Me.columncolBendOrderGlyphBorderColor = MyBase.Columns("colBendOrderGlyphBorderColor")
            Me.columncolCornerGlyphColor = MyBase.Columns("colCornerGlyphColor")
            Me.columncolCornerGlyphBorderColor = MyBase.Columns("colCornerGlyphBorderColor")
            Me.columncolGlyphEditColor = MyBase.Columns("colGlyphEditColor")
            Me.columncolGlyphEditBorderColor = MyBase.Columns("colGlyphEditBorderColor")
            Me.columncolGlyphBorderColor = MyBase.Columns("colGlyphBorderColor")
            Me.columncolTransientSurfaceColor = MyBase.Columns("colTransientSurfaceColor")
            Me.columncolFlatPatternWireColor = MyBase.Columns("colFlatPatternWireColor")
            Me.columncolPunchWireColor = MyBase.Columns("colPunchWireColor")
            Me.columncolRollWireColor = MyBase.Columns("colRollWireColor")
            Me.columncolTertiarySelectColor = MyBase.Columns("colTertiarySelectColor")
            Me.columncolConstructionFaceColor = MyBase.Columns("colConstructionFaceColor")
            Me.columncolConstructionEdgeColor = MyBase.Columns("colConstructionEdgeColor")
            Me.columncolInteroperabilityMatchedColor = MyBase.Columns("colInteroperabilityMatchedColor")
            Me.columncolInteroperabilityUpdatedColor = MyBase.Columns("colInteroperabilityUpdatedColor")
            Me.columncolInteroperabilityDeletedColor = MyBase.Columns("colInteroperabilityDeletedColor")
            Me.columncolInteroperabilityOrphanedColor = MyBase.Columns("colInteroperabilityOrphanedColor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncolSchemeName = New Global.System.Data.DataColumn("colSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSchemeName)
            Me.columncolInventorPath = New Global.System.Data.DataColumn("colInventorPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolInventorPath)
            Me.columncol3DThinLine = New Global.System.Data.DataColumn("col3DThinLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol3DThinLine)
            Me.columncol3DThickLine = New Global.System.Data.DataColumn("col3DThickLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol3DThickLine)
            Me.columncolScreenColor = New Global.System.Data.DataColumn("colScreenColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolScreenColor)
            Me.columncolTopScreenColor = New Global.System.Data.DataColumn("colTopScreenColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTopScreenColor)
            Me.columncolBottomScreenColor = New Global.System.Data.DataColumn("colBottomScreenColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBottomScreenColor)
            Me.columncolHighlightColor = New Global.System.Data.DataColumn("colHighlightColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolHighlightColor)
            Me.columncolPrimarySelectColor = New Global.System.Data.DataColumn("colPrimarySelectColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolPrimarySelectColor)
            Me.columncolSecondarySelectColor = New Global.System.Data.DataColumn("colSecondarySelectColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSecondarySelectColor)
            Me.columncolSickColor = New Global.System.Data.DataColumn("colSickColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSickColor)
            Me.columncolAddPreviewColor = New Global.System.Data.DataColumn("colAddPreviewColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolAddPreviewColor)
            Me.columncolIntersectPreviewColor = New Global.System.Data.DataColumn("colIntersectPreviewColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolIntersectPreviewColor)
            Me.columncolCutPreviewColor = New Global.System.Data.DataColumn("colCutPreviewColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCutPreviewColor)
            Me.columncolReticleColor = New Global.System.Data.DataColumn("colReticleColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolReticleColor)
            Me.columncolSketchPreviewColor = New Global.System.Data.DataColumn("colSketchPreviewColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSketchPreviewColor)
            Me.columncolDOFFreeColor = New Global.System.Data.DataColumn("colDOFFreeColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDOFFreeColor)
            Me.columncolDOFFixedColor = New Global.System.Data.DataColumn("colDOFFixedColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDOFFixedColor)
            Me.columncolWorkFeatureColor = New Global.System.Data.DataColumn("colWorkFeatureColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolWorkFeatureColor)
            Me.columncolUnderConstrainCurveColor = New Global.System.Data.DataColumn("colUnderConstrainCurveColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolUnderConstrainCurveColor)
            Me.columncolFullConstrainCurveColor = New Global.System.Data.DataColumn("colFullConstrainCurveColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolFullConstrainCurveColor)
            Me.columncolOverConstrainCurveColor = New Global.System.Data.DataColumn("colOverConstrainCurveColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolOverConstrainCurveColor)
            Me.columncolUnderConstrainConstructionColor = New Global.System.Data.DataColumn("colUnderConstrainConstructionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolUnderConstrainConstructionColor)
            Me.columncolFullConstrainConstructionColor = New Global.System.Data.DataColumn("colFullConstrainConstructionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolFullConstrainConstructionColor)
            Me.columncolOverConstrainConstructionColor = New Global.System.Data.DataColumn("colOverConstrainConstructionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolOverConstrainConstructionColor)
            Me.columncolDimensionColor = New Global.System.Data.DataColumn("colDimensionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDimensionColor)
            Me.columncolDrivenDimensionColor = New Global.System.Data.DataColumn("colDrivenDimensionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolDrivenDimensionColor)
            Me.columncolGridColor = New Global.System.Data.DataColumn("colGridColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolGridColor)
            Me.columncolConstrainCurveColor = New Global.System.Data.DataColumn("colConstrainCurveColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolConstrainCurveColor)
            Me.columncolConstrainConstructionColor = New Global.System.Data.DataColumn("colConstrainConstructionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolConstrainConstructionColor)
            Me.columncolEnabledInactiveComponentColor = New Global.System.Data.DataColumn("colEnabledInactiveComponentColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEnabledInactiveComponentColor)
            Me.columncolBackgroundComponentColor = New Global.System.Data.DataColumn("colBackgroundComponentColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBackgroundComponentColor)
            Me.columncol2DSheetColor = New Global.System.Data.DataColumn("col2DSheetColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol2DSheetColor)
            Me.columncol2DSheetBorderColor = New Global.System.Data.DataColumn("col2DSheetBorderColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol2DSheetBorderColor)
            Me.columncol2DPrimarySelectColor = New Global.System.Data.DataColumn("col2DPrimarySelectColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol2DPrimarySelectColor)
            Me.columncol2DHighlightColor = New Global.System.Data.DataColumn("col2DHighlightColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol2DHighlightColor)
            Me.columncol2DScreenColor = New Global.System.Data.DataColumn("col2DScreenColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol2DScreenColor)
            Me.columncol2DTopScreenColor = New Global.System.Data.DataColumn("col2DTopScreenColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol2DTopScreenColor)
            Me.columncol2DBottomScreenColor = New Global.System.Data.DataColumn("col2DBottomScreenColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol2DBottomScreenColor)
            Me.columncolEnvironmentTexturePath = New Global.System.Data.DataColumn("colEnvironmentTexturePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolEnvironmentTexturePath)
            Me.columncolBBoxShadedColor = New Global.System.Data.DataColumn("colBBoxShadedColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBBoxShadedColor)
            Me.columncolBBoxEdgeColor = New Global.System.Data.DataColumn("colBBoxEdgeColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBBoxEdgeColor)
            Me.columncolTriadOriginColor = New Global.System.Data.DataColumn("colTriadOriginColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTriadOriginColor)
            Me.columncolTriadXColor = New Global.System.Data.DataColumn("colTriadXColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTriadXColor)
            Me.columncolTriadYColor = New Global.System.Data.DataColumn("colTriadYColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTriadYColor)
            Me.columncolTriadZColor = New Global.System.Data.DataColumn("colTriadZColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTriadZColor)
            Me.columncolTriadUnselectableColor = New Global.System.Data.DataColumn("colTriadUnselectableColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTriadUnselectableColor)
            Me.columncolMeasureColor = New Global.System.Data.DataColumn("colMeasureColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolMeasureColor)
            Me.columncolReferenceCurveColor = New Global.System.Data.DataColumn("colReferenceCurveColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolReferenceCurveColor)
            Me.columncolInclusiveSelectionColor = New Global.System.Data.DataColumn("colInclusiveSelectionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolInclusiveSelectionColor)
            Me.columncolExclusiveSelectionColor = New Global.System.Data.DataColumn("colExclusiveSelectionColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolExclusiveSelectionColor)
            Me.columncolWorkPlaneColor = New Global.System.Data.DataColumn("colWorkPlaneColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolWorkPlaneColor)
            Me.columncolWorkPlaneBackColor = New Global.System.Data.DataColumn("colWorkPlaneBackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolWorkPlaneBackColor)
            Me.columncolSupplementalSelectColor = New Global.System.Data.DataColumn("colSupplementalSelectColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolSupplementalSelectColor)
            Me.columncolAuxiliarySelectColor = New Global.System.Data.DataColumn("colAuxiliarySelectColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolAuxiliarySelectColor)
            Me.columncolBendGlyphColor = New Global.System.Data.DataColumn("colBendGlyphColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBendGlyphColor)
            Me.columncolBendGlyphBorderColor = New Global.System.Data.DataColumn("colBendGlyphBorderColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBendGlyphBorderColor)
            Me.columncolBendOrderGlyphColor = New Global.System.Data.DataColumn("colBendOrderGlyphColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBendOrderGlyphColor)
            Me.columncolBendOrderGlyphBorderColor = New Global.System.Data.DataColumn("colBendOrderGlyphBorderColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolBendOrderGlyphBorderColor)
            Me.columncolCornerGlyphColor = New Global.System.Data.DataColumn("colCornerGlyphColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCornerGlyphColor)
            Me.columncolCornerGlyphBorderColor = New Global.System.Data.DataColumn("colCornerGlyphBorderColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolCornerGlyphBorderColor)
            Me.columncolGlyphEditColor = New Global.System.Data.DataColumn("colGlyphEditColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolGlyphEditColor)
            Me.columncolGlyphEditBorderColor = New Global.System.Data.DataColumn("colGlyphEditBorderColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolGlyphEditBorderColor)
            Me.columncolGlyphBorderColor = New Global.System.Data.DataColumn("colGlyphBorderColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolGlyphBorderColor)
            Me.columncolTransientSurfaceColor = New Global.System.Data.DataColumn("colTransientSurfaceColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTransientSurfaceColor)
            Me.columncolFlatPatternWireColor = New Global.System.Data.DataColumn("colFlatPatternWireColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolFlatPatternWireColor)
            Me.columncolPunchWireColor = New Global.System.Data.DataColumn("colPunchWireColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolPunchWireColor)
            Me.columncolRollWireColor = New Global.System.Data.DataColumn("colRollWireColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolRollWireColor)
            Me.columncolTertiarySelectColor = New Global.System.Data.DataColumn("colTertiarySelectColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolTertiarySelectColor)
            Me.columncolConstructionFaceColor = New Global.System.Data.DataColumn("colConstructionFaceColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolConstructionFaceColor)
            Me.columncolConstructionEdgeColor = New Global.System.Data.DataColumn("colConstructionEdgeColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolConstructionEdgeColor)
            Me.columncolInteroperabilityMatchedColor = New Global.System.Data.DataColumn("colInteroperabilityMatchedColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolInteroperabilityMatchedColor)
            Me.columncolInteroperabilityUpdatedColor = New Global.System.Data.DataColumn("colInteroperabilityUpdatedColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolInteroperabilityUpdatedColor)
            Me.columncolInteroperabilityDeletedColor = New Global.System.Data.DataColumn("colInteroperabilityDeletedColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolInteroperabilityDeletedColor)
            Me.columncolInteroperabilityOrphanedColor = New Global.System.Data.DataColumn("colInteroperabilityOrphanedColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolInteroperabilityOrphanedColor)
            Me.columncolSchemeName.AllowDBNull = false
            Me.columncolInventorPath.AllowDBNull = false
            Me.columncolInventorPath.DefaultValue = CType("",String)
            Me.columncol3DThinLine.AllowDBNull = false
            Me.columncol3DThinLine.DefaultValue = CType(0,Integer)
            Me.columncol3DThickLine.AllowDBNull = false
            Me.columncol3DThickLine.DefaultValue = CType(0,Integer)
            Me.columncolScreenColor.AllowDBNull = false
            Me.columncolScreenColor.DefaultValue = CType(0,Integer)
            Me.columncolTopScreenColor.AllowDBNull = false
            Me.columncolTopScreenColor.DefaultValue = CType(0,Integer)
            Me.columncolBottomScreenColor.AllowDBNull = false
            Me.columncolBottomScreenColor.DefaultValue = CType(0,Integer)
            Me.columncolHighlightColor.AllowDBNull = false
            Me.columncolHighlightColor.DefaultValue = CType(0,Integer)
            Me.columncolPrimarySelectColor.AllowDBNull = false
            Me.columncolPrimarySelectColor.DefaultValue = CType(0,Integer)
            Me.columncolSecondarySelectColor.AllowDBNull = false
            Me.columncolSecondarySelectColor.DefaultValue = CType(0,Integer)
            Me.columncolSickColor.AllowDBNull = false
            Me.columncolSickColor.DefaultValue = CType(0,Integer)
            Me.columncolAddPreviewColor.AllowDBNull = false
            Me.columncolAddPreviewColor.DefaultValue = CType(0,Integer)
            Me.columncolIntersectPreviewColor.AllowDBNull = false
            Me.columncolIntersectPreviewColor.DefaultValue = CType(0,Integer)
            Me.columncolCutPreviewColor.AllowDBNull = false
            Me.columncolCutPreviewColor.DefaultValue = CType(0,Integer)
            Me.columncolReticleColor.AllowDBNull = false
            Me.columncolReticleColor.DefaultValue = CType(0,Integer)
            Me.columncolSketchPreviewColor.AllowDBNull = false
            Me.columncolSketchPreviewColor.DefaultValue = CType(0,Integer)
            Me.columncolDOFFreeColor.AllowDBNull = false
            Me.columncolDOFFreeColor.DefaultValue = CType(0,Integer)
            Me.columncolDOFFixedColor.AllowDBNull = false
            Me.columncolDOFFixedColor.DefaultValue = CType(0,Integer)
            Me.columncolWorkFeatureColor.AllowDBNull = false
            Me.columncolWorkFeatureColor.DefaultValue = CType(0,Integer)
            Me.columncolUnderConstrainCurveColor.AllowDBNull = false
            Me.columncolUnderConstrainCurveColor.DefaultValue = CType(0,Integer)
            Me.columncolFullConstrainCurveColor.AllowDBNull = false
            Me.columncolFullConstrainCurveColor.DefaultValue = CType(0,Integer)
            Me.columncolOverConstrainCurveColor.AllowDBNull = false
            Me.columncolOverConstrainCurveColor.DefaultValue = CType(0,Integer)
            Me.columncolUnderConstrainConstructionColor.AllowDBNull = false
            Me.columncolUnderConstrainConstructionColor.DefaultValue = CType(0,Integer)
            Me.columncolFullConstrainConstructionColor.AllowDBNull = false
            Me.columncolFullConstrainConstructionColor.DefaultValue = CType(0,Integer)
            Me.columncolOverConstrainConstructionColor.AllowDBNull = false
            Me.columncolOverConstrainConstructionColor.DefaultValue = CType(0,Integer)
            Me.columncolDimensionColor.AllowDBNull = false
            Me.columncolDimensionColor.DefaultValue = CType(0,Integer)
            Me.columncolDrivenDimensionColor.AllowDBNull = false
            Me.columncolDrivenDimensionColor.DefaultValue = CType(0,Integer)
            Me.columncolGridColor.AllowDBNull = false
            Me.columncolGridColor.DefaultValue = CType(0,Integer)
            Me.columncolConstrainCurveColor.AllowDBNull = false
            Me.columncolConstrainCurveColor.DefaultValue = CType(0,Integer)
            Me.columncolConstrainConstructionColor.AllowDBNull = false
            Me.columncolConstrainConstructionColor.DefaultValue = CType(0,Integer)
            Me.columncolEnabledInactiveComponentColor.AllowDBNull = false
            Me.columncolEnabledInactiveComponentColor.DefaultValue = CType(0,Integer)
            Me.columncolBackgroundComponentColor.AllowDBNull = false
            Me.columncolBackgroundComponentColor.DefaultValue = CType(0,Integer)
            Me.columncol2DSheetColor.AllowDBNull = false
            Me.columncol2DSheetColor.DefaultValue = CType(0,Integer)
            Me.columncol2DSheetBorderColor.AllowDBNull = false
            Me.columncol2DSheetBorderColor.DefaultValue = CType(0,Integer)
            Me.columncol2DPrimarySelectColor.AllowDBNull = false
            Me.columncol2DPrimarySelectColor.DefaultValue = CType(0,Integer)
            Me.columncol2DHighlightColor.AllowDBNull = false
            Me.columncol2DHighlightColor.DefaultValue = CType(0,Integer)
            Me.columncol2DScreenColor.AllowDBNull = false
            Me.columncol2DScreenColor.DefaultValue = CType(0,Integer)
            Me.columncol2DTopScreenColor.AllowDBNull = false
            Me.columncol2DTopScreenColor.DefaultValue = CType(0,Integer)
            Me.columncol2DBottomScreenColor.AllowDBNull = false
            Me.columncol2DBottomScreenColor.DefaultValue = CType(0,Integer)
            Me.columncolEnvironmentTexturePath.AllowDBNull = false
            Me.columncolEnvironmentTexturePath.DefaultValue = CType("",String)
            Me.columncolBBoxShadedColor.AllowDBNull = false
            Me.columncolBBoxShadedColor.DefaultValue = CType(0,Integer)
            Me.columncolBBoxEdgeColor.AllowDBNull = false
            Me.columncolBBoxEdgeColor.DefaultValue = CType(0,Integer)
            Me.columncolTriadOriginColor.AllowDBNull = false
            Me.columncolTriadOriginColor.DefaultValue = CType(0,Integer)
            Me.columncolTriadXColor.AllowDBNull = false
            Me.columncolTriadXColor.DefaultValue = CType(0,Integer)
            Me.columncolTriadYColor.AllowDBNull = false
            Me.columncolTriadYColor.DefaultValue = CType(0,Integer)
            Me.columncolTriadZColor.AllowDBNull = false
            Me.columncolTriadZColor.DefaultValue = CType(0,Integer)
            Me.columncolTriadUnselectableColor.AllowDBNull = false
            Me.columncolTriadUnselectableColor.DefaultValue = CType(0,Integer)
            Me.columncolMeasureColor.AllowDBNull = false
            Me.columncolMeasureColor.DefaultValue = CType(0,Integer)
            Me.columncolReferenceCurveColor.AllowDBNull = false
            Me.columncolReferenceCurveColor.DefaultValue = CType(0,Integer)
            Me.columncolInclusiveSelectionColor.AllowDBNull = false
            Me.columncolInclusiveSelectionColor.DefaultValue = CType(0,Integer)
            Me.columncolExclusiveSelectionColor.AllowDBNull = false
            Me.columncolExclusiveSelectionColor.DefaultValue = CType(0,Integer)
            Me.columncolWorkPlaneColor.AllowDBNull = false
            Me.columncolWorkPlaneColor.DefaultValue = CType(0,Integer)
            Me.columncolWorkPlaneBackColor.AllowDBNull = false
            Me.columncolWorkPlaneBackColor.DefaultValue = CType(0,Integer)
            Me.columncolSupplementalSelectColor.AllowDBNull = false
            Me.columncolSupplementalSelectColor.DefaultValue = CType(0,Integer)
            Me.columncolAuxiliarySelectColor.AllowDBNull = false
            Me.columncolAuxiliarySelectColor.DefaultValue = CType(0,Integer)
            Me.columncolBendGlyphColor.AllowDBNull = false
            Me.columncolBendGlyphColor.DefaultValue = CType(0,Integer)
            Me.columncolBendGlyphBorderColor.AllowDBNull = false
            Me.columncolBendGlyphBorderColor.DefaultValue = CType(0,Integer)
            Me.columncolBendOrderGlyphColor.AllowDBNull = false
            Me.columncolBendOrderGlyphColor.DefaultValue = CType(0,Integer)
            Me.columncolBendOrderGlyphBorderColor.AllowDBNull = false
            Me.columncolBendOrderGlyphBorderColor.DefaultValue = CType(0,Integer)
            Me.columncolCornerGlyphColor.AllowDBNull = false
            Me.columncolCornerGlyphColor.DefaultValue = CType(0,Integer)
            Me.columncolCornerGlyphBorderColor.AllowDBNull = false
            Me.columncolCornerGlyphBorderColor.DefaultValue = CType(0,Integer)
            Me.columncolGlyphEditColor.AllowDBNull = false
            Me.columncolGlyphEditColor.DefaultValue = CType(0,Integer)
            Me.columncolGlyphEditBorderColor.AllowDBNull = false
            Me.columncolGlyphEditBorderColor.DefaultValue = CType(0,Integer)
            Me.columncolGlyphBorderColor.AllowDBNull = false
            Me.columncolGlyphBorderColor.DefaultValue = CType(0,Integer)
            Me.columncolTransientSurfaceColor.AllowDBNull = false
            Me.columncolTransientSurfaceColor.DefaultValue = CType(0,Integer)
            Me.columncolFlatPatternWireColor.AllowDBNull = false
            Me.columncolFlatPatternWireColor.DefaultValue = CType(0,Integer)
            Me.columncolPunchWireColor.AllowDBNull = false
            Me.columncolPunchWireColor.DefaultValue = CType(0,Integer)
            Me.columncolRollWireColor.AllowDBNull = false
            Me.columncolRollWireColor.DefaultValue = CType(0,Integer)
            Me.columncolTertiarySelectColor.AllowDBNull = false
            Me.columncolTertiarySelectColor.DefaultValue = CType(0,Integer)
            Me.columncolConstructionFaceColor.AllowDBNull = false
            Me.columncolConstructionFaceColor.DefaultValue = CType(0,Integer)
            Me.columncolConstructionEdgeColor.AllowDBNull = false
            Me.columncolConstructionEdgeColor.DefaultValue = CType(0,Integer)
            Me.columncolInteroperabilityMatchedColor.AllowDBNull = false
            Me.columncolInteroperabilityMatchedColor.DefaultValue = CType(0,Integer)
            Me.columncolInteroperabilityUpdatedColor.AllowDBNull = false
            Me.columncolInteroperabilityUpdatedColor.DefaultValue = CType(0,Integer)
            Me.columncolInteroperabilityDeletedColor.AllowDBNull = false
            Me.columncolInteroperabilityDeletedColor.DefaultValue = CType(0,Integer)
            Me.columncolInteroperabilityOrphanedColor.AllowDBNull = false
            Me.columncolInteroperabilityOrphanedColor.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewColorSchemeRow() As ColorSchemeRow
            Return CType(Me.NewRow,ColorSchemeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ColorSchemeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ColorSchemeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ColorSchemeRowChanged(Me, New ColorSchemeRowChangeEvent(CType(e.Row,ColorSchemeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ColorSchemeRowChanging(Me, New ColorSchemeRowChangeEvent(CType(e.Row,ColorSchemeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ColorSchemeRowDeleted(Me, New ColorSchemeRowChangeEvent(CType(e.Row,ColorSchemeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ColorSchemeRowDeleting(Me, New ColorSchemeRowChangeEvent(CType(e.Row,ColorSchemeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveColorSchemeRow(ByVal row As ColorSchemeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XMLSchemaColor = New XMLSchemaColor()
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
            attribute2.FixedValue = "ColorSchemeDataTable"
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
    Public Class ColorSchemeRow
        Inherits Global.System.Data.DataRow
        
        Private tableColorScheme As ColorSchemeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableColorScheme = CType(Me.Table,ColorSchemeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSchemeName() As String
            Get
                Return CType(Me(Me.tableColorScheme.colSchemeNameColumn),String)
            End Get
            Set
                Me(Me.tableColorScheme.colSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colInventorPath() As String
            Get
                Return CType(Me(Me.tableColorScheme.colInventorPathColumn),String)
            End Get
            Set
                Me(Me.tableColorScheme.colInventorPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col3DThinLine() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col3DThinLineColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col3DThinLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col3DThickLine() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col3DThickLineColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col3DThickLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colScreenColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colScreenColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colScreenColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTopScreenColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTopScreenColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTopScreenColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBottomScreenColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBottomScreenColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBottomScreenColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colHighlightColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colHighlightColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colHighlightColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colPrimarySelectColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colPrimarySelectColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colPrimarySelectColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSecondarySelectColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colSecondarySelectColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colSecondarySelectColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSickColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colSickColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colSickColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colAddPreviewColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colAddPreviewColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colAddPreviewColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colIntersectPreviewColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colIntersectPreviewColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colIntersectPreviewColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCutPreviewColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colCutPreviewColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colCutPreviewColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colReticleColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colReticleColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colReticleColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSketchPreviewColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colSketchPreviewColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colSketchPreviewColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDOFFreeColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colDOFFreeColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colDOFFreeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDOFFixedColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colDOFFixedColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colDOFFixedColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colWorkFeatureColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colWorkFeatureColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colWorkFeatureColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colUnderConstrainCurveColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colUnderConstrainCurveColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colUnderConstrainCurveColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colFullConstrainCurveColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colFullConstrainCurveColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colFullConstrainCurveColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colOverConstrainCurveColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colOverConstrainCurveColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colOverConstrainCurveColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colUnderConstrainConstructionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colUnderConstrainConstructionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colUnderConstrainConstructionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colFullConstrainConstructionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colFullConstrainConstructionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colFullConstrainConstructionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colOverConstrainConstructionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colOverConstrainConstructionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colOverConstrainConstructionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDimensionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colDimensionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colDimensionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colDrivenDimensionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colDrivenDimensionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colDrivenDimensionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colGridColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colGridColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colGridColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colConstrainCurveColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colConstrainCurveColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colConstrainCurveColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colConstrainConstructionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colConstrainConstructionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colConstrainConstructionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEnabledInactiveComponentColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colEnabledInactiveComponentColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colEnabledInactiveComponentColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBackgroundComponentColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBackgroundComponentColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBackgroundComponentColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2DSheetColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col2DSheetColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col2DSheetColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2DSheetBorderColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col2DSheetBorderColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col2DSheetBorderColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2DPrimarySelectColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col2DPrimarySelectColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col2DPrimarySelectColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2DHighlightColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col2DHighlightColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col2DHighlightColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2DScreenColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col2DScreenColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col2DScreenColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2DTopScreenColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col2DTopScreenColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col2DTopScreenColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2DBottomScreenColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.col2DBottomScreenColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.col2DBottomScreenColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colEnvironmentTexturePath() As String
            Get
                Return CType(Me(Me.tableColorScheme.colEnvironmentTexturePathColumn),String)
            End Get
            Set
                Me(Me.tableColorScheme.colEnvironmentTexturePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBBoxShadedColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBBoxShadedColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBBoxShadedColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBBoxEdgeColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBBoxEdgeColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBBoxEdgeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTriadOriginColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTriadOriginColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTriadOriginColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTriadXColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTriadXColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTriadXColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTriadYColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTriadYColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTriadYColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTriadZColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTriadZColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTriadZColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTriadUnselectableColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTriadUnselectableColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTriadUnselectableColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colMeasureColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colMeasureColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colMeasureColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colReferenceCurveColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colReferenceCurveColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colReferenceCurveColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colInclusiveSelectionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colInclusiveSelectionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colInclusiveSelectionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colExclusiveSelectionColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colExclusiveSelectionColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colExclusiveSelectionColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colWorkPlaneColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colWorkPlaneColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colWorkPlaneColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colWorkPlaneBackColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colWorkPlaneBackColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colWorkPlaneBackColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colSupplementalSelectColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colSupplementalSelectColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colSupplementalSelectColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colAuxiliarySelectColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colAuxiliarySelectColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colAuxiliarySelectColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBendGlyphColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBendGlyphColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBendGlyphColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBendGlyphBorderColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBendGlyphBorderColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBendGlyphBorderColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBendOrderGlyphColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBendOrderGlyphColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBendOrderGlyphColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colBendOrderGlyphBorderColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colBendOrderGlyphBorderColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colBendOrderGlyphBorderColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCornerGlyphColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colCornerGlyphColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colCornerGlyphColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colCornerGlyphBorderColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colCornerGlyphBorderColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colCornerGlyphBorderColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colGlyphEditColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colGlyphEditColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colGlyphEditColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colGlyphEditBorderColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colGlyphEditBorderColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colGlyphEditBorderColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colGlyphBorderColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colGlyphBorderColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colGlyphBorderColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTransientSurfaceColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTransientSurfaceColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTransientSurfaceColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colFlatPatternWireColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colFlatPatternWireColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colFlatPatternWireColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colPunchWireColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colPunchWireColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colPunchWireColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colRollWireColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colRollWireColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colRollWireColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colTertiarySelectColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colTertiarySelectColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colTertiarySelectColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colConstructionFaceColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colConstructionFaceColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colConstructionFaceColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colConstructionEdgeColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colConstructionEdgeColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colConstructionEdgeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colInteroperabilityMatchedColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colInteroperabilityMatchedColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colInteroperabilityMatchedColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colInteroperabilityUpdatedColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colInteroperabilityUpdatedColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colInteroperabilityUpdatedColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colInteroperabilityDeletedColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colInteroperabilityDeletedColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colInteroperabilityDeletedColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colInteroperabilityOrphanedColor() As Integer
            Get
                Return CType(Me(Me.tableColorScheme.colInteroperabilityOrphanedColorColumn),Integer)
            End Get
            Set
                Me(Me.tableColorScheme.colInteroperabilityOrphanedColorColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ColorSchemeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ColorSchemeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ColorSchemeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ColorSchemeRow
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
