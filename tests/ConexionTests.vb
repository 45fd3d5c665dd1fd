Imports Xunit

' Abrir la base de datos del servidor.
Public Class ConexionTests

    <Fact>
    Public Sub NuevaConexionAbreLaBaseYLeeLoEscrito()
        ' Row 101 gets CGR and DES. Row 102 comes from the factory alone, which shows that a
        ' column left unset reads back as null.
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim fila As constantesc = constantesc.Createconstantesc(101)
            fila.CGR = "PRUEBA"
            fila.DES = "Constante de prueba"
            db.constantesc.AddObject(fila)
            db.constantesc.AddObject(constantesc.Createconstantesc(102))
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Ordering by id makes filas(0) the row 101 and filas(1) the row 102.
            Dim filas = db.constantesc.Where(Function(c) c.id = 101 Or c.id = 102).OrderBy(Function(c) c.id).ToList()
            Assert.Equal(2, filas.Count)
            Assert.Equal("PRUEBA", filas(0).CGR)
            Assert.Equal("Constante de prueba", filas(0).DES)
            ' Row 102 never had CGR set, so it reads back as null.
            Assert.Null(filas(1).CGR)
            filas.ForEach(Sub(f) db.constantesc.DeleteObject(f))
            db.SaveChanges()
        End Using
    End Sub

    <Fact>
    Public Sub ConectarFallaTrasLosReintentosConSuMensaje()
        ' Port 1 is passed to Conectar below instead of the configured port, so no connection is
        ' expected.
        Dim bd As tsl5.Datos.BBDD = Utilidades.ObtieneCBD(False, "127.0.0.1")
        Dim reloj As Stopwatch = Stopwatch.StartNew()
        ' The last argument is 500. The test requires the call to take at least 500 ms before it
        ' throws, and the message to begin with the server, port and user.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() Utilidades.Conectar(bd.Servidor, bd.DataBase, 1, bd.Usuario, bd.Password, 500))
        Assert.True(reloj.ElapsedMilliseconds >= 500)
        Assert.StartsWith("Error conectando a 127.0.0.1 puerto 1 usuario VE ", ex.Message)
        ' The cause of the failure must be kept as the inner exception.
        Assert.NotNull(ex.InnerException)
    End Sub

    <Fact>
    Public Sub ObtieneCBDDaLosAjustesDeDesarrolloOLocales()
        ' True gives the development settings. False with a server name gives that server with the
        ' same port and password, as the checks below show.
        Dim desarrollo As tsl5.Datos.BBDD = Utilidades.ObtieneCBD(True)
        Assert.Equal("192.168.100.101", desarrollo.Servidor)
        Assert.Equal(13306, desarrollo.Puerto)
        Assert.Equal("servidorve", desarrollo.DataBase)
        Assert.Equal("VE", desarrollo.Usuario)
        Assert.Equal(tsl5.Enumeraciones.TipoBD.Mysql, desarrollo.Tipo)
        Dim local As tsl5.Datos.BBDD = Utilidades.ObtieneCBD(False, "127.0.0.1")
        Assert.Equal("127.0.0.1", local.Servidor)
        Assert.Equal(13306, local.Puerto)
        Assert.Equal(desarrollo.Password, local.Password)
    End Sub

End Class
