Imports telmevik.Data

Module Program
    Sub Main()
        Dim ds As New TempLibroIvaDataSet()
        ' The arguments fill the table's 17 columns in order, starting with Iva_Id, the primary
        ' key, so reusing an Iva_Id here would throw a ConstraintException.
        ds.TempLibroIva.AddTempLibroIvaRow(1D, 1, 1, "FA", "A", 1, #3/1/2026#, #3/2/2026#, "Compra de insumos", "30-70809010-4", 1000.0F, 0.0F, 210.0F, 0.0F, 0.0F, 1210.0F, 0)
        ds.TempLibroIva.AddTempLibroIvaRow(2D, 2, 1, "FB", "B", 2, #3/5/2026#, #3/5/2026#, "Venta mostrador", "20-12345678-6", 500.0F, 50.0F, 0.0F, 52.5F, 0.0F, 602.5F, 1)

        ' FindByIva_Id looks rows up by primary key and returns Nothing for an unknown id, so
        ' reading .Cpto relies on the row with Iva_Id 2 having been added above.
        Console.WriteLine("Found: " & ds.TempLibroIva.FindByIva_Id(2D).Cpto)
        For Each row As TempLibroIvaDataSet.TempLibroIvaRow In ds.TempLibroIva
            Console.WriteLine(row.Iva_Id & vbTab & row.Cpto & vbTab & row.ITotal)
        Next
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
