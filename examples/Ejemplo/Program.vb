Imports BBDDServidor

' Ejemplo: Ejemplo <id> <CGR> <DES> [TIP]
' Abre la base de datos con Utilidades.NuevaConexion(), guarda la fila de constantesc que dicen los
' argumentos (la cambia si ya existe) y muestra la tabla.
Module Program
    Sub Main(args As String())
        Dim id As Integer = CInt(args(0))
        Using db As servidorveEntities = Utilidades.NuevaConexion()
            Dim fila As constantesc = db.constantesc.FirstOrDefault(Function(c) c.id = id)
            If fila Is Nothing Then
                fila = constantesc.Createconstantesc(id)
                db.constantesc.AddObject(fila)
            End If
            fila.CGR = args(1)
            fila.DES = args(2)
            fila.TIP = If(args.Length > 3, args(3), Nothing)
            db.SaveChanges()
            For Each c As constantesc In db.constantesc.OrderBy(Function(x) x.id)
                Console.WriteLine("{0}  {1}  {2}  {3}", c.id, c.CGR, c.DES, c.TIP)
            Next
        End Using
    End Sub
End Module
