Imports Xunit

' Usuarios, grupos y sus excepciones de permisos.
Public Class UsuariosTests

    <Fact>
    Public Sub GrupoUsuariosYExcepcionesSeGuardanLeenCambianYBorran()
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' The group is added by its code only. Both users point to it through the Grupo
            ' string, which the later queries and the cleanup filter on.
            db.grupos.AddObject(grupos.Creategrupos("G-PRUEBA"))
            For Each codigo As String In {"U1-PRUEBA", "U2-PRUEBA"}
                Dim usuario As usuarios = usuarios.Createusuarios(codigo)
                usuario.Grupo = "G-PRUEBA"
                db.usuarios.AddObject(usuario)
            Next
            ' The four flags land in Denegar_Eliminaciones, Denegar_Modificaciones,
            ' Denegar_Almacenamientos and Denegar_Visualizacion, in that order. The excgru row
            ' gets the opposite pattern, so the two rows can be told apart.
            Dim exu As excusu = excusu.Createexcusu(201, True, False, True, False)
            exu.Codigo_Usuario = "U1-PRUEBA"
            db.excusu.AddObject(exu)
            Dim exg As excgru = excgru.Createexcgru(202, False, True, False, True)
            exg.Codigo_Grupo = "G-PRUEBA"
            db.excgru.AddObject(exg)
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            ' Ordering by Codigo makes delGrupo(0) the user U1-PRUEBA, whose Nombre is changed
            ' below.
            Dim delGrupo = db.usuarios.Where(Function(u) u.Grupo = "G-PRUEBA").OrderBy(Function(u) u.Codigo).ToList()
            Assert.Equal({"U1-PRUEBA", "U2-PRUEBA"}, delGrupo.Select(Function(u) u.Codigo))
            Dim exu As excusu = db.excusu.Single(Function(e) e.Codigo_Usuario = "U1-PRUEBA")
            Assert.Equal({True, False, True, False}, {exu.Denegar_Eliminaciones, exu.Denegar_Modificaciones, exu.Denegar_Almacenamientos, exu.Denegar_Visualizacion})
            Dim exg As excgru = db.excgru.Single(Function(e) e.Codigo_Grupo = "G-PRUEBA")
            Assert.Equal({False, True, False, True}, {exg.Denegar_Eliminaciones, exg.Denegar_Modificaciones, exg.Denegar_Almacenamientos, exg.Denegar_Visualizacion})
            delGrupo(0).Nombre = "Cambiado"
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Assert.Equal("Cambiado", db.usuarios.Single(Function(u) u.Codigo = "U1-PRUEBA").Nombre)
            ' The users, the group and both exceptions are deleted in one save.
            db.usuarios.Where(Function(u) u.Grupo = "G-PRUEBA").ToList().ForEach(Sub(u) db.usuarios.DeleteObject(u))
            db.grupos.DeleteObject(db.grupos.Single(Function(g) g.Grupo = "G-PRUEBA"))
            db.excusu.DeleteObject(db.excusu.Single(Function(e) e.NLI = 201))
            db.excgru.DeleteObject(db.excgru.Single(Function(e) e.NLI = 202))
            db.SaveChanges()
        End Using
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Assert.False(db.usuarios.Any(Function(u) u.Grupo = "G-PRUEBA"))
            Assert.False(db.grupos.Any(Function(g) g.Grupo = "G-PRUEBA"))
            Assert.False(db.excusu.Any(Function(e) e.NLI = 201) OrElse db.excgru.Any(Function(e) e.NLI = 202))
        End Using
    End Sub

    <Fact>
    Public Sub ClaveRequeridaRechazaNothingSoloSiCambia()
        ' The factory gives the key a value, so the setter below sees a real change to Nothing.
        Dim usuario As usuarios = usuarios.Createusuarios("U-PRUEBA")
        ' Once Codigo holds a value, setting it to Nothing throws ConstraintException.
        Assert.ThrowsAny(Of System.Data.ConstraintException)(Sub() usuario.Codigo = Nothing)
        Dim grupo As grupos = grupos.Creategrupos("G-PRUEBA")
        Assert.ThrowsAny(Of System.Data.ConstraintException)(Sub() grupo.Grupo = Nothing)
        ' Una instancia nueva ya tiene Nothing: el setter de la clave no ve cambio.
        Dim nuevo As New usuarios()
        nuevo.Codigo = Nothing
        Assert.Null(nuevo.Codigo)
    End Sub

    <Fact>
    Public Sub ClaveDeUnaEntidadAdjuntaSoloAdmiteSuPropioValor()
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim usuario As usuarios = usuarios.Createusuarios("U-ADJUNTO")
            ' Attach puts the user in the context as Unchanged, without a query or an insert.
            db.usuarios.Attach(usuario)
            ' Setting the key to the value it already has leaves the state Unchanged.
            usuario.Codigo = "U-ADJUNTO"
            Assert.Equal(System.Data.Entity.EntityState.Unchanged, usuario.EntityState)
            ' Changing the key of a tracked entity to a different value throws
            ' InvalidOperationException. Nothing is saved, so the database is never reached.
            Assert.Throws(Of InvalidOperationException)(Sub() usuario.Codigo = "U-OTRO")
        End Using
    End Sub

End Class
