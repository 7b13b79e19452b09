Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("BancosDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class BancosDataSet
	Inherits Global.System.Data.DataSet

	Private tableBancos As BancosDataTable

	Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Sub New()
		MyBase.New()
		Me.BeginInit()
		Me.InitClass()
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit()
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
		MyBase.New(info, context, False)
		If (Me.IsBinarySerialized(info, context) = True) Then
			Me.InitVars(False)
			Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
			Return
		End If
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit})
			If (Not (ds.Tables("Bancos")) Is Nothing) Then
				MyBase.Tables.Add(New BancosDataTable(ds.Tables("Bancos")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit})
		End If
		Me.GetSerializationData(info, context)
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
	 Global.System.ComponentModel.Browsable(False), _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
	Public ReadOnly Property Bancos() As BancosDataTable
		Get
			Return Me.tableBancos
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
	 Global.System.ComponentModel.BrowsableAttribute(True), _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
	Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
		Get
			Return Me._schemaSerializationMode
		End Get
		Set(ByVal value As Global.System.Data.SchemaSerializationMode)
			Me._schemaSerializationMode = value
		End Set
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
		Get
			Return MyBase.Tables
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
		Get
			Return MyBase.Relations
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Sub InitializeDerivedDataSet()
		Me.BeginInit()
		Me.InitClass()
		Me.EndInit()
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Overrides Function Clone() As Global.System.Data.DataSet
		Dim cln As BancosDataSet = CType(MyBase.Clone, BancosDataSet)
		cln.InitVars()
		cln.SchemaSerializationMode = Me.SchemaSerializationMode
		Return cln
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
		If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Me.Reset()
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXml(reader)
			If (Not (ds.Tables("Bancos")) Is Nothing) Then
				MyBase.Tables.Add(New BancosDataTable(ds.Tables("Bancos")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.ReadXml(reader)
			Me.InitVars()
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
		Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
		Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Friend Overloads Sub InitVars()
		Me.InitVars(True)
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		Me.tableBancos = CType(MyBase.Tables("Bancos"), BancosDataTable)
		If (initTable = True) Then
			If (Not (Me.tableBancos) Is Nothing) Then
				Me.tableBancos.InitVars()
			End If
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Private Sub InitClass()
		Me.DataSetName = "BancosDataSet"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/BancosDataSet.xsd"
		Me.EnforceConstraints = True
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tableBancos = New BancosDataTable()
		MyBase.Tables.Add(Me.tableBancos)
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Private Function ShouldSerializeBancos() As Boolean
		Return False
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars()
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
		Dim ds As BancosDataSet = New BancosDataSet()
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
					schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
					s2.SetLength(0)
					schema.Write(s2)
					If (s1.Length = s2.Length) Then
						s1.Position = 0
						s2.Position = 0

						Do While ((s1.Position <> s1.Length) _
									AndAlso (s1.ReadByte = s2.ReadByte))


						Loop
						If (s1.Position = s1.Length) Then
							Return type
						End If
					End If

				Loop
			Finally
				If (Not (s1) Is Nothing) Then
					s1.Close()
				End If
				If (Not (s2) Is Nothing) Then
					s2.Close()
				End If
			End Try
		End If
		xs.Add(dsSchema)
		Return type
	End Function

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Delegate Sub BancosRowChangeEventHandler(ByVal sender As Object, ByVal e As BancosRowChangeEvent)

	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Serializable(), _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
	Public Class BancosDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable

		Private columnId As Global.System.Data.DataColumn

		Private columnNombre As Global.System.Data.DataColumn

		Private columnNombreCorto As Global.System.Data.DataColumn

		Private columnSucursalId As Global.System.Data.DataColumn

		Private columnProvinciaId As Global.System.Data.DataColumn

		Private columnLocalidadId As Global.System.Data.DataColumn

		Private columnDomicilio As Global.System.Data.DataColumn

		Private columnContacto As Global.System.Data.DataColumn

		Private columnTE1 As Global.System.Data.DataColumn

		Private columnTE2 As Global.System.Data.DataColumn

		Private columnFechaAlta As Global.System.Data.DataColumn

		Private columnOperadorAltaId As Global.System.Data.DataColumn

		Private columnSucursalAltaId As Global.System.Data.DataColumn

		Private columnFechaModificacion As Global.System.Data.DataColumn

		Private columnOperadorModificacionId As Global.System.Data.DataColumn

		Private columnSucursalModificacionId As Global.System.Data.DataColumn

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub New()
			MyBase.New()
			Me.TableName = "Bancos"
			Me.BeginInit()
			Me.InitClass()
			Me.EndInit()
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub New(ByVal table As Global.System.Data.DataTable)
			MyBase.New()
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

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars()
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnNombre
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property NombreCortoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnNombreCorto
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property SucursalIdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSucursalId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property ProvinciaIdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnProvinciaId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property LocalidadIdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnLocalidadId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property DomicilioColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnDomicilio
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property ContactoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnContacto
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property TE1Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnTE1
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property TE2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnTE2
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property FechaAltaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnFechaAlta
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property OperadorAltaIdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnOperadorAltaId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property SucursalAltaIdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSucursalAltaId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property FechaModificacionColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnFechaModificacion
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property OperadorModificacionIdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnOperadorModificacionId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property SucursalModificacionIdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSucursalModificacionId
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 Global.System.ComponentModel.Browsable(False)> _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Default ReadOnly Property Item(ByVal index As Integer) As BancosRow
			Get
				Return CType(Me.Rows(index), BancosRow)
			End Get
		End Property

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event BancosRowChanging As BancosRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event BancosRowChanged As BancosRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event BancosRowDeleting As BancosRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event BancosRowDeleted As BancosRowChangeEventHandler

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overloads Sub AddBancosRow(ByVal row As BancosRow)
			Me.Rows.Add(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overloads Function AddBancosRow(ByVal Id As Integer, ByVal Nombre As String, ByVal NombreCorto As String, ByVal SucursalId As Integer, ByVal ProvinciaId As Integer, ByVal LocalidadId As Integer, ByVal Domicilio As String, ByVal Contacto As String, ByVal TE1 As String, ByVal TE2 As String, ByVal FechaAlta As Date, ByVal OperadorAltaId As Global.System.Guid, ByVal SucursalAltaId As Integer, ByVal FechaModificacion As Date, ByVal OperadorModificacionId As Global.System.Guid, ByVal SucursalModificacionId As Integer) As BancosRow
			Dim rowBancosRow As BancosRow = CType(Me.NewRow, BancosRow)
			Dim columnValuesArray() As Object = New Object() {Id, Nombre, NombreCorto, SucursalId, ProvinciaId, LocalidadId, Domicilio, Contacto, TE1, TE2, FechaAlta, OperadorAltaId, SucursalAltaId, FechaModificacion, OperadorModificacionId, SucursalModificacionId}
			rowBancosRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowBancosRow)
			Return rowBancosRow
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function FindById(ByVal Id As Integer) As BancosRow
			Return CType(Me.Rows.Find(New Object() {Id}), BancosRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As BancosDataTable = CType(MyBase.Clone, BancosDataTable)
			cln.InitVars()
			Return cln
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New BancosDataTable()
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub InitVars()
			Me.columnId = MyBase.Columns("Id")
			Me.columnNombre = MyBase.Columns("Nombre")
			Me.columnNombreCorto = MyBase.Columns("NombreCorto")
			Me.columnSucursalId = MyBase.Columns("SucursalId")
			Me.columnProvinciaId = MyBase.Columns("ProvinciaId")
			Me.columnLocalidadId = MyBase.Columns("LocalidadId")
			Me.columnDomicilio = MyBase.Columns("Domicilio")
			Me.columnContacto = MyBase.Columns("Contacto")
			Me.columnTE1 = MyBase.Columns("TE1")
			Me.columnTE2 = MyBase.Columns("TE2")
			Me.columnFechaAlta = MyBase.Columns("FechaAlta")
			Me.columnOperadorAltaId = MyBase.Columns("OperadorAltaId")
			Me.columnSucursalAltaId = MyBase.Columns("SucursalAltaId")
			Me.columnFechaModificacion = MyBase.Columns("FechaModificacion")
			Me.columnOperadorModificacionId = MyBase.Columns("OperadorModificacionId")
			Me.columnSucursalModificacionId = MyBase.Columns("SucursalModificacionId")
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Sub InitClass()
			Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			Me.columnId.ExtendedProperties.Add("typedName", "Id")
			MyBase.Columns.Add(Me.columnId)
			Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnNombre.ExtendedProperties.Add("typedName", "Nombre")
			MyBase.Columns.Add(Me.columnNombre)
			Me.columnNombreCorto = New Global.System.Data.DataColumn("NombreCorto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnNombreCorto.ExtendedProperties.Add("typedName", "NombreCorto")
			MyBase.Columns.Add(Me.columnNombreCorto)
			Me.columnSucursalId = New Global.System.Data.DataColumn("SucursalId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			Me.columnSucursalId.ExtendedProperties.Add("typedName", "SucursalId")
			MyBase.Columns.Add(Me.columnSucursalId)
			Me.columnProvinciaId = New Global.System.Data.DataColumn("ProvinciaId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			Me.columnProvinciaId.ExtendedProperties.Add("typedName", "ProvinciaId")
			MyBase.Columns.Add(Me.columnProvinciaId)
			Me.columnLocalidadId = New Global.System.Data.DataColumn("LocalidadId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			Me.columnLocalidadId.ExtendedProperties.Add("typedName", "LocalidadId")
			MyBase.Columns.Add(Me.columnLocalidadId)
			Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnDomicilio.ExtendedProperties.Add("typedName", "Domicilio")
			MyBase.Columns.Add(Me.columnDomicilio)
			Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnContacto.ExtendedProperties.Add("typedName", "Contacto")
			MyBase.Columns.Add(Me.columnContacto)
			Me.columnTE1 = New Global.System.Data.DataColumn("TE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnTE1.ExtendedProperties.Add("typedName", "TE1")
			MyBase.Columns.Add(Me.columnTE1)
			Me.columnTE2 = New Global.System.Data.DataColumn("TE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnTE2.ExtendedProperties.Add("typedName", "TE2")
			MyBase.Columns.Add(Me.columnTE2)
			Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			Me.columnFechaAlta.ExtendedProperties.Add("typedName", "FechaAlta")
			MyBase.Columns.Add(Me.columnFechaAlta)
			Me.columnOperadorAltaId = New Global.System.Data.DataColumn("OperadorAltaId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
			Me.columnOperadorAltaId.ExtendedProperties.Add("typedName", "OperadorAltaId")
			MyBase.Columns.Add(Me.columnOperadorAltaId)
			Me.columnSucursalAltaId = New Global.System.Data.DataColumn("SucursalAltaId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			Me.columnSucursalAltaId.ExtendedProperties.Add("typedName", "SucursalAltaId")
			MyBase.Columns.Add(Me.columnSucursalAltaId)
			Me.columnFechaModificacion = New Global.System.Data.DataColumn("FechaModificacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			Me.columnFechaModificacion.ExtendedProperties.Add("typedName", "FechaModificacion")
			MyBase.Columns.Add(Me.columnFechaModificacion)
			Me.columnOperadorModificacionId = New Global.System.Data.DataColumn("OperadorModificacionId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
			Me.columnOperadorModificacionId.ExtendedProperties.Add("typedName", "OperadorModificacionId")
			MyBase.Columns.Add(Me.columnOperadorModificacionId)
			Me.columnSucursalModificacionId = New Global.System.Data.DataColumn("SucursalModificacionId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			Me.columnSucursalModificacionId.ExtendedProperties.Add("typedName", "SucursalModificacionId")
			MyBase.Columns.Add(Me.columnSucursalModificacionId)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BancosDataSetKey1", New Global.System.Data.DataColumn() {Me.columnId}, True))
			Me.columnId.AllowDBNull = False
			Me.columnId.Unique = True
			Me.columnNombre.AllowDBNull = False
			Me.columnNombreCorto.Caption = "Nombre Corto"
			Me.columnSucursalId.AllowDBNull = False
			Me.columnSucursalId.Caption = "Sucursal Id"
			Me.columnProvinciaId.Caption = "Provincia Id"
			Me.columnLocalidadId.Caption = "Localidad Id"
			Me.columnFechaAlta.Caption = "Fecha Alta"
			Me.columnOperadorAltaId.Caption = "Operador Alta Id"
			Me.columnSucursalAltaId.Caption = "Sucursal Alta Id"
			Me.columnFechaModificacion.Caption = "Fecha Modificacion"
			Me.columnOperadorModificacionId.Caption = "Operador Modificacion Id"
			Me.columnSucursalModificacionId.Caption = "Sucursal Modificacion Id"
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function NewBancosRow() As BancosRow
			Return CType(Me.NewRow, BancosRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New BancosRow(builder)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(BancosRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.BancosRowChangedEvent) Is Nothing) Then
				RaiseEvent BancosRowChanged(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.BancosRowChangingEvent) Is Nothing) Then
				RaiseEvent BancosRowChanging(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.BancosRowDeletedEvent) Is Nothing) Then
				RaiseEvent BancosRowDeleted(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.BancosRowDeletingEvent) Is Nothing) Then
				RaiseEvent BancosRowDeleting(Me, New BancosRowChangeEvent(CType(e.Row, BancosRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub RemoveBancosRow(ByVal row As BancosRow)
			Me.Rows.Remove(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As BancosDataSet = New BancosDataSet()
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
			attribute2.FixedValue = "BancosDataTable"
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
						schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
						s2.SetLength(0)
						schema.Write(s2)
						If (s1.Length = s2.Length) Then
							s1.Position = 0
							s2.Position = 0

							Do While ((s1.Position <> s1.Length) _
										AndAlso (s1.ReadByte = s2.ReadByte))


							Loop
							If (s1.Position = s1.Length) Then
								Return type
							End If
						End If

					Loop
				Finally
					If (Not (s1) Is Nothing) Then
						s1.Close()
					End If
					If (Not (s2) Is Nothing) Then
						s2.Close()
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
	Public Class BancosRow
		Inherits Global.System.Data.DataRow

		Private tableBancos As BancosDataTable

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableBancos = CType(Me.Table, BancosDataTable)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Id() As Integer
			Get
				Return CType(Me(Me.tableBancos.IdColumn), Integer)
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableBancos.IdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Nombre() As String
			Get
				Return CType(Me(Me.tableBancos.NombreColumn), String)
			End Get
			Set(ByVal value As String)
				Me(Me.tableBancos.NombreColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property NombreCorto() As String
			Get
				Try
					Return CType(Me(Me.tableBancos.NombreCortoColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'NombreCorto' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableBancos.NombreCortoColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property SucursalId() As Integer
			Get
				Return CType(Me(Me.tableBancos.SucursalIdColumn), Integer)
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableBancos.SucursalIdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property ProvinciaId() As Integer
			Get
				Try
					Return CType(Me(Me.tableBancos.ProvinciaIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ProvinciaId' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableBancos.ProvinciaIdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property LocalidadId() As Integer
			Get
				Try
					Return CType(Me(Me.tableBancos.LocalidadIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'LocalidadId' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableBancos.LocalidadIdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Domicilio() As String
			Get
				Try
					Return CType(Me(Me.tableBancos.DomicilioColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Domicilio' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableBancos.DomicilioColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Contacto() As String
			Get
				Try
					Return CType(Me(Me.tableBancos.ContactoColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Contacto' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableBancos.ContactoColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property TE1() As String
			Get
				Try
					Return CType(Me(Me.tableBancos.TE1Column), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'TE1' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableBancos.TE1Column) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property TE2() As String
			Get
				Try
					Return CType(Me(Me.tableBancos.TE2Column), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'TE2' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableBancos.TE2Column) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property FechaAlta() As Date
			Get
				Try
					Return CType(Me(Me.tableBancos.FechaAltaColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'FechaAlta' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableBancos.FechaAltaColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property OperadorAltaId() As Global.System.Guid
			Get
				Try
					Return CType(Me(Me.tableBancos.OperadorAltaIdColumn), Global.System.Guid)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'OperadorAltaId' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Global.System.Guid)
				Me(Me.tableBancos.OperadorAltaIdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property SucursalAltaId() As Integer
			Get
				Try
					Return CType(Me(Me.tableBancos.SucursalAltaIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'SucursalAltaId' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableBancos.SucursalAltaIdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property FechaModificacion() As Date
			Get
				Try
					Return CType(Me(Me.tableBancos.FechaModificacionColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'FechaModificacion' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableBancos.FechaModificacionColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property OperadorModificacionId() As Global.System.Guid
			Get
				Try
					Return CType(Me(Me.tableBancos.OperadorModificacionIdColumn), Global.System.Guid)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'OperadorModificacionId' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Global.System.Guid)
				Me(Me.tableBancos.OperadorModificacionIdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property SucursalModificacionId() As Integer
			Get
				Try
					Return CType(Me(Me.tableBancos.SucursalModificacionIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'SucursalModificacionId' in table 'Bancos' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableBancos.SucursalModificacionIdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsNombreCortoNull() As Boolean
			Return Me.IsNull(Me.tableBancos.NombreCortoColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetNombreCortoNull()
			Me(Me.tableBancos.NombreCortoColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsProvinciaIdNull() As Boolean
			Return Me.IsNull(Me.tableBancos.ProvinciaIdColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetProvinciaIdNull()
			Me(Me.tableBancos.ProvinciaIdColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsLocalidadIdNull() As Boolean
			Return Me.IsNull(Me.tableBancos.LocalidadIdColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetLocalidadIdNull()
			Me(Me.tableBancos.LocalidadIdColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsDomicilioNull() As Boolean
			Return Me.IsNull(Me.tableBancos.DomicilioColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetDomicilioNull()
			Me(Me.tableBancos.DomicilioColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsContactoNull() As Boolean
			Return Me.IsNull(Me.tableBancos.ContactoColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetContactoNull()
			Me(Me.tableBancos.ContactoColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTE1Null() As Boolean
			Return Me.IsNull(Me.tableBancos.TE1Column)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTE1Null()
			Me(Me.tableBancos.TE1Column) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsTE2Null() As Boolean
			Return Me.IsNull(Me.tableBancos.TE2Column)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetTE2Null()
			Me(Me.tableBancos.TE2Column) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsFechaAltaNull() As Boolean
			Return Me.IsNull(Me.tableBancos.FechaAltaColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetFechaAltaNull()
			Me(Me.tableBancos.FechaAltaColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsOperadorAltaIdNull() As Boolean
			Return Me.IsNull(Me.tableBancos.OperadorAltaIdColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetOperadorAltaIdNull()
			Me(Me.tableBancos.OperadorAltaIdColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsSucursalAltaIdNull() As Boolean
			Return Me.IsNull(Me.tableBancos.SucursalAltaIdColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetSucursalAltaIdNull()
			Me(Me.tableBancos.SucursalAltaIdColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsFechaModificacionNull() As Boolean
			Return Me.IsNull(Me.tableBancos.FechaModificacionColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetFechaModificacionNull()
			Me(Me.tableBancos.FechaModificacionColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsOperadorModificacionIdNull() As Boolean
			Return Me.IsNull(Me.tableBancos.OperadorModificacionIdColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetOperadorModificacionIdNull()
			Me(Me.tableBancos.OperadorModificacionIdColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsSucursalModificacionIdNull() As Boolean
			Return Me.IsNull(Me.tableBancos.SucursalModificacionIdColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetSucursalModificacionIdNull()
			Me(Me.tableBancos.SucursalModificacionIdColumn) = Global.System.Convert.DBNull
		End Sub
	End Class

	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Class BancosRowChangeEvent
		Inherits Global.System.EventArgs

		Private eventRow As BancosRow

		Private eventAction As Global.System.Data.DataRowAction

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub New(ByVal row As BancosRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New()
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property Row() As BancosRow
			Get
				Return Me.eventRow
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
End Class
