' Stand-in for the ACE OLE DB provider under Mono: Mono's System.Data.OleDb is not implemented and
' the ACE engine is a Windows component. It parses the connection string and opens only when the
' provider is the ACE provider and the Data Source names an existing file; it checks no credentials.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnectionStringBuilder
        Inherits Common.DbConnectionStringBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property Provider As String
            Get
                Return Leer("Provider")
            End Get
            Set(value As String)
                Me("Provider") = value
            End Set
        End Property

        Public Property DataSource As String
            Get
                Return Leer("Data Source")
            End Get
            Set(value As String)
                Me("Data Source") = value
            End Set
        End Property

        Private Function Leer(ByVal clave As String) As String
            Dim valor As Object = Nothing
            If TryGetValue(clave, valor) Then Return CStr(valor)
            Return ""
        End Function
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Private ReadOnly miCadena As String
        Private miEstado As ConnectionState = ConnectionState.Closed

        Public Sub New(ByVal connectionString As String)
            miCadena = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return miEstado
            End Get
        End Property

        Public Sub Open()
            Dim cadena As New OleDbConnectionStringBuilder(miCadena)
            If Not String.Equals(cadena.Provider, "Microsoft.ACE.OLEDB.12.0", StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("The '" & cadena.Provider & "' provider is not registered on the local machine.")
            End If
            If Not IO.File.Exists(cadena.DataSource) Then
                Throw New IO.FileNotFoundException("Could not find file '" & cadena.DataSource & "'.", cadena.DataSource)
            End If
            miEstado = ConnectionState.Open
        End Sub

        Public Sub Close()
            miEstado = ConnectionState.Closed
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
