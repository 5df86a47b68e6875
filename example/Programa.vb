' Shows the sign-in dialog as a calling program would and prints what it hands back.
Module Programa
    Sub Main(ByVal args As String())
        Dim nombre As String = If(args.Length > 0, args(0), "KitchenTools")
        Dim dialogo As New frmPresentacionNube(nombre)
        Dim resultado = dialogo.ShowDialog()
        Console.WriteLine("DialogResult: " & resultado.ToString())
        Console.WriteLine("idCliente: " & dialogo.idCliente)
        Console.WriteLine("conexion: " & dialogo.conexion)
    End Sub
End Module
