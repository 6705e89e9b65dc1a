Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization

Public Class ValesDataSetTests

    ''' <summary>
    ''' Every call gives every Guid column a new value, so each row has its own Id. Only nroVale and
    ''' importe change from call to call, so tests can tell rows apart by those two values.
    ''' </summary>
    Private Shared Function AgregarVale(tabla As ValesDataSet.ValesDataTable, nroVale As String, importe As Decimal) As ValesDataSet.ValesRow
        Dim fecha As New Date(2026, 3, 14, 10, 30, 0)
        Return tabla.AddValesRow(Guid.NewGuid(), Guid.NewGuid(), 4, nroVale, fecha, importe, Guid.NewGuid(),
                                 1, 2, "S-9", fecha, "C-9", fecha, 3, Guid.NewGuid(), fecha, 5, Guid.NewGuid(), Guid.NewGuid())
    End Function

    ''' <summary>
    ''' Joins Id|NroVale|Importe|CajaId for each row, in table order, with ";" between rows. Two
    ''' tables give equal strings only when their rows match in content and order, which is what the
    ''' round-trip tests compare.
    ''' </summary>
    Private Shared Function Resumen(tabla As ValesDataSet.ValesDataTable) As String
        Return String.Join(";", tabla.Cast(Of ValesDataSet.ValesRow).Select(Function(v) $"{v.Id}|{v.NroVale}|{v.Importe}|{v.CajaId}"))
    End Function

    <Fact>
    Public Sub J1_GuardaValesYRechazaIdRepetidoONulo()
        Dim ds As New ValesDataSet()
        ' The six Guid columns get six distinct values, so a parameter placed in the wrong Guid
        ' column would make the assertion below fail.
        Dim ids = Enumerable.Range(0, 6).Select(Function(i) Guid.NewGuid()).ToArray()
        Dim f1 As New Date(2026, 1, 2), f2 As New Date(2026, 1, 3), f3 As New Date(2026, 1, 4), f4 As New Date(2026, 1, 5)
        Dim completo = ds.Vales.AddValesRow(ids(0), ids(1), 7, "V-1", f1, 99.5D, ids(2), 11, 12, "S-1", f2, "C-1",
                                            f3, 13, ids(3), f4, 14, ids(4), ids(5))
        Dim leido = ds.Vales(0)
        Assert.Same(completo, leido)
        ' The expected values are in the same order as the AddValesRow parameters, so each
        ' positional argument is checked against the property it should fill.
        Assert.Equal(New Object() {ids(0), ids(1), 7, "V-1", f1, 99.5D, ids(2), 11, 12, "S-1", f2, "C-1", f3, 13, ids(3), f4, 14, ids(4), ids(5)},
                     New Object() {leido.Id, leido.CajaId, leido.MutualId, leido.NroVale, leido.Fecha, leido.Importe, leido.OperadorCajaId,
                                   leido.sTipo, leido.sSuc, leido.sId, leido.sFecha, leido.sComprob, leido.FechaAlta, leido.SucursalAltaId,
                                   leido.OperadorAltaId, leido.FechaModificacion, leido.SucursalModificacionId, leido.OperadorModificacionId,
                                   leido.OperadorAutoriza})

        ' Only Id, NroVale and Importe are set here, which shows that a row can be added while its
        ' other columns stay null.
        Dim nuevo = ds.Vales.NewValesRow()
        nuevo.Id = Guid.NewGuid()
        nuevo.NroVale = "V-2"
        nuevo.Importe = 20D
        ds.Vales.AddValesRow(nuevo)
        Assert.Equal(2, ds.Vales.Count)
        Assert.Equal("V-2", ds.Vales(1).NroVale)
        Assert.Equal(20D, ds.Vales(1).Importe)

        Dim repetido = ds.Vales.NewValesRow()
        ' Reusing the first row's Id breaks the primary key and raises ConstraintException. The
        ' next line shows that a row whose Id was never set is refused with
        ' NoNullAllowedException.
        repetido.Id = ids(0)
        Assert.Throws(Of ConstraintException)(Sub() ds.Vales.AddValesRow(repetido))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Vales.AddValesRow(ds.Vales.NewValesRow()))
        ' Neither failed add leaves a row behind.
        Assert.Equal(2, ds.Vales.Count)
    End Sub

    <Fact>
    Public Sub J2_FindByIdDaElValeONothing()
        Dim ds As New ValesDataSet()
        AgregarVale(ds.Vales, "V-1", 1D)
        Dim buscado = AgregarVale(ds.Vales, "V-2", 2D)
        Assert.Same(buscado, ds.Vales.FindById(buscado.Id))
        ' An unknown key returns Nothing instead of throwing.
        Assert.Null(ds.Vales.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub J3_CamposNulosYSusMarcas()
        Dim ds As New ValesDataSet()
        Dim vale = ds.Vales.NewValesRow()
        vale.Id = Guid.NewGuid()
        ds.Vales.AddValesRow(vale)
        Dim lleno = AgregarVale(ds.Vales, "V-1", 1D)
        ' Each column except Id, which must be set, is checked by name through CallByName. This
        ' depends on the Is{name}Null and Set{name}Null methods following the ColumnName exactly.
        For Each columna As DataColumn In ds.Vales.Columns
            If columna Is ds.Vales.IdColumn Then Continue For
            Dim nombre = columna.ColumnName
            Assert.True(CBool(CallByName(vale, $"Is{nombre}Null", CallType.Method)), nombre)
            ' Reading a null column through its typed property throws StrongTypingException, and
            ' the message names the column in quotes.
            Dim ex = Assert.Throws(Of StrongTypingException)(Sub() CallByName(vale, nombre, CallType.Get))
            Assert.Contains($"'{nombre}'", ex.Message)

            Assert.False(CBool(CallByName(lleno, $"Is{nombre}Null", CallType.Method)), nombre)
            CallByName(lleno, $"Set{nombre}Null", CallType.Method)
            Assert.True(CBool(CallByName(lleno, $"Is{nombre}Null", CallType.Method)), nombre)
            ' After Set...Null, the base DataRow.IsNull agrees with the typed flag for the same
            ' column.
            Assert.True(lleno.IsNull(columna), nombre)
        Next
    End Sub

    <Fact>
    Public Sub J4_QuitaYRecorreLosValesEnOrden()
        Dim ds As New ValesDataSet()
        Dim vales = {AgregarVale(ds.Vales, "V-1", 1D), AgregarVale(ds.Vales, "V-2", 2D), AgregarVale(ds.Vales, "V-3", 3D)}
        Dim quitado = vales(1).Id
        ' Removing the middle row must keep the other two in their original relative order, both
        ' by index and when enumerating.
        ds.Vales.RemoveValesRow(vales(1))
        Assert.Equal(2, ds.Vales.Count)
        Assert.Null(ds.Vales.FindById(quitado))
        Assert.Equal({vales(0), vales(2)}, {ds.Vales(0), ds.Vales(1)})
        Dim recorridos As New List(Of ValesDataSet.ValesRow)
        For Each vale As ValesDataSet.ValesRow In ds.Vales
            recorridos.Add(vale)
        Next
        Assert.Equal({vales(0), vales(2)}, recorridos)
    End Sub

    <Fact>
    Public Sub J5_EventosDeFila()
        Dim ds As New ValesDataSet()
        Dim vistos As New List(Of String)
        ' Each event is logged as name:action:NroVale, so the assertion checks both which events
        ' fire and the order they fire in.
        Dim anotar = Sub(nombre As String, e As ValesDataSet.ValesRowChangeEvent) vistos.Add($"{nombre}:{e.Action}:{e.Row.NroVale}")
        AddHandler ds.Vales.ValesRowChanging, Sub(s, e) anotar("Changing", e)
        AddHandler ds.Vales.ValesRowChanged, Sub(s, e) anotar("Changed", e)
        AddHandler ds.Vales.ValesRowDeleting, Sub(s, e) anotar("Deleting", e)
        ' Only whether Row is Nothing is logged here, because reading column values of a row
        ' already in the Deleted state throws in ADO.NET.
        AddHandler ds.Vales.ValesRowDeleted, Sub(s, e) vistos.Add($"Deleted:{e.Action}:{e.Row Is Nothing}")
        Dim vale = AgregarVale(ds.Vales, "V-1", 1D)
        vale.Delete()
        ' Adding raises Changing then Changed with Add. Delete raises Deleting then Deleted with
        ' Delete, and the event still carries the row.
        Assert.Equal({"Changing:Add:V-1", "Changed:Add:V-1", "Deleting:Delete:V-1", "Deleted:Delete:False"}, vistos)
    End Sub

    <Fact>
    Public Sub J6_CopiasTipadas()
        Dim ds As New ValesDataSet()
        AgregarVale(ds.Vales, "V-1", 1D)
        ' Clone copies the schema but not the data. The copy must still be the typed class, with
        ' its Vales property bound to the same table that Tables("Vales") returns.
        Dim copia = Assert.IsType(Of ValesDataSet)(ds.Clone())
        Assert.IsType(Of ValesDataSet.ValesDataTable)(copia.Vales)
        Assert.Same(copia.Tables("Vales"), copia.Vales)
        Assert.Equal(0, copia.Vales.Count)
        Assert.Equal(ds.Vales.Columns.Cast(Of DataColumn).Select(Function(c) $"{c.ColumnName}:{c.DataType.Name}"),
                     copia.Vales.Columns.Cast(Of DataColumn).Select(Function(c) $"{c.ColumnName}:{c.DataType.Name}"))
        ' Nineteen columns, matching the nineteen AddValesRow parameters, with Id as the only
        ' primary key column.
        Assert.Equal(19, copia.Vales.Columns.Count)
        Assert.Equal({copia.Vales.IdColumn}, copia.Vales.PrimaryKey)
        Assert.Same(copia.Vales.Columns("NroVale"), copia.Vales.NroValeColumn)
        ' Cloning the table by itself must also keep the typed table class.
        Assert.IsType(Of ValesDataSet.ValesDataTable)(ds.Vales.Clone())
    End Sub

    <Fact>
    Public Sub J7_XmlSerializerConYSinEsquema()
        ' The dataset goes through XmlSerializer in both schema modes. With ExcludeSchema the
        ' typed class alone must rebuild the Vales table before the rows can be restored.
        For Each modo In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As New ValesDataSet() With {.SchemaSerializationMode = modo}
            AgregarVale(ds.Vales, "V-1", 1.5D)
            AgregarVale(ds.Vales, "V-2", 2.5D)
            Dim leido = IdaYVueltaXml(ds)
            Assert.Equal(Resumen(ds.Vales), Resumen(leido.Vales))
        Next
        ' A table that belongs to no dataset must also survive the round trip.
        Dim tabla As New ValesDataSet.ValesDataTable()
        AgregarVale(tabla, "V-3", 3.5D)
        Assert.Equal(Resumen(tabla), Resumen(IdaYVueltaXml(tabla)))
    End Sub

    Private Shared Function IdaYVueltaXml(Of T)(valor As T) As T
        Dim serializador As New XmlSerializer(GetType(T))
        Using stream As New MemoryStream()
            serializador.Serialize(stream, valor)
            ' The stream is rewound so that Deserialize reads from the start and not from the end
            ' left by Serialize.
            stream.Position = 0
            Return CType(serializador.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub J8_EsquemaParaContratos()
        ' Exports the XML schemas that XmlSerializer builds for both types, then maps each
        ' top-level element name to its complex type.
        Dim importador As New XmlReflectionImporter()
        Dim esquemas As New XmlSchemas()
        Dim exportador As New XmlSchemaExporter(esquemas)
        exportador.ExportTypeMapping(importador.ImportTypeMapping(GetType(ValesDataSet)))
        exportador.ExportTypeMapping(importador.ImportTypeMapping(GetType(ValesDataSet.ValesDataTable)))
        Dim tipos = esquemas.Cast(Of XmlSchema).SelectMany(Function(e) e.Items.OfType(Of XmlSchemaElement)).
            ToDictionary(Function(e) e.Name, Function(e) CType(e.SchemaType, XmlSchemaComplexType))
        ' The dataset type's sequence starts with an xs:any in the dataset's namespace, and the
        ' table type carries a fixed tableTypeName attribute naming the typed table.
        Dim cualquiera = CType(CType(tipos("ValesDataSet").Particle, XmlSchemaSequence).Items(0), XmlSchemaAny)
        Assert.Equal("http://tempuri.org/ValesDataSet.xsd", cualquiera.Namespace)
        Dim atributo = tipos("ValesDataTable").Attributes.Cast(Of XmlSchemaAttribute).Single(Function(a) a.Name = "tableTypeName")
        Assert.Equal("ValesDataTable", atributo.FixedValue)
    End Sub

    <Fact>
    Public Sub J9_BinaryFormatter()
        ' Without this AppContext switch, System.Data refuses to deserialize a DataSet saved in
        ' the binary remoting format.
        AppContext.SetSwitch("Switch.System.Data.AllowUnsafeSerializationFormatBinary", True)
#Disable Warning SYSLIB0038
        For Each formato In {(SchemaSerializationMode.IncludeSchema, SerializationFormat.Xml),
                             (SchemaSerializationMode.ExcludeSchema, SerializationFormat.Xml),
                             (SchemaSerializationMode.IncludeSchema, SerializationFormat.Binary)}
#Enable Warning SYSLIB0038
            Dim ds As New ValesDataSet() With {.SchemaSerializationMode = formato.Item1, .RemotingFormat = formato.Item2}
            AgregarVale(ds.Vales, "V-1", 1.5D)
            AgregarVale(ds.Vales, "V-2", 2.5D)
            Dim leido = IdaYVueltaBinaria(ds)
            Assert.Equal(Resumen(ds.Vales), Resumen(leido.Vales))
            ' After deserialization, the typed Vales property must point to the same table that
            ' the Tables collection returns.
            Assert.Same(leido.Tables("Vales"), leido.Vales)
        Next
        Dim tabla As New ValesDataSet.ValesDataTable()
        AgregarVale(tabla, "V-3", 3.5D)
        Assert.Equal(Resumen(tabla), Resumen(IdaYVueltaBinaria(tabla)))
    End Sub

#Disable Warning SYSLIB0011
    Private Shared Function IdaYVueltaBinaria(Of T)(valor As T) As T
        Dim formateador As New BinaryFormatter()
        Using stream As New MemoryStream()
            formateador.Serialize(stream, valor)
            stream.Position = 0
            Return CType(formateador.Deserialize(stream), T)
        End Using
    End Function
#Enable Warning SYSLIB0011
End Class
