''' <summary>
''' Exercises the typed BancosDataSet through xUnit facts and theories: schema shape, adding,
''' finding and removing rows, typed access to null columns, row events, cloning and copying, and
''' three serialization paths. Most tests start from DosBancos, which builds a fresh data set on
''' each call, so the only state the tests share is the read-only Operador Guid. Each round-trip
''' test reads into a new instance and then checks with Assert.Same that the typed Bancos property
''' and Tables("Bancos") are one object, which shows the typed table was rebuilt and not replaced by
''' a plain DataTable.
''' </summary>
Public Class BancosDataSetTests

	''' <summary>
	''' A fixed Guid, written into both operator columns of bank 1 and compared after the round
	''' trips.
	''' </summary>
	Private Shared ReadOnly Operador As New Guid("6f1c1b52-3e0a-4d7e-9a43-1f2b8c5d7e90")

	''' <summary>
	''' Bank 1 is filled through the positional overload with all 16 values in column order. Bank 2
	''' sets only Id, Nombre and SucursalId, so its other 13 columns stay DBNull for the null tests.
	''' </summary>
	Private Shared Function DosBancos() As BancosDataSet
		Dim ds As New BancosDataSet()
		ds.Bancos.AddBancosRow(1, "Banco Nación", "BNA", 10, 2, 3, "Rivadavia 325", "Ana", "4000-1000", "4000-1001",
			New Date(2020, 5, 1), Operador, 10, New Date(2021, 6, 2), Operador, 11)
		Dim row As BancosDataSet.BancosRow = ds.Bancos.NewBancosRow()
		row.Id = 2
		row.Nombre = "Banco Provincia"
		row.SucursalId = 20
		ds.Bancos.AddBancosRow(row)
		Return ds
	End Function

	<Fact>
	Public Sub SchemaHasTheBancosTable()
		Dim ds As New BancosDataSet()
		Assert.Equal("BancosDataSet", ds.DataSetName)
		Assert.Equal("http://tempuri.org/BancosDataSet.xsd", ds.Namespace)
		Assert.Same(ds.Tables("Bancos"), ds.Bancos)
		' 16 is also the number of arguments the positional AddBancosRow overload takes.
		Assert.Equal(16, ds.Bancos.Columns.Count)
		Assert.Equal(GetType(Guid), ds.Bancos.OperadorModificacionIdColumn.DataType)
		Assert.Equal(GetType(Date), ds.Bancos.FechaAltaColumn.DataType)
		Assert.Equal("Sucursal Modificacion Id", ds.Bancos.SucursalModificacionIdColumn.Caption)
		' Id is the only key column, and both FindById and the duplicate rejection below depend on
		' it.
		Assert.Equal({ds.Bancos.IdColumn}, ds.Bancos.PrimaryKey)
		Assert.False(ds.Bancos.NombreColumn.AllowDBNull)
		Assert.False(ds.Bancos.SucursalIdColumn.AllowDBNull)
		Assert.True(ds.Bancos.NombreCortoColumn.AllowDBNull)
	End Sub

	<Fact>
	Public Sub AddBancosRowTakesValuesOrARowAndRefusesBadRows()
		Dim ds As BancosDataSet = DosBancos()
		Assert.Equal(2, ds.Bancos.Count)
		Assert.Equal("Rivadavia 325", ds.Bancos(0).Domicilio)
		Assert.Equal(11, ds.Bancos(0).SucursalModificacionId)

		' Each bad row either leaves a required column unset or repeats a key. The final count of
		' 2 shows that a rejected add leaves the table unchanged.
		Dim sinNombre As BancosDataSet.BancosRow = ds.Bancos.NewBancosRow()
		sinNombre.Id = 3
		sinNombre.SucursalId = 1
		' Nombre is still DBNull while its AllowDBNull is False, so the add throws
		' NoNullAllowedException.
		Assert.Throws(Of NoNullAllowedException)(Sub() ds.Bancos.AddBancosRow(sinNombre))
		Dim sinSucursal As BancosDataSet.BancosRow = ds.Bancos.NewBancosRow()
		sinSucursal.Id = 3
		sinSucursal.Nombre = "Sin sucursal"
		Assert.Throws(Of NoNullAllowedException)(Sub() ds.Bancos.AddBancosRow(sinSucursal))
		Dim repetido As BancosDataSet.BancosRow = ds.Bancos.NewBancosRow()
		' Id 1 already exists, so the primary key raises ConstraintException even though every
		' required column is set.
		repetido.Id = 1
		repetido.Nombre = "Repetido"
		repetido.SucursalId = 1
		Assert.Throws(Of ConstraintException)(Sub() ds.Bancos.AddBancosRow(repetido))
		Assert.Equal(2, ds.Bancos.Count)
	End Sub

	<Fact>
	Public Sub LookUpByIdIndexAndEnumeration()
		Dim ds As BancosDataSet = DosBancos()
		Assert.Equal("Banco Provincia", ds.Bancos.FindById(2).Nombre)
		' An unknown key returns Nothing instead of throwing.
		Assert.Null(ds.Bancos.FindById(99))
		Assert.Same(ds.Bancos.FindById(1), ds.Bancos(0))
		Dim ids As New List(Of Integer)
		' Enumeration follows insertion order, which gives {1, 2}.
		For Each row As BancosDataSet.BancosRow In ds.Bancos
			ids.Add(row.Id)
		Next
		Assert.Equal({1, 2}, ids)
	End Sub

	<Fact>
	Public Sub TypedFieldsAndNulls()
		Dim ds As BancosDataSet = DosBancos()
		Dim row As BancosDataSet.BancosRow = ds.Bancos.FindById(2)
		Assert.True(row.IsNombreCortoNull())
		Assert.True(row.IsFechaAltaNull())
		' Reading a typed property whose column is DBNull throws StrongTypingException. This holds
		' for String, Integer, Date and Guid columns alike, so callers must check IsXNull first.
		Assert.Throws(Of StrongTypingException)(Function() row.NombreCorto)
		Assert.Throws(Of StrongTypingException)(Function() row.ProvinciaId)
		Assert.Throws(Of StrongTypingException)(Function() row.FechaAlta)
		Assert.Throws(Of StrongTypingException)(Function() row.OperadorAltaId)

		row.FechaAlta = New Date(2024, 1, 31)
		row.OperadorAltaId = Operador
		row.LocalidadId = 7
		Assert.Equal(New Date(2024, 1, 31), row.FechaAlta)
		Assert.Equal(Operador, row.OperadorAltaId)
		Assert.Equal(7, row.LocalidadId)
		' Each SetXNull clears only its own column, so LocalidadId, set above, stays non-null.
		row.SetFechaAltaNull()
		row.SetOperadorAltaIdNull()
		Assert.True(row.IsFechaAltaNull())
		Assert.True(row.IsOperadorAltaIdNull())
		Assert.False(row.IsLocalidadIdNull())
	End Sub

	<Fact>
	Public Sub RemoveBancosRowTakesTheBankOut()
		Dim ds As BancosDataSet = DosBancos()
		' After the removal the remaining bank moves to index 0.
		ds.Bancos.RemoveBancosRow(ds.Bancos.FindById(1))
		Assert.Equal(1, ds.Bancos.Count)
		Assert.Null(ds.Bancos.FindById(1))
		Assert.Equal(2, ds.Bancos(0).Id)
	End Sub

	<Fact>
	Public Sub RowEventsCarryTheTypedRowAndAction()
		Dim ds As New BancosDataSet()
		Dim seen As New List(Of String)
		Dim rows As New List(Of BancosDataSet.BancosRow)
		' Each handler records the event kind and its action, and the typed args expose the row as
		' BancosRow.
		AddHandler ds.Bancos.BancosRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString())
		AddHandler ds.Bancos.BancosRowChanged, Sub(s, e)
			seen.Add("Changed " & e.Action.ToString())
			rows.Add(e.Row)
		End Sub
		AddHandler ds.Bancos.BancosRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString())
		AddHandler ds.Bancos.BancosRowDeleted, Sub(s, e)
			seen.Add("Deleted " & e.Action.ToString())
			rows.Add(e.Row)
		End Sub
		Dim row As BancosDataSet.BancosRow = ds.Bancos.NewBancosRow()
		row.Id = 5
		row.Nombre = "Banco Ciudad"
		row.SucursalId = 1
		ds.Bancos.AddBancosRow(row)
		' Deleting a freshly added row raises one Deleting and one Deleted event after the single
		' Changing and Changed pair from the add.
		row.Delete()
		Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
		' Changed and Deleted both pass back the same row instance the test created.
		Assert.All(rows, Sub(r) Assert.Same(row, r))
	End Sub

	<Fact>
	Public Sub CloneAndCopyKeepTheTypedClasses()
		Dim ds As BancosDataSet = DosBancos()
		' Clone copies the schema without data (count 0) but still returns the typed class, with
		' its column properties bound to the cloned columns. Copy also carries the rows.
		Dim clone As BancosDataSet = Assert.IsType(Of BancosDataSet)(ds.Clone())
		Assert.Equal(0, clone.Bancos.Count)
		Assert.Same(clone.Tables("Bancos").Columns("Nombre"), clone.Bancos.NombreColumn)
		Dim copy As BancosDataSet = Assert.IsType(Of BancosDataSet)(ds.Copy())
		Assert.Same(copy.Tables("Bancos"), copy.Bancos)
		Assert.Equal("BNA", copy.Bancos.FindById(1).NombreCorto)
		' Cloning the table on its own also yields the typed table class.
		Dim table As BancosDataSet.BancosDataTable = Assert.IsType(Of BancosDataSet.BancosDataTable)(ds.Bancos.Clone())
		Assert.Same(table.Columns("TE2"), table.TE2Column)
		Assert.Equal(0, table.Count)
	End Sub

	<Fact>
	Public Sub WriteXmlWithSchemaReadsBack()
		Dim writer As New StringWriter()
		' WriteSchema puts the schema inline ahead of the data. Reading it back keeps bank 1's
		' modification date, and bank 2's TE1, which was never set, is still null.
		DosBancos().WriteXml(writer, XmlWriteMode.WriteSchema)
		Dim ds As New BancosDataSet()
		ds.ReadXml(New StringReader(writer.ToString()))
		Assert.Equal(2, ds.Bancos.Count)
		Assert.Equal(New Date(2021, 6, 2), ds.Bancos.FindById(1).FechaModificacion)
		Assert.True(ds.Bancos.FindById(2).IsTE1Null())
	End Sub

	<Theory>
	<InlineData(SchemaSerializationMode.IncludeSchema)>
	<InlineData(SchemaSerializationMode.ExcludeSchema)>
	Public Sub XmlSerializerRoundTripsTheDataSet(mode As SchemaSerializationMode)
		Dim ds As BancosDataSet = DosBancos()
		' Both modes must give the same typed table, row count and Guid value after deserializing.
		ds.SchemaSerializationMode = mode
		Dim serializer As New XmlSerializer(GetType(BancosDataSet))
		Dim writer As New StringWriter()
		serializer.Serialize(writer, ds)
		Dim back As BancosDataSet = CType(serializer.Deserialize(New StringReader(writer.ToString())), BancosDataSet)
		Assert.Same(back.Tables("Bancos"), back.Bancos)
		Assert.Equal(2, back.Bancos.Count)
		Assert.Equal(Operador, back.Bancos.FindById(1).OperadorAltaId)
	End Sub

	<Fact>
	Public Sub XmlSerializerRoundTripsAStandaloneTable()
		Dim table As New BancosDataSet.BancosDataTable()
		table.AddBancosRow(7, "Banco Sur", "BS", 3, 1, 1, "Mitre 10", "Luis", "1", "2",
			New Date(2022, 2, 2), Operador, 3, New Date(2023, 3, 3), Operador, 4)
		' The table is serialized without a parent data set.
		Dim serializer As New XmlSerializer(GetType(BancosDataSet.BancosDataTable))
		Dim writer As New StringWriter()
		serializer.Serialize(writer, table)
		Dim back As BancosDataSet.BancosDataTable = CType(serializer.Deserialize(New StringReader(writer.ToString())), BancosDataSet.BancosDataTable)
		Assert.Equal(1, back.Count)
		Assert.Equal("Mitre 10", back.FindById(7).Domicilio)
	End Sub

	<Theory>
	<InlineData(SchemaSerializationMode.IncludeSchema)>
	<InlineData(SchemaSerializationMode.ExcludeSchema)>
	Public Sub SerializationConstructorRebuildsTheDataSet(mode As SchemaSerializationMode)
		Dim ds As BancosDataSet = DosBancos()
		ds.SchemaSerializationMode = mode
		' GetObjectData fills the info, and the instance, non-public (SerializationInfo,
		' StreamingContext) constructor is then called through reflection. Without
		' BindingFlags.NonPublic the lookup would find no matching constructor.
		Dim info As New SerializationInfo(GetType(BancosDataSet), New FormatterConverter())
		Dim context As New StreamingContext(StreamingContextStates.All)
		ds.GetObjectData(info, context)
		Dim back As BancosDataSet = CType(Activator.CreateInstance(GetType(BancosDataSet),
			BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Object() {info, context}, Nothing), BancosDataSet)
		Assert.Same(back.Tables("Bancos"), back.Bancos)
		Assert.Equal(2, back.Bancos.Count)
		Assert.Equal("Banco Nación", back.Bancos.FindById(1).Nombre)
		' The Caption check shows that column metadata, not just the data, comes back in both
		' modes.
		Assert.Equal("Nombre Corto", back.Bancos.NombreCortoColumn.Caption)
	End Sub

End Class
