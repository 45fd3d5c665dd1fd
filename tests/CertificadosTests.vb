Imports Xunit

' Certificados, certificaciones, revocaciones, crl e histórico de encadenamiento.
Public Class CertificadosTests

    ''' <summary>
    ''' These bytes include both ends of the byte range; the round trip must keep every one for the
    ''' equality check below to pass.
    ''' </summary>
    Private ReadOnly claves As Byte() = {0, 1, 2, 127, 128, 255}
    Private ReadOnly lista As Byte() = {48, 130, 1, 10, 2, 0}
    ''' <summary>
    ''' Both dates have whole seconds and no fraction, so the exact comparisons after reading back
    ''' pass as long as the columns keep seconds.
    ''' </summary>
    Private ReadOnly creacion As New Date(2026, 3, 14, 10, 30, 15)
    Private ReadOnly caducidad As New Date(2028, 3, 14, 23, 59, 59)

    <Fact>
    Public Sub CertificadosYSusTablasGuardanBytesYFechas()
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Keys 401 to 404 keep these rows apart from the other tests' ids; the revocation has
            ' a string key and is found below by its CERT_ID.
            Dim cert As certificados = certificados.Createcertificados(401)
            cert.CERT_ID = "CERT-PRUEBA"
            cert.Contenedor_Claves = claves
            cert.Fecha_Creacion = creacion
            cert.Fecha_Caducidad = caducidad
            db.certificados.AddObject(cert)
            Dim rev As revocaciones = revocaciones.Createrevocaciones("R-PRUEBA")
            rev.CERT_ID = "CERT-PRUEBA"
            rev.Fecha_Peticion_Revocacion = creacion
            db.revocaciones.AddObject(rev)
            Dim lcr As crl = crl.Createcrl(402)
            lcr.Contenedor_CRL = lista
            lcr.Fecha_Proxima_Actualizacion = caducidad
            db.crl.AddObject(lcr)
            Dim certificacion As certificaciones = certificaciones.Createcertificaciones(403)
            certificacion.CertID_Firmante = "CERT-PRUEBA"
            certificacion.Fecha_Emision = creacion
            db.certificaciones.AddObject(certificacion)
            Dim eslabon As historicoencadenamiento = historicoencadenamiento.Createhistoricoencadenamiento(404)
            eslabon.Hash = "ab12"
            ' This is the same number as the certificacion id above; the test only checks that the
            ' value reads back.
            eslabon.Numero_Serie_Anterior = 403
            eslabon.Fecha_Archivo = creacion
            db.historicoencadenamiento.AddObject(eslabon)
            ' One SaveChanges inserts all five rows.
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' In a new context, each check compares a value read from the database with the field
            ' it was built from.
            Dim cert As certificados = db.certificados.Single(Function(c) c.NLI = 401)
            ' xUnit compares arrays element by element, so the check passes when the content
            ' matches even though the array read back is a different object.
            Assert.Equal(claves, cert.Contenedor_Claves)
            Assert.Equal(creacion, cert.Fecha_Creacion.Value)
            Assert.Equal(caducidad, cert.Fecha_Caducidad.Value)
            Dim rev As revocaciones = db.revocaciones.Single(Function(r) r.CERT_ID = "CERT-PRUEBA")
            Assert.Equal(creacion, rev.Fecha_Peticion_Revocacion.Value)
            Dim lcr As crl = db.crl.Single(Function(c) c.NLI = 402)
            Assert.Equal(lista, lcr.Contenedor_CRL)
            Assert.Equal(caducidad, lcr.Fecha_Proxima_Actualizacion.Value)
            Dim certificacion As certificaciones = db.certificaciones.Single(Function(c) c.id = 403)
            Assert.Equal(creacion, certificacion.Fecha_Emision.Value)
            Dim eslabon As historicoencadenamiento = db.historicoencadenamiento.Single(Function(h) h.Numero_Serie = 404)
            Assert.Equal(403, eslabon.Numero_Serie_Anterior.Value)
            Assert.Equal(creacion, eslabon.Fecha_Archivo.Value)
            ' All five deletions go in one SaveChanges, which leaves the tables as they were for
            ' the next run.
            db.certificados.DeleteObject(cert)
            db.revocaciones.DeleteObject(rev)
            db.crl.DeleteObject(lcr)
            db.certificaciones.DeleteObject(certificacion)
            db.historicoencadenamiento.DeleteObject(eslabon)
            db.SaveChanges()
        End Using
    End Sub

End Class
