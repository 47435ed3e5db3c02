Imports telmevik.Data

' Adds two bultos, finds the second by its Id and prints it ("-" for an empty field), then writes the data set as XML.
Module Program
    Sub Main()
        Dim ds As New ProveedoresBultosDataSet()
        Dim bultos = ds.ProveedoresBultos
        ' The positional overload takes all 13 values in column order: Id, ProveedorId, Fecha,
        ' TransporteId, Cantidad, Estado, Peso, OperadorAltaId, SucursalAltaId, FechaAlta,
        ' FechaModificacion, OperadorModificacionId, SucursalModificacionId.
        bultos.AddProveedoresBultosRow(Guid.NewGuid(), Guid.NewGuid(), #2026-12-14 08:30#, Guid.NewGuid(), 4, 1, 18.5F,
                                       Guid.NewGuid(), 1, #2026-12-14 09:00#, #2026-12-15 10:15#, Guid.NewGuid(), 2)
        ' NewProveedoresBultosRow gives a detached row with the table's columns; only Id,
        ' ProveedorId and Cantidad are set, so the other ten stay null. Id must be unique and
        ' ProveedorId non-null, or the add throws.
        Dim bulto = bultos.NewProveedoresBultosRow()
        bulto.Id = Guid.NewGuid()
        bulto.ProveedorId = Guid.NewGuid()
        bulto.Cantidad = 2
        bultos.AddProveedoresBultosRow(bulto)

        ' FindById looks the row up by its Id key and returns Nothing for an unknown key; here it
        ' returns the row just added.
        Dim found = bultos.FindById(bulto.Id)
        Console.WriteLine("Id: " & found.Id.ToString())
        Console.WriteLine("ProveedorId: " & found.ProveedorId.ToString())
        ' Typed getters throw on a null column, so each nullable field is tested first. For this
        ' row every field but Cantidad prints "-", and "s" would print a date such as
        ' 2026-12-14T08:30:00.
        Console.WriteLine("Fecha: " & If(found.IsFechaNull(), "-", found.Fecha.ToString("s")))
        Console.WriteLine("TransporteId: " & If(found.IsTransporteIdNull(), "-", found.TransporteId.ToString()))
        Console.WriteLine("Cantidad: " & If(found.IsCantidadNull(), "-", found.Cantidad.ToString()))
        Console.WriteLine("Estado: " & If(found.IsEstadoNull(), "-", found.Estado.ToString()))
        Console.WriteLine("Peso: " & If(found.IsPesoNull(), "-", found.Peso.ToString()))
        Console.WriteLine("OperadorAltaId: " & If(found.IsOperadorAltaIdNull(), "-", found.OperadorAltaId.ToString()))
        Console.WriteLine("SucursalAltaId: " & If(found.IsSucursalAltaIdNull(), "-", found.SucursalAltaId.ToString()))
        Console.WriteLine("FechaAlta: " & If(found.IsFechaAltaNull(), "-", found.FechaAlta.ToString("s")))
        Console.WriteLine("FechaModificacion: " & If(found.IsFechaModificacionNull(), "-", found.FechaModificacion.ToString("s")))
        Console.WriteLine("OperadorModificacionId: " & If(found.IsOperadorModificacionIdNull(), "-", found.OperadorModificacionId.ToString()))
        Console.WriteLine("SucursalModificacionId: " & If(found.IsSucursalModificacionIdNull(), "-", found.SucursalModificacionId.ToString()))
        Console.WriteLine()
        ' Writes the rows without the schema; null columns get no element.
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
