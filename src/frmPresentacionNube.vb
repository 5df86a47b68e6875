' Runs the cloud sign-in dialog by showing one of several stacked panels at a time inside Panel1.
' Load makes every panel fill Panel1, so only Visible decides which screen shows. From the login
' panel (frPanel0), a sign-in reads key.wlx from the startup folder as the data source. It then
' builds an ACE OLE DB connection string from the program name, e-mail and password, and tries to
' open it. On success it sets DialogResult to OK; on any failure it swaps to frError, whose retry
' button swaps back. The registration path goes from frPanel0 to frPanel1, with the timer cycling
' images, and then to frPanel2, where each field unlocks the next.
Public Class frmPresentacionNube

    ''' <summary>
    ''' Names compared against currImgNube to track which of the three stacked images is showing.
    ''' </summary>
    Const cimgNube1 = "picImgNube1"
    Const cimgNube2 = "picImgNube2"
    Const cimgNube3 = "picImgNube3"

    ''' <summary>
    ''' SeguridadUsuario assigns idCliente and conexion as soon as the key file is found, before the
    ''' connection is tried, so they can hold values after a failed sign-in.
    ''' </summary>
    Public Property idCliente As Long = -1
    Public Property tienda As Integer = -1
    Public Property conexion As String = ""

    Private miNombrePrograma As String

#Region "Constructores"
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The stored name is used as the database catalog, the heading source and the message box
    ''' title; the parameterless constructor leaves it Nothing.
    ''' </summary>
    Sub New(ByVal nombrePrograma As String)
        Me.miNombrePrograma = nombrePrograma
        InitializeComponent()
    End Sub
#End Region

    Private currImgNube As String

    ''' <summary>
    ''' The designer leaves these panels small and scattered; resizing them to Panel1's size at
    ''' (0,0) stacks them exactly. Adding frError to Panel1 also removes it from frConfInicial, so
    ''' it stacks with the others.
    ''' </summary>
    Private Sub Cargar(sender As Object, e As EventArgs) Handles MyBase.Load
        currImgNube = cimgNube1
        frPanel0.Size = Panel1.Size
        frPanel0.Location = New Point(0, 0)
        frPanel1.Size = frPanel0.Size
        frPanel1.Location = frPanel0.Location
        frPanel2.Size = frPanel0.Size
        frPanel2.Location = frPanel0.Location
        frPanelUsuarioNuevo.Size = frPanel0.Size
        frPanelUsuarioNuevo.Location = frPanel0.Location

        Panel1.Controls.Add(frError)
        frError.Size = frPanel0.Size
        frError.Location = frPanel0.Location

        ' All three images share one position, so the timer's toggling looks like frames of a
        ' single picture.
        picImgNube2.Location = picImgNube1.Location
        picImgNube3.Location = picImgNube1.Location

        Label14.Text = ComprobarNombre()

        txtEMail.Focus()

    End Sub

    ''' <summary>
    ''' Maps known program identifiers to display names, e.g. "SA.Talteto" gives "ALDETRO Bending
    ''' Form", and any unlisted name is returned unchanged.
    ''' </summary>
    Friend Function ComprobarNombre() As String
        Dim sTmp As String = Me.miNombrePrograma
        Select Case sTmp
            Case "SA.seFabricacion"
                sTmp = "ALDETRO"
            Case "SA.Talteto"
                sTmp = "ALDETRO Bending Form"
            Case "SA.seAserrado"
                sTmp = "ALDETRO"
            Case "SA.TablasCalculadas"
                sTmp = "ALDETRO"
            Case "KitchenTools"
                sTmp = "ALDETRO"
        End Select
        Return sTmp
    End Function

    ''' <summary>
    ''' Fills the sender with a vertical gradient from Panel1's back colour at the top to white at
    ''' the bottom; sender is Object, so width and height are resolved late.
    ''' </summary>
    Private Sub PanelPaint(sender As Object, e As PaintEventArgs) Handles frConfInicial.Paint
        Dim top As Integer = 0
        Dim left As Integer = 0

        Dim ancho As Integer = sender.width
        Dim altura As Integer = sender.height

        Dim oColorInicial, oColorFinal As Color

        oColorFinal = Color.White
        oColorInicial = Panel1.BackColor

        Dim b As New System.Drawing.Drawing2D.LinearGradientBrush(New System.Drawing.Point(left, top), New System.Drawing.Point(left, top + altura), oColorInicial, oColorFinal)

        e.Graphics.FillRectangle(b, left, top, ancho, altura)
        b.Dispose()
    End Sub

    ''' <summary>
    ''' Making these controls transparent on paint lets the panel gradients show through behind
    ''' them.
    ''' </summary>
    Private Sub PanelTarjetaEncabezado(sender As Object, e As PaintEventArgs) Handles Label2.Paint, Label10.Paint, Label12.Paint, PictureBox1.Paint, Label14.Paint, GroupBox1.Paint, GroupBox3.Paint, GroupBox2.Paint, Label8.Paint, Label31.Paint
        sender.backColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Uses the reverse of PanelPaint's gradient: white at the top fading to frPanel0's colour.
    ''' </summary>
    Private Sub TarjetasPaint(sender As Object, e As PaintEventArgs) Handles frPanel2.Paint, frPanel0.Paint, frError.Paint
        Dim top As Integer = 0
        Dim left As Integer = 0

        Dim ancho As Integer = sender.width
        Dim altura As Integer = sender.height

        Dim oColorInicial, oColorFinal As Color

        oColorInicial = Color.White
        oColorFinal = frPanel0.BackColor

        Dim b As New System.Drawing.Drawing2D.LinearGradientBrush(New System.Drawing.Point(left, top), New System.Drawing.Point(left, top + altura), oColorInicial, oColorFinal)

        e.Graphics.FillRectangle(b, left, top, ancho, altura)
        b.Dispose()
    End Sub

    ''' <summary>
    ''' Fires every 2000 ms and advances the cycle 1→2→3→1; for example, with currImgNube at
    ''' cimgNube3 it shows picImgNube1. If currImgNube held any other value, all three images would
    ''' stay hidden.
    ''' </summary>
    Private Sub tmrNubes_Tick(sender As Object, e As EventArgs) Handles tmrNubes.Tick

        picImgNube1.Visible = False
        picImgNube2.Visible = False
        picImgNube3.Visible = False


        If currImgNube = cimgNube1 Then
            picImgNube2.Visible = True
            currImgNube = cimgNube2
        ElseIf currImgNube = cimgNube2 Then
            picImgNube3.Visible = True
            currImgNube = cimgNube3
        ElseIf currImgNube = cimgNube3 Then
            picImgNube1.Visible = True
            currImgNube = cimgNube1
        End If

    End Sub

    ''' <summary>
    ''' Leaves the login panel for the information panel and starts the image cycle.
    ''' </summary>
    Private Sub ValidarUsuarioNuevo(sender As Object, e As EventArgs) Handles cmdRegistro.Click
        frPanel0.Visible = False
        frPanel1.Visible = True
        tmrNubes.Enabled = True
    End Sub

    ''' <summary>
    ''' Moves on to the registration fields and stops the cycle, since its images are no longer
    ''' visible.
    ''' </summary>
    Private Sub RellenarUsuarioNuevo(sender As Object, e As EventArgs) Handles Button3.Click
        frPanel1.Visible = False
        frPanel2.Visible = True
        tmrNubes.Enabled = False
    End Sub

#Region "TextBoxes Form"
    Private Sub txtGotFocus(sender As Object, e As EventArgs) Handles txt_Email.GotFocus, txt_Contraseña.GotFocus, txt_email2.GotFocus, txt_Contraseña2.GotFocus, txtEMail.GotFocus, txtPassword.GotFocus, txtServer.GotFocus
        sender.backColor = Color.Yellow
    End Sub
    ''' <summary>
    ''' Pressing Enter in the e-mail box moves focus to the password box instead of submitting.
    ''' </summary>
    Private Sub txtKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEMail.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtPassword.Focus()
        End If
    End Sub

    Private Sub txtLostFocus(sender As Object, e As EventArgs) Handles txt_Email.LostFocus, txt_Contraseña.LostFocus, txt_email2.LostFocus, txt_Contraseña2.LostFocus, txtEMail.LostFocus, txtPassword.LostFocus, txtServer.LostFocus
        sender.backColor = Color.White
    End Sub

    ''' <summary>
    ''' A valid address unlocks the repeat box, and an empty one locks it again. An invalid
    ''' non-empty address only shows the hint; it does not relock a box that is already unlocked.
    ''' </summary>
    Private Sub txt_Email_TextChanged(sender As Object, e As EventArgs) Handles txt_Email.TextChanged
        If txt_Email.Text.Length > 0 Then
            If ValidarEmail(txt_Email.Text) Then
                txt_email2.ReadOnly = False
                lblEmail1.Visible = False
            Else
                lblEmail1.Visible = True
            End If
        Else
            txt_email2.ReadOnly = True
            lblEmail1.Visible = False
        End If

    End Sub

    Private Function ValidarEmail(ByVal email As String) As Boolean

        Dim comprobar As Boolean = False

        If email.Contains("@") And email.Contains(".") Then
            If email.IndexOf(".", email.IndexOf("@")) > 0 Then
                comprobar = True
            End If
        End If

        Return comprobar

    End Function

    ''' <summary>
    ''' The password box is editable only while both e-mail entries match exactly.
    ''' </summary>
    Private Sub txtEmail2_TextChanged(sender As Object, e As EventArgs) Handles txt_email2.TextChanged
        If txt_Email.Text = txt_email2.Text Then
            lblEmail2.Visible = False
            txt_Contraseña.ReadOnly = False
        Else
            lblEmail2.Visible = True
            txt_Contraseña.ReadOnly = True
        End If
    End Sub
    ''' <summary>
    ''' With the designer's MaxLength of 8, the repeat box unlocks only for passwords of 4 to 8
    ''' characters.
    ''' </summary>
    Private Sub txtPasswordData_TextChanged(sender As Object, e As EventArgs) Handles txt_Contraseña.TextChanged
        If txt_Contraseña.Text.Length >= 4 Then
            txt_Contraseña2.ReadOnly = False
        Else
            txt_Contraseña2.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' A match reveals cmdAlta; a later mismatch shows the hint but leaves cmdAlta visible.
    ''' </summary>
    Private Sub txtPasswordData2_TextChanged(sender As Object, e As EventArgs) Handles txt_Contraseña2.TextChanged
        If txt_Contraseña.Text = txt_Contraseña2.Text Then
            lblcontraseña2.Visible = False
            cmdAlta.Visible = True
        Else
            lblcontraseña2.Visible = True
        End If
    End Sub
#End Region

    Private Sub RegistrarUsuarioNuevo(sender As Object, e As EventArgs) Handles cmdAlta.Click
    End Sub
    ''' <summary>
    ''' Both fields must be non-empty. The txtServer value passed in is replaced inside
    ''' SeguridadUsuario by the key file's contents.
    ''' </summary>
    Private Sub LoginToAccount(sender As Object, e As EventArgs) Handles cmdLogin.Click

        If txtEMail.Text.Length > 0 And txtPassword.Text.Length > 0 Then
            If SeguridadUsuario(txtServer.Text, txtEMail.Text, txtPassword.Text) Then
                DialogResult = DialogResult.OK
            End If
        End If

    End Sub

    Private Function ValidarPassword(ByVal email As String, ByVal password As String) As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Any exception, including a failed file read or a failed Open, is caught here. It shows
    ''' frError and returns False, so the caller only sees True or False.
    ''' </summary>
    Private Function SeguridadUsuario(ByVal servidor As String, ByVal email As String, ByVal password As String) As Boolean
        Dim resu As Boolean = False
        Try
            If IO.File.Exists(Application.StartupPath & "\key.wlx") Then
                ' The whole file text, including any trailing line break, becomes the data source.
                servidor = IO.File.ReadAllText(Application.StartupPath & "\key.wlx")
                Me.idCliente = 1
                Dim cadena As New System.Data.OleDb.OleDbConnectionStringBuilder()
                cadena.Provider = "Microsoft.Ace.OLEDB.12.0"
                cadena.DataSource = servidor
                cadena("Initial Catalog") = Me.miNombrePrograma
                cadena("User Id") = email
                cadena("Password") = password
                Me.conexion = cadena.ConnectionString

                Dim co As New System.Data.OleDb.OleDbConnection(Me.conexion)
                co.Open()
                ' Covers Open returning without reaching the Open state by routing it into the
                ' same error path.
                If co.State = ConnectionState.Open Then
                    resu = True
                    co.Close()
                Else
                    Throw New Exception
                End If
                co.Dispose()
            Else
                frPanel0.Visible = False
                frError.Visible = True
            End If
        Catch ex As Exception
            frPanel0.Visible = False
            frError.Visible = True
        End Try
        Return resu
    End Function

    ''' <summary>
    ''' Enter in the password box runs the same sign-in as clicking cmdLogin.
    ''' </summary>
    Private Sub txtPasswordKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPassword.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Me.LoginToAccount(cmdLogin, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Shown fires after Load, so this focus request comes after the one made in Cargar.
    ''' </summary>
    Private Sub AlCargarForm(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.txtEMail.Focus()
    End Sub

    Private Sub txtEMail_TextChanged(sender As Object, e As EventArgs) Handles txtEMail.TextChanged

    End Sub

    ''' <summary>
    ''' Only swaps the panels back; the entered e-mail and password are kept for another attempt.
    ''' </summary>
    Private Sub ReintentarConexion(sender As Object, e As EventArgs) Handles cmdVolverAIntentar.Click
        frError.Visible = False
        frPanel0.Visible = True
    End Sub

    ''' <summary>
    ''' Yes deletes key.wlx and closes the form, and No leaves the dialog open. Without the file,
    ''' every later sign-in attempt goes straight to frError.
    ''' </summary>
    Private Sub CerrarPrograma(sender As Object, e As EventArgs) Handles cmdVolverAAccess.Click
        Dim sMsg As String = "Se encontro un problema en el acceso a UK y a la conexión con la Nube." + vbCr + "¿Quiere intentar de nuevo o cerrar " + Me.miNombrePrograma + "?"
        If MsgBox(sMsg, MsgBoxStyle.YesNo, Me.miNombrePrograma) = vbYes Then
            If IO.File.Exists(Application.StartupPath & "\key.wlx") Then
                IO.File.Delete(Application.StartupPath & "\key.wlx")
            End If
            Me.Close()
        End If
    End Sub
End Class
