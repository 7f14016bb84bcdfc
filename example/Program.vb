Imports telmevik.Data

Module Program
    Sub Main()
        Dim movimientos As New MutualesMovimientosDataSet()
        Dim table = movimientos.MutualesMovimientos
        Dim fecha As New Date(2026, 12, 1)
        ' This overload builds the row from ten positional values, adds it to the table and
        ' returns it, so the ID set here can be looked up further down. The order is ID, MutualId,
        ' CajaMovimientoId, Importe, then the optional dates and ids.
        Dim primero = table.AddMutualesMovimientosRow(Guid.NewGuid(), 1, Guid.NewGuid(), 1250.5D, Guid.NewGuid(),
            fecha, fecha, Guid.NewGuid(), fecha, Guid.NewGuid())

        ' NewMutualesMovimientosRow creates a detached row that joins the table only at the add
        ' call. The optional columns left unassigned stay null.
        Dim segundo = table.NewMutualesMovimientosRow()
        segundo.ID = Guid.NewGuid()
        segundo.MutualId = 2
        segundo.CajaMovimientoId = Guid.NewGuid()
        segundo.Importe = -300D
        table.AddMutualesMovimientosRow(segundo)

        Dim encontrado = table.FindByID(primero.ID)
        ' Output goes to standard error so that standard output carries only the XML written next.
        Console.Error.WriteLine("Found mutual " & encontrado.MutualId & ", amount " & encontrado.Importe)
        movimientos.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
