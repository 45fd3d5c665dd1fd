Imports Xunit

' Constantes y catálogos.
Public Class CatalogosTests

    <Fact>
    Public Sub ConstanteslYEntidadesSeGuardanConsultanCambianYBorran()
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Two rows with NLI 301 and 302 share the CGR marker that the later queries and the
            ' cleanup filter on.
            For Each nli As Integer In {301, 302}
                Dim c As constantesl = constantesl.Createconstantesl(nli)
                c.CGR = "CGR-PRUEBA"
                ' In VB the / operator always divides as floating point, so VAN gets 301 / 2 =
                ' 150.5 and 302 / 2 = 151.0, the values checked after reading back.
                c.VAN = nli / 2
                db.constantesl.AddObject(c)
            Next
            Dim e As entidades = entidades.Createentidades("E-PRUEBA")
            e.NIF = "12345678Z"
            e.Nombre = "Entidad"
            db.entidades.AddObject(e)
            db.SaveChanges()
        End Using
        ' A new context for each step means the reads show what SaveChanges put in the database,
        ' not objects still held by the first context.
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Ordering by NLI makes filas(0) the row 301, which is the row whose DES is changed
            ' below.
            Dim filas = db.constantesl.Where(Function(c) c.CGR = "CGR-PRUEBA").OrderBy(Function(c) c.NLI).ToList()
            Assert.Equal({150.5, 151.0}, filas.Select(Function(c) c.VAN.Value))
            filas(0).DES = "Cambiada"
            ' Single throws when no row or more than one row has this NIF, so a row left over from
            ' an earlier run makes the test fail here.
            Dim e As entidades = db.entidades.Single(Function(x) x.NIF = "12345678Z")
            Assert.Equal("E-PRUEBA", e.Codigo)
            e.Nombre = "Entidad cambiada"
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Assert.Equal("Cambiada", db.constantesl.Single(Function(c) c.NLI = 301).DES)
            Assert.Equal("Entidad cambiada", db.entidades.Single(Function(x) x.Codigo = "E-PRUEBA").Nombre)
            ' ToList fetches the rows before any of them is marked for deletion.
            db.constantesl.Where(Function(c) c.CGR = "CGR-PRUEBA").ToList().ForEach(Sub(c) db.constantesl.DeleteObject(c))
            db.entidades.DeleteObject(db.entidades.Single(Function(x) x.Codigo = "E-PRUEBA"))
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' A fourth context checks the deletions against the database.
            Assert.False(db.constantesl.Any(Function(c) c.CGR = "CGR-PRUEBA"))
            Assert.False(db.entidades.Any(Function(x) x.NIF = "12345678Z"))
        End Using
    End Sub

End Class
