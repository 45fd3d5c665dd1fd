Imports Xunit

' Las tablas obsoletas siguen legibles y escribibles.
Public Class ObsoletasTests

    <Fact>
    Public Sub EmailConAdjuntosSeGuardaYSeRecorre()
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' The email gets id 601 and its attachments 611 and 612. The attachments are added
            ' through the email's collection, so one AddObject saves all three.
            Dim email As emails_obsoleto = emails_obsoleto.Createemails_obsoleto(601)
            email.Asunto = "Asunto de prueba"
            email.SSL = True
            For Each id As Integer In {611, 612}
                Dim adjunto As ficherosadjuntosemails_obsoleto = ficherosadjuntosemails_obsoleto.Createficherosadjuntosemails_obsoleto(id)
                adjunto.NombreFichero = "adjunto" & id
                ' The first byte is id Mod 256, so each attachment's content differs: 611 gives 99
                ' and 612 gives 100.
                adjunto.Fichero = {CByte(id Mod 256), 0, 255}
                email.ficherosadjuntosemails_obsoleto.Add(adjunto)
            Next
            db.emails_obsoleto.AddObject(email)
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim email As emails_obsoleto = db.emails_obsoleto.Single(Function(e) e.idemail = 601)
            ' The collection is loaded explicitly before it is read.
            email.ficherosadjuntosemails_obsoleto.Load()
            Assert.Equal({611, 612}, email.ficherosadjuntosemails_obsoleto.Select(Function(a) a.idficherosadjunto).OrderBy(Function(i) i))
            ' Arrays are compared by content, so the expected array is rebuilt with the same
            ' expression used when writing.
            Assert.Equal(New Byte() {CByte(612 Mod 256), 0, 255}, email.ficherosadjuntosemails_obsoleto.Single(Function(a) a.idficherosadjunto = 612).Fichero)
            ' SSL is nullable, so Value is read; it throws if the column came back null.
            Assert.True(email.SSL.Value)
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim adjunto As ficherosadjuntosemails_obsoleto = db.ficherosadjuntosemails_obsoleto.Single(Function(a) a.idficherosadjunto = 611)
            ' idEmail was filled from the email's key when the attachment was saved through the
            ' collection.
            Assert.Equal(601, adjunto.idEmail.Value)
            adjunto.emails_obsoletoReference.Load()
            Assert.Equal("Asunto de prueba", adjunto.emails_obsoleto.Asunto)
            Dim email As emails_obsoleto = adjunto.emails_obsoleto
            email.ficherosadjuntosemails_obsoleto.Load()
            ' ToList copies the attachments first, since each DeleteObject takes one out of the
            ' collection being walked.
            For Each a As ficherosadjuntosemails_obsoleto In email.ficherosadjuntosemails_obsoleto.ToList()
                db.ficherosadjuntosemails_obsoleto.DeleteObject(a)
            Next
            ' The email is deleted in the same save as its attachments, so no attachment is left
            ' with an idEmail that points to nothing.
            db.emails_obsoleto.DeleteObject(email)
            db.SaveChanges()
            Assert.False(db.emails_obsoleto.Any(Function(e) e.idemail = 601))
        End Using
    End Sub

    <Fact>
    Public Sub CadaTablaObsoletaSeEscribeLeeYBorra()
        ' One fixed date with whole seconds, written to cambio and compared exactly after reading
        ' back.
        Dim fecha As New Date(2026, 2, 3, 4, 5, 6)
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Ids 621 to 630 give one row per table. Two tables have string keys, "B-PRUEBA" and
            ' "I-PRUEBA", in the places of 624 and 627. The True here is read back as Comunicado.
            Dim cambio As cambioestados_obsoleto = cambioestados_obsoleto.Createcambioestados_obsoleto(621, True)
            cambio.Fecha_Peticion = fecha
            db.cambioestados_obsoleto.AddObject(cambio)
            db.documentosaimprimir_obsoleto.AddObject(documentosaimprimir_obsoleto.Createdocumentosaimprimir_obsoleto(622))
            ' The two flags go to UltimoEnvioComunicadoAHP and VisadoUrgente, in that order, as
            ' the check below shows.
            Dim reservado As documentosreservados_obsoleto = documentosreservados_obsoleto.Createdocumentosreservados_obsoleto(623, False, True)
            reservado.Pago_Anticipado_1 = 12.5
            db.documentosreservados_obsoleto.AddObject(reservado)
            db.entidadesreconocidas_obsoleto.AddObject(entidadesreconocidas_obsoleto.Createentidadesreconocidas_obsoleto("B-PRUEBA"))
            db.ficherosautorizados_obsoleto.AddObject(ficherosautorizados_obsoleto.Createficherosautorizados_obsoleto(625))
            db.firmantesficherosrecibidos_obsoleto.AddObject(firmantesficherosrecibidos_obsoleto.Createfirmantesficherosrecibidos_obsoleto(626, True))
            db.instalaciones_obsoleto.AddObject(instalaciones_obsoleto.Createinstalaciones_obsoleto("I-PRUEBA", True))
            db.organismosasociados_obsoleto.AddObject(organismosasociados_obsoleto.Createorganismosasociados_obsoleto(628, "Organismo"))
            Dim suceso As sucesos_obsoleto = sucesos_obsoleto.Createsucesos_obsoleto(629)
            suceso.Mensaje = "Mensaje de prueba"
            db.sucesos_obsoleto.AddObject(suceso)
            ' The 7 is stored in Trabajo and checked after reading back.
            db.trabajosreservados_obsoleto.AddObject(trabajosreservados_obsoleto.Createtrabajosreservados_obsoleto(630, 7))
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim cambio As cambioestados_obsoleto = db.cambioestados_obsoleto.Single(Function(x) x.id = 621)
            Assert.True(cambio.Comunicado)
            Assert.Equal(fecha, cambio.Fecha_Peticion.Value)
            Dim reservado As documentosreservados_obsoleto = db.documentosreservados_obsoleto.Single(Function(x) x.NLI = 623)
            ' Both flags are compared together as one array, so swapping the two columns would
            ' make the check fail.
            Assert.Equal({False, True}, {reservado.UltimoEnvioComunicadoAHP, reservado.VisadoUrgente})
            Assert.Equal(12.5, reservado.Pago_Anticipado_1.Value)
            Dim firmante As firmantesficherosrecibidos_obsoleto = db.firmantesficherosrecibidos_obsoleto.Single(Function(x) x.NLI = 626)
            Assert.True(firmante.Ha_Firmado)
            Dim instalacion As instalaciones_obsoleto = db.instalaciones_obsoleto.Single(Function(x) x.Numero_Instalacion = "I-PRUEBA")
            Assert.True(instalacion.Activada)
            Dim organismo As organismosasociados_obsoleto = db.organismosasociados_obsoleto.Single(Function(x) x.id = 628)
            Assert.Equal("Organismo", organismo.Nombre)
            Dim suceso As sucesos_obsoleto = db.sucesos_obsoleto.Single(Function(x) x.NLI = 629)
            Assert.Equal("Mensaje de prueba", suceso.Mensaje)
            Dim trabajo As trabajosreservados_obsoleto = db.trabajosreservados_obsoleto.Single(Function(x) x.NLI = 630)
            Assert.Equal(7, trabajo.Trabajo)
            ' Rows of ten different types go in one list of Object, because the context's
            ' DeleteObject accepts any attached entity and one loop can then delete them all.
            Dim filas As New List(Of Object) From {cambio, reservado, firmante, instalacion, organismo, suceso, trabajo,
                db.documentosaimprimir_obsoleto.Single(Function(x) x.iddocumento = 622),
                db.entidadesreconocidas_obsoleto.Single(Function(x) x.CIF = "B-PRUEBA"),
                db.ficherosautorizados_obsoleto.Single(Function(x) x.id = 625)}
            ' Each row was fetched by this context, so each one is attached and can be marked for
            ' deletion.
            filas.ForEach(Sub(f) db.DeleteObject(f))
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' OrElse turns the check into one condition: the test fails if any of these three
            ' tables still holds its row.
            Assert.False(db.cambioestados_obsoleto.Any(Function(x) x.id = 621) OrElse db.trabajosreservados_obsoleto.Any(Function(x) x.NLI = 630) OrElse db.instalaciones_obsoleto.Any(Function(x) x.Numero_Instalacion = "I-PRUEBA"))
        End Using
    End Sub

    <Fact>
    Public Sub OrganismoSinNombreSeRechaza()
        ' The organismo's name is required, so the factory throws on Nothing without touching any
        ' database.
        Assert.ThrowsAny(Of System.Data.ConstraintException)(Function() organismosasociados_obsoleto.Createorganismosasociados_obsoleto(1, Nothing))
    End Sub

End Class
