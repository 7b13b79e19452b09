' Example: creates a BancosDataSet, adds two banks, finds one by Id and writes the data set as XML.
Module Program

	Sub Main()
		Dim ds As New BancosDataSet()
		ds.Bancos.AddBancosRow(1, "Banco Nación", "BNA", 10, 2, 3, "Rivadavia 325", "Ana Pérez", "4000-1000", "4000-1001",
			New Date(2020, 5, 1), Guid.NewGuid(), 10, Date.Today, Guid.NewGuid(), 10)
		Dim row As BancosDataSet.BancosRow = ds.Bancos.NewBancosRow()
		row.Id = 2
		row.Nombre = "Banco Provincia"
		row.SucursalId = 20
		row.Domicilio = "San Martín 108"
		ds.Bancos.AddBancosRow(row)

		Dim found As BancosDataSet.BancosRow = ds.Bancos.FindById(2)
		Console.WriteLine("Banco {0}: {1}, sucursal {2}, domicilio {3}, nombre corto {4}",
			found.Id, found.Nombre, found.SucursalId, found.Domicilio,
			If(found.IsNombreCortoNull(), "(ninguno)", found.NombreCorto))
		Console.WriteLine()
		ds.WriteXml(Console.Out)
		Console.WriteLine()
	End Sub

End Module
