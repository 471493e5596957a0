' Gathers application-wide shared state and two small data holders. The qualafen class exposes the
' version constant, patch level, and shared strings for the options file, licence and encoding
' data. It also holds folder paths, procedure and log file names, and the loaded opts object. Its
' shared fields start as Nothing, and the Date as its default, until code assigns them. Keypair
' carries a public and private key pair as strings, and RSAResult offers one byte result in three
' readable forms.
Imports OoModel

Public Class qualafen
    ''' <summary>
    ''' Application version
    ''' </summary>
    ''' <remarks></remarks>
    Public Const version As Double = 2.4
    Public Const patchLevel As Integer = 3
    ''' <summary>
    ''' Options configuration file
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared optFile, volLic, encStr, cloudStr, stringaLic As String
    Public Shared Property libPath As String
    ''' <summary>
    ''' Shared options object read by the whole application, Nothing until an opts instance is
    ''' assigned.
    ''' </summary>
    Public Shared opt As opts
    Public Shared datadir, verdir, desdir, BIMdir, macrodir As String
    Private Shared fr As restlic
    Private Shared fs As Date
    Public Shared procedureFile, AnLog As String
    Private Shared winlist As List(Of String)
    Private Shared whistList As Double

End Class

''' <summary>
''' Class to instantiate an RSA key pair to client.
''' </summary>
''' <remarks></remarks>
Public Class Keypair
    Dim _publickey, _privatekey As String
    Property Publickey() As String
        Get
            Return _publickey
        End Get
        Set(ByVal value As String)
            ' Stored exactly as given, with no format or length check, and the same holds for the
            ' private key.
            _publickey = value
        End Set
    End Property
    Property Privatekey() As String
        Get
            Return _privatekey
        End Get
        Set(ByVal value As String)
            _privatekey = value
        End Set
    End Property
End Class


''' <summary>
''' Contains a result of a javascript encryption operation.  Data is encapsulated 
''' in the class to allow for a uniform API to access various representations of the same result.
''' </summary>
''' <remarks></remarks>
Public Class RSAResult
    Dim _result As Byte()
    Public Sub New(ByVal result As Byte())
        _result = result
    End Sub
    Public ReadOnly Property AsBytes() As Byte()
        Get
            Return _result
        End Get
    End Property
    Public ReadOnly Property AsString() As String
        Get
            ' ASCII decoding turns every byte above 127 into '?', so this form loses data for
            ' ciphertext; use AsBytes or AsBase64String when the bytes must survive.
            Return System.Text.Encoding.ASCII.GetString(_result)
        End Get
    End Property
    Public ReadOnly Property AsBase64String() As String
        Get
            ' Base64 keeps every byte and writes four characters per three bytes, so a 256-byte
            ' result becomes 344 characters.
            Return Convert.ToBase64String(_result)
        End Get
    End Property
End Class
