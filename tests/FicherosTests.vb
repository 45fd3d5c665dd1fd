Imports Xunit

' Ficheros con su tipo y sus facturas, documentación adjunta y ficheros firmados.
Public Class FicherosTests

    ''' <summary>
    ''' Arbitrary bytes, including 0 and 255, written to a binary column and compared after the
    ''' round trip.
    ''' </summary>
    Private ReadOnly contenido As Byte() = {37, 80, 68, 70, 0, 255}

    <Fact>
    Public Sub FicheroConTipoYFacturasSeGuardaComoUnGrafo()
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim fichero As ficheros = ficheros.Createficheros(501)
            fichero.Fichero = contenido
            ' The type and both facturas hang off the fichero's navigation properties, so the
            ' single AddObject below adds the whole graph.
            fichero.enumeraciones = enumeraciones.Createenumeraciones(511, "PDF", False)
            For Each id As Integer In {521, 522}
                ' Each factura gets id 521 or 522 and a number of "F-" followed by that id. The
                ' other arguments fill required columns.
                fichero.facturas.Add(facturas.Createfacturas(id, "F-" & id, "A", New Date(2026, 5, 1), "12345678Z", "<factura/>", 0))
            Next
            db.ficheros.AddObject(fichero)
            ' On save, each factura's idFichero and the fichero's idTipo are filled from the
            ' related keys; the next block checks both.
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Include brings the type and the facturas in with the fichero, so they can be read
            ' without separate Load calls.
            Dim fichero As ficheros = db.ficheros.Include("enumeraciones").Include("facturas").Single(Function(f) f.idFichero = 501)
            Assert.Equal(contenido, fichero.Fichero)
            Assert.Equal(511, fichero.idTipo.Value)
            Assert.Equal("PDF", fichero.enumeraciones.descripcion)
            ' Ordering the ids makes the check independent of the order in which the facturas come
            ' back.
            Assert.Equal({521, 522}, fichero.facturas.Select(Function(f) f.idFacturas).OrderBy(Function(i) i))
            Assert.All(fichero.facturas, Sub(f) Assert.Equal(501, f.idFichero))
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' This block walks the graph from the other end: the factura first, then its fichero
            ' through an explicit Load of the reference.
            Dim factura As facturas = db.facturas.Single(Function(f) f.idFacturas = 522)
            factura.ficherosReference.Load()
            Assert.Equal(contenido, factura.ficheros.Fichero)
            Dim fichero As ficheros = factura.ficheros
            fichero.facturas.Load()
            fichero.enumeracionesReference.Load()
            Dim tipo As enumeraciones = fichero.enumeraciones
            ' ToList copies the collection first, because each DeleteObject takes a factura out of
            ' fichero.facturas while the loop runs.
            For Each f As facturas In fichero.facturas.ToList()
                db.facturas.DeleteObject(f)
            Next
            db.ficheros.DeleteObject(fichero)
            ' The facturas, the fichero and its type are all deleted in the same save, so nothing
            ' from this test is left behind.
            db.enumeraciones.DeleteObject(tipo)
            db.SaveChanges()
            Assert.False(db.ficheros.Any(Function(f) f.idFichero = 501))
        End Using
    End Sub

    <Fact>
    Public Sub DocumentacionYFicherosFirmadosSeGuardanConsultanCambianYBorran()
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim doc As documentacionadjunta = documentacionadjunta.Createdocumentacionadjunta(531)
            doc.Codigo = "DOC-PRUEBA"
            ' A string of 1000 characters, checked by length after reading back, shows the column
            ' keeps the text whole.
            doc.Fichero = New String("x"c, 1000)
            db.documentacionadjunta.AddObject(doc)
            Dim firmado As ficherosfirmadoscoas = ficherosfirmadoscoas.Createficherosfirmadoscoas(532)
            firmado.Numero_Expediente = "EXP-PRUEBA"
            ' This value is compared exactly in the next block, so the column must keep the time
            ' of day.
            firmado.Fecha_Visado = New Date(2026, 6, 2, 9, 0, 0)
            db.ficherosfirmadoscoas.AddObject(firmado)
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Here the rows are found by code and by expediente; the third block finds them by
            ' key.
            Dim doc As documentacionadjunta = db.documentacionadjunta.Single(Function(d) d.Codigo = "DOC-PRUEBA")
            Assert.Equal(1000, doc.Fichero.Length)
            doc.Fichero = "cambiado"
            Dim firmado As ficherosfirmadoscoas = db.ficherosfirmadoscoas.Single(Function(f) f.Numero_Expediente = "EXP-PRUEBA")
            Assert.Equal(New Date(2026, 6, 2, 9, 0, 0), firmado.Fecha_Visado.Value)
            ' Entities fetched in this context are tracked, so SaveChanges writes the changes
            ' without any call to mark them modified.
            firmado.Fecha_Anulacion = New Date(2026, 7, 1)
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim doc As documentacionadjunta = db.documentacionadjunta.Single(Function(d) d.idDocumentacionAdjunta = 531)
            Assert.Equal("cambiado", doc.Fichero)
            Dim firmado As ficherosfirmadoscoas = db.ficherosfirmadoscoas.Single(Function(f) f.NLI = 532)
            Assert.Equal(New Date(2026, 7, 1), firmado.Fecha_Anulacion.Value)
            db.documentacionadjunta.DeleteObject(doc)
            db.ficherosfirmadoscoas.DeleteObject(firmado)
            db.SaveChanges()
            Assert.False(db.documentacionadjunta.Any(Function(d) d.idDocumentacionAdjunta = 531))
            Assert.False(db.ficherosfirmadoscoas.Any(Function(f) f.NLI = 532))
        End Using
    End Sub

    <Fact>
    Public Sub FactoriasRechazanNothingEnColumnasRequeridas()
        ' No context is opened: the factories themselves throw when a required column gets
        ' Nothing.
        Assert.ThrowsAny(Of System.Data.ConstraintException)(Function() facturas.Createfacturas(1, "F-1", "A", Date.Today, Nothing, "<factura/>", 1))
        Assert.ThrowsAny(Of System.Data.ConstraintException)(Function() enumeraciones.Createenumeraciones(1, Nothing, False))
    End Sub

End Class
