''' <summary>
''' Builds a typed vale data set in memory and adds two rows. The first row is added through the
''' positional AddValesRow overload. The second comes from NewValesRow with only Id, NroVale and
''' Importe set. The first row is then found again by its Id and printed. The set is written with
''' its schema to a memory stream, the stream is rewound, and it is read into a fresh set whose row
''' count is printed.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New ValesDataSet()
        Dim buscado As Guid = Guid.NewGuid()
        ds.Vales.AddValesRow(buscado, Guid.NewGuid(), 3, "V-0001", Date.Today, 1250.5D, Guid.NewGuid(),
                             1, 2, "S-1", Date.Today, "C-1", Date.Now, 2, Guid.NewGuid(),
                             Date.Now, 2, Guid.NewGuid(), Guid.NewGuid())
        Dim vale As ValesDataSet.ValesRow = ds.Vales.NewValesRow()
        vale.Id = Guid.NewGuid()
        vale.NroVale = "V-0002"
        vale.Importe = 80D
        ds.Vales.AddValesRow(vale)

        Dim hallado As ValesDataSet.ValesRow = ds.Vales.FindById(buscado)
        Console.WriteLine("Vale {0}: importe {1}", hallado.NroVale, hallado.Importe)

        Using stream As New IO.MemoryStream()
            ds.WriteXml(stream, XmlWriteMode.WriteSchema)
            stream.Position = 0
            Dim leido As New ValesDataSet()
            leido.ReadXml(stream)
            Console.WriteLine("Vales leidos: {0}", leido.Vales.Count)
        End Using
    End Sub
End Module
