' Fills a VentasPendientesEntregaDataSet with two sale lines pending delivery, finds one by its Id,
' writes the data set with its schema to FILE and reads FILE back into a new data set.
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- FILE")
            Return 2
        End If
        Dim file = args(0)

        Dim ventas As New VentasPendientesEntregaDataSet()
        Dim table = ventas.VentasPendientesEntrega
        Dim hoy = Date.Today
        table.AddVentasPendientesEntregaRow(Guid.NewGuid(), Guid.NewGuid(), 2, 1, 149.9D, 0, hoy.AddDays(2), Guid.NewGuid(), "CAJA1", hoy, 1, Guid.NewGuid(), hoy, 1, Guid.NewGuid())
        Dim second = table.AddVentasPendientesEntregaRow(Guid.NewGuid(), Guid.NewGuid(), 0, 3, 35.5D, 0, hoy.AddDays(5), Guid.NewGuid(), "CAJA2", hoy, 1, Guid.NewGuid(), hoy, 1, Guid.NewGuid())

        Console.WriteLine("Found by Id " & second.Id & ": " & Describe(table.FindById(second.Id)))

        ventas.WriteXml(file, XmlWriteMode.WriteSchema)
        Dim read As New VentasPendientesEntregaDataSet()
        read.ReadXml(file)
        Console.WriteLine("Read back from " & file & ":")
        For Each row As VentasPendientesEntregaDataSet.VentasPendientesEntregaRow In read.VentasPendientesEntrega
            Console.WriteLine(Describe(row))
        Next
        Return 0
    End Function

    Private Function Describe(row As VentasPendientesEntregaDataSet.VentasPendientesEntregaRow) As String
        Return $"Id {row.Id}, TituloId {row.TituloId}, CantidadPropia {row.CantidadPropia}, CantidadConsig {row.CantidadConsig}, Precio {row.Precio}, PcEntrega {row.PcEntrega}"
    End Function
End Module
