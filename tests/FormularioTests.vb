' Drives the real frmPresentacionNube through its controls. Application.StartupPath is this
' folder when the runner starts with -noappdomain, so the tests write and remove key.wlx here.
<Collection("key.wlx")>
Public Class FormularioTests
    Implements IDisposable

    ''' <summary>
    ''' Each test writes the database path here as the whole content of key.wlx; the successful
    ''' login test later finds that same path as the Data Source of the returned connection.
    ''' </summary>
    Private ReadOnly clave As String = IO.Path.Combine(Application.StartupPath, "key.wlx")
    ''' <summary>
    ''' GetTempFileName creates an empty file, so this path exists and the OleDbConnection.Open
    ''' check that the Data Source names an existing file passes.
    ''' </summary>
    Private ReadOnly baseDatos As String = IO.Path.GetTempFileName()

    Public Sub New()
        ' A new instance is built for every test, so each test starts with no key.wlx unless it
        ' writes one itself.
        If IO.File.Exists(clave) Then IO.File.Delete(clave)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Both files are removed even when a test fails, so nothing carries over into the next
        ' test.
        If IO.File.Exists(clave) Then IO.File.Delete(clave)
        IO.File.Delete(baseDatos)
    End Sub

    Private Shared Function Control(Of T As Control)(ByVal f As Form, ByVal nombre As String) As T
        ' Find with True searches nested panels too; when no control has the name, the (0) index
        ' throws and the test fails.
        Return CType(f.Controls.Find(nombre, True)(0), T)
    End Function

    Private Shared Function Abrir(ByVal nombre As String) As frmPresentacionNube
        Dim f As New frmPresentacionNube(nombre)
        f.Show()
        ' Show is modeless, so DoEvents lets the form process its pending messages before the test
        ' reads or clicks its controls.
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Entrar(ByVal f As Form, ByVal email As String, ByVal password As String)
        Control(Of TextBox)(f, "txtEMail").Text = email
        Control(Of TextBox)(f, "txtPassword").Text = password
        Control(Of Button)(f, "cmdLogin").PerformClick()
    End Sub

    <Theory>
    <InlineData("SA.Talteto", "ALDETRO Bending Form")>
    <InlineData("SA.seAserrado", "ALDETRO")>
    <InlineData("MiPrograma", "MiPrograma")>
    Public Sub AbrirMuestraElEncabezadoDelPrograma(ByVal nombre As String, ByVal encabezado As String)
        Using f = Abrir(nombre)
            Assert.Equal(encabezado, Control(Of Label)(f, "Label14").Text)
            Assert.True(Control(Of Panel)(f, "frPanel0").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EntrarConClaveDevuelveOkClienteYConexion()
        IO.File.WriteAllText(clave, baseDatos)
        Using f As New frmPresentacionNube("SA.Talteto")
            ' ShowDialog blocks this thread, so the login is queued from Shown and runs inside the
            ' modal loop; ShowDialog returns once the form sets its DialogResult.
            AddHandler f.Shown, Sub() f.BeginInvoke(New Action(Sub() Entrar(f, "ana@x.es", "secreta")))
            Assert.Equal(DialogResult.OK, f.ShowDialog())
            Assert.Equal(1L, f.idCliente)
            ' The connection string is parsed rather than compared as text, so key order and
            ' spacing do not matter.
            Dim cadena As New Data.Common.DbConnectionStringBuilder() With {.ConnectionString = f.conexion}
            Assert.Equal("Microsoft.Ace.OLEDB.12.0", cadena("Provider"))
            Assert.Equal(baseDatos, cadena("Data Source"))
            Assert.Equal("SA.Talteto", cadena("Initial Catalog"))
            Assert.Equal("ana@x.es", cadena("User Id"))
            Assert.Equal("secreta", cadena("Password"))
        End Using
    End Sub

    <Fact>
    Public Sub EntrarConUnCampoVacioSigueEnElPanelDeAcceso()
        IO.File.WriteAllText(clave, baseDatos)
        Using f = Abrir("SA.Talteto")
            Entrar(f, "ana@x.es", "")
            Assert.True(Control(Of Panel)(f, "frPanel0").Visible)
            Assert.False(Control(Of Panel)(f, "frError").Visible)
            Assert.Equal(DialogResult.None, f.DialogResult)
            Assert.Equal(-1L, f.idCliente)
        End Using
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub EntrarSinBaseDeDatosMuestraElPanelDeError(ByVal conClave As Boolean)
        ' With False there is no key file at all; with True the key names a file that does not
        ' exist. Both cases must end on the error panel.
        If conClave Then IO.File.WriteAllText(clave, baseDatos & ".falta")
        Using f = Abrir("SA.Talteto")
            Entrar(f, "ana@x.es", "secreta")
            Assert.True(Control(Of Panel)(f, "frError").Visible)
            Assert.False(Control(Of Panel)(f, "frPanel0").Visible)
            Assert.Equal(DialogResult.None, f.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub ReintentarVuelveAlAccesoConLosDatos()
        ' No key file is written, so this login fails and shows the error panel before the retry.
        Using f = Abrir("SA.Talteto")
            Entrar(f, "ana@x.es", "secreta")
            Control(Of Button)(f, "cmdVolverAIntentar").PerformClick()
            Assert.True(Control(Of Panel)(f, "frPanel0").Visible)
            Assert.False(Control(Of Panel)(f, "frError").Visible)
            Assert.Equal("ana@x.es", Control(Of TextBox)(f, "txtEMail").Text)
            Assert.Equal("secreta", Control(Of TextBox)(f, "txtPassword").Text)
        End Using
    End Sub

    ' Answers the real message box: a timer on this thread ticks inside its modal loop and clicks
    ' the button whose text is given.
    Private Shared Sub Salir(ByVal f As Form, ByVal respuesta As String)
        ' A Forms Timer ticks through this thread's message loop, which keeps running while the
        ' message box is modal.
        Dim reloj As New Timer() With {.Interval = 300}
        AddHandler reloj.Tick, Sub()
                                   ' The '&' is stripped because accelerator markers may appear in
                                   ' button text, so "&Yes" still matches "Yes".
                                   Dim boton = Application.OpenForms.Cast(Of Form)().Where(Function(c) c IsNot f).
                                       SelectMany(Function(c) c.Controls.OfType(Of Button)()).
                                       FirstOrDefault(Function(b) b.Text.Replace("&", "") = respuesta)
                                   ' The timer stops before the click so it cannot press a button
                                   ' on a later dialog.
                                   If boton IsNot Nothing Then reloj.Stop() : boton.PerformClick()
                               End Sub
        reloj.Start()
        Control(Of Button)(f, "cmdVolverAAccess").PerformClick()
        reloj.Dispose()
    End Sub

    <Theory>
    <InlineData("Yes", False)>
    <InlineData("No", True)>
    Public Sub SalirBorraLaClaveYCierraSoloAlDecirQueSi(ByVal respuesta As String, ByVal sigue As Boolean)
        IO.File.WriteAllText(clave, baseDatos)
        Using f = Abrir("SA.Talteto")
            Salir(f, respuesta)
            ' "Yes" must delete key.wlx and hide the form; "No" must leave both.
            Assert.Equal(sigue, IO.File.Exists(clave))
            Assert.Equal(sigue, f.Visible)
        End Using
    End Sub

End Class
